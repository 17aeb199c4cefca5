' Stand-in for Telerik Reporting, which no registry here serves: it only holds what a report sets,
' so that a caller can read it back. It renders nothing; example/ does the engine's part.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports Telerik.Reporting.Drawing

Public Class ReportItemBase
    Public Name As String
    Public Items As New List(Of ReportItemBase)
End Class

Public Class Report
    Inherits ReportItemBase
    Implements ISupportInitialize
    Public DataSource As Object
    Public PageSettings As New PageSettings
    Public Style As New Style

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class PageSettings
    Public Landscape As Boolean
    Public PaperKind As PaperKind
    Public Margins As New Margins
End Class

Public Class Margins
    Public Top, Bottom, Left, Right As Unit
End Class

Public Class Style
    Public BackgroundColor As Color
End Class

Public Class DetailSection
    Inherits ReportItemBase
    Public Height As Unit
End Class

Public Class TextBox
    Inherits ReportItemBase
    Public Location As PointU
    Public Size As SizeU
    Public Value As String
End Class

Public Class SqlDataSource
    Public Name, ConnectionString, SelectCommand As String
End Class

Namespace Drawing
    ''' <summary>
    ''' Inch is the only unit type in this stub, unlike Telerik Reporting's UnitType, which also has
    ''' centimetres, millimetres, points and pixels; example/ reads Value as inches without checking
    ''' Type.
    ''' </summary>
    Public Enum UnitType
        Inch
    End Enum

    Public Structure Unit
        Public Value As Double
        Public Type As UnitType

        Public Sub New(value As Double, type As UnitType)
            Me.Value = value
            Me.Type = type
        End Sub
    End Structure

    Public Structure PointU
        Public X, Y As Unit

        Public Sub New(x As Unit, y As Unit)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

    Public Structure SizeU
        Public Width, Height As Unit

        Public Sub New(width As Unit, height As Unit)
            Me.Width = width
            Me.Height = height
        End Sub
    End Structure
End Namespace
