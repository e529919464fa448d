Partial Public Class Demmarage_Form

    ''' <summary>
    ''' Each handler here lists a menu item and a dashboard button in its Handles clause, so both
    ''' entries open the same form.
    ''' </summary>
    Private Sub v1_Click(sender As Object, e As EventArgs) Handles v1.Click, bt6.Click
        commande_client_Form.Show()
    End Sub

    Private Sub v2_Click(sender As Object, e As EventArgs) Handles v2.Click, bt5.Click
        Bon_de_Livraison_Form.Show()
    End Sub

    Private Sub v3_Click(sender As Object, e As EventArgs) Handles v3.Click, btn13.Click
        Bon_de_Caisse_Form.Show()
    End Sub

End Class
