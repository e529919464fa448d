''' <summary>
''' Lets the user pick a sales report: both options start unchecked, and the button opens the
''' deliveries report modally when C2 is checked, otherwise the per-client sales report.
''' </summary>
Public Class Masque_ventes_Form

    Private Sub Masque_ventes_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.C1.Checked = False
        C2.Checked = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If C2.Checked = True Then ' Etat par produit
            Etat_des_Livraisons_Form.ShowDialog()
            Me.Close()
        Else ' Etat global
            Etat_ventes_par_client_Form.ShowDialog()
            Me.Close()
        End If
    End Sub
End Class
