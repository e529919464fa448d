' Declares fields shared across this partial form class: an OLE DB connection created without a
' connection string, plus string, integer and boolean fields.
Imports System.Data.OleDb
Imports System.Data.Common
Partial Public Class Demmarage_Form
    Public con As New OleDbConnection
    Public ex As String = ""
    Public Date_log As String = ""
    Public fnct As Integer = 0
    Public pidf_user As Integer = 0
    Public BD_Connecte As String = ""
    Dim MeClose As Boolean = True
    Public Emplac_BDD As String = ""

    ''' <summary>
    ''' Builds the designer-defined controls when the form is created.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
