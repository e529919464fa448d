''' <summary>
''' The program's name and version.
''' </summary>
Public Class A_Propos_Form

    Private Sub A_Propos_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ProductVersion comes from the assembly's version information, so the label follows each
        ' build.
        Version_Label.Text = "Version : " + Application.ProductVersion.ToString
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

End Class
