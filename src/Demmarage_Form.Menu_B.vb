Partial Public Class Demmarage_Form

    ''' <summary>
    ''' Show opens the form modeless, so the main window stays usable while it is open. A second
    ''' click reuses the same default instance instead of opening another copy.
    ''' </summary>
    Private Sub D1_Click(sender As Object, e As EventArgs) Handles D1.Click
        Familles_de_produit_Form.Show()
    End Sub

    ''' <summary>
    ''' Modal, as the document forms open it: a second ShowDialog on a visible form would fail.
    ''' </summary>
    Private Sub D3_Click(sender As Object, e As EventArgs) Handles D3.Click, bt1.Click
        Produit_Form.ShowDialog()
    End Sub

    Private Sub D4_Click(sender As Object, e As EventArgs) Handles D4.Click
        ' Clients open modal, like products, so the main window waits until the form is closed.
        Client_Form.ShowDialog()
    End Sub

    Private Sub D5_Click(sender As Object, e As EventArgs) Handles D5.Click
        Categorie_clientForm.Show()
    End Sub

    Private Sub D6_Click(sender As Object, e As EventArgs) Handles D6.Click
        Fournisseur_Form.Show()
    End Sub

    Private Sub D7_Click(sender As Object, e As EventArgs) Handles D7.Click
        Unite_mesure_Form.Show()
    End Sub

    Private Sub D8_Click(sender As Object, e As EventArgs) Handles D8.Click
        Mode_PMT_Form.Show()
    End Sub

    Private Sub D9_Click(sender As Object, e As EventArgs) Handles D9.Click
        Nature__des_Charges_Form.Show()
    End Sub

    Private Sub D10_Click(sender As Object, e As EventArgs) Handles D10.Click
        Modes_facturation_Form.Show()
    End Sub

    Private Sub D11_Click(sender As Object, e As EventArgs) Handles D11.Click
        Imputation_Form.Show()
    End Sub

    Private Sub D12_Click(sender As Object, e As EventArgs) Handles D12.Click
        Wilaya_Form.Show()
    End Sub

    Private Sub D13_Click(sender As Object, e As EventArgs) Handles D13.Click
        ' Like the other list forms above, this one opens modeless on its default instance.
        Zone_Form.Show()
    End Sub

End Class
