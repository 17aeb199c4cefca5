Imports example
Imports Npgsql
Imports Xunit

Public Class SubReport1Tests
    <Fact>
    Public Sub RendersOneBandPerProduct()
        Dim report As New VBClassLibrary6.SubReport1()
        Using conn As New NpgsqlConnection(Program.ConnectionString(report))
            conn.Open()
            ' Deleting all products first leaves only the two rows inserted here, so Render's
            ' output cannot depend on earlier table contents.
            Dim insert As New NpgsqlCommand("DELETE FROM Production.Product; INSERT INTO Production.Product (ProductID, Name) VALUES (@id1, @name1), (@id2, @name2)", conn)
            insert.Parameters.AddWithValue("id1", 1)
            insert.Parameters.AddWithValue("name1", "Adjustable Race")
            insert.Parameters.AddWithValue("id2", 316)
            insert.Parameters.AddWithValue("name2", "Blade")
            insert.ExecuteNonQuery()
        End Using
        ' Render offsets each row by the detail band's height: boxes at 0.1in down in the first
        ' band appear at 0.1 + 0.5 = 0.6in in the second, so the band is 0.5in high.
        Assert.Equal({"0.1in 0.3in 1", "0.1in 1.6in Adjustable Race", "0.6in 0.3in 316", "0.6in 1.6in Blade"}, Program.Render(report))
    End Sub
End Class
