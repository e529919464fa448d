' Partial form class whose constructor runs InitializeComponent to build its controls, alongside a
' string field and a Boolean flag starting False.
Partial Public Class Facture_avoir_Form
    Dim pdoc As String
    Dim ok_combo As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
