' Stand-in for the maker's software activation (licence key check), which cannot be had here.
' It always refuses: it never answers Yes and never sets preferences.activ_version.
Public Class Licence_Form

    Private Sub Licence_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DialogResult = Windows.Forms.DialogResult.None
    End Sub

    Private Sub Activer_Button_Click(sender As Object, e As EventArgs) Handles Activer_Button.Click
        MsgBox("Activation impossible : le service d'activation n'est pas disponible.", MsgBoxStyle.Critical, "Activation de Logiciel")
        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

    Private Sub Fermer_Button_Click(sender As Object, e As EventArgs) Handles Fermer_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

End Class
