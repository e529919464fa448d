Partial Public Class Demmarage_Form

    Private Sub v4_Click(sender As Object, e As EventArgs) Handles v4.Click, bt4.Click
        Facture_de_Vente_Form.Show()
    End Sub

    ''' <summary>
    ''' The credit-note invoice has only the menu item v14 as its entry and no dashboard button.
    ''' </summary>
    Private Sub v14_Click(sender As Object, e As EventArgs) Handles v14.Click
        Facture_avoir_Form.Show()
    End Sub

    Private Sub v5_Click(sender As Object, e As EventArgs) Handles v5.Click, bt8.Click
        Avoir_client_Form.Show()
    End Sub

    ''' <summary>
    ''' Proforma and provisional invoices open only from their menu items v6 and v7.
    ''' </summary>
    Private Sub v6_Click(sender As Object, e As EventArgs) Handles v6.Click
        Proforma_Facture_Form.Show()
    End Sub

    Private Sub v7_Click(sender As Object, e As EventArgs) Handles v7.Click
        Provisoire_Facture_Form.Show()
    End Sub

End Class
