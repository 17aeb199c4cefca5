Imports System.Configuration
Imports System.Data
Imports Npgsql
Imports Telerik.Reporting

' Does the reporting engine's part: fills the report's data source and lays out its detail bands.
Public Module Program
    Sub Main()
        For Each line In Render(New VBClassLibrary6.SubReport1())
            Console.WriteLine(line)
        Next
    End Sub

    ' The report names its connection string; it stands in the report library's own config file.
    Public Function ConnectionString(report As Report) As String
        Dim config = ConfigurationManager.OpenExeConfiguration(report.GetType().Assembly.Location)
        Return config.ConnectionStrings.ConnectionStrings(CType(report.DataSource, SqlDataSource).ConnectionString).ConnectionString
    End Function

    ' One line per text box and row: top and left in inches, then the field's value.
    Public Function Render(report As Report) As List(Of String)
        Dim rows As New DataTable()
        Using adapter As New NpgsqlDataAdapter(CType(report.DataSource, SqlDataSource).SelectCommand, ConnectionString(report))
            adapter.Fill(rows)
        End Using
        Dim lines As New List(Of String), top = 0.0
        For Each row As DataRow In rows.Rows
            For Each section In report.Items.OfType(Of DetailSection)()
                For Each box In section.Items.OfType(Of TextBox)()
                    lines.Add($"{top + box.Location.Y.Value:0.0#}in {box.Location.X.Value:0.0#}in {row(box.Value.Replace("=Fields.", ""))}")
                Next
                top += section.Height.Value
            Next
        Next
        Return lines
    End Function
End Module
