''' <summary>
''' Asks which purchases report to show and opens it modally, then closes itself; C2 picks the
''' report, and both choices start cleared.
''' </summary>
Public Class Masque_Achats_Form
    Private Sub Masque_Achats_Form_Load(sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.C1.Checked = False
        Me.C2.Checked = False

    End Sub
    Private Sub Button1_Click(sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' With C2 left unchecked, the other report opens.
        If (C2.Checked) Then
            Etat_Achats_Fournisseur_Form.ShowDialog()
            Me.Close()
        Else
            Etat_achats_par_Fournisseur_Form.ShowDialog()
            Me.Close()
        End If
    End Sub
End Class
