' Declares three class-level fields and a constructor that only calls InitializeComponent.
Imports Microsoft.Reporting.WinForms
Partial Public Class Avoir_client_Form
    Dim pdoc As String
    Dim ok_combo As Boolean = False
    Dim test As Decimal = 0

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
