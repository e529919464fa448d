Partial Public Class Demmarage_Form

    ''' <summary>
    ''' Show on a form's default instance opens that one shared instance modeless, so the main form
    ''' stays usable while it is open.
    ''' </summary>
    Private Sub A7_Click(sender As Object, e As EventArgs) Handles A7.Click
        demande_Achat_Form.Show()
    End Sub

    Private Sub A8_Click(sender As Object, e As EventArgs) Handles A8.Click
        commande_fournisseur_Form.Show()
    End Sub

    ''' <summary>
    ''' The menu item A1 and the dashboard button bt2 share this handler, so both open the same
    ''' reception voucher form.
    ''' </summary>
    Private Sub A1_Click(sender As Object, e As EventArgs) Handles A1.Click, bt2.Click
        Bon_de_Réception1_Form.Show()
    End Sub

    Private Sub A2_Click(sender As Object, e As EventArgs) Handles A2.Click
        Avoir_Fournisseur_Form.Show()
    End Sub

End Class
