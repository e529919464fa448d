''' <summary>
''' Opens one of three product listing forms, chosen by the G, D and T check boxes, when Button1 is
''' clicked; clicking G or D unchecks the other two boxes.
''' </summary>
Public Class Imprimer_listing_Form

    Private Sub G_Click(sender As Object, e As EventArgs) Handles G.Click
        D.Checked = False
        T.Checked = False
    End Sub

    Private Sub D_Click(sender As Object, e As EventArgs) Handles D.Click
        G.Checked = False
        T.Checked = False
    End Sub

    Private Sub T_ClientSizeChanged(sender As Object, e As EventArgs) Handles T.ClientSizeChanged
        G.Checked = False
        D.Checked = False
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' G is tested first, then D, then T, so the first checked box in that order wins; with
        ' none checked, nothing opens and this form stays open.
        If G.Checked = True Then
            Listing_produit_Gros_Form.ShowDialog()
            ' Close runs only after ShowDialog returns, so this form stays behind the listing
            ' until the listing is dismissed.
            Me.Close()
        ElseIf D.Checked = True Then
            Listing_produit_detail_Form.ShowDialog()
            Me.Close()
        ElseIf T.Checked = True Then
            Listing_produit_Form.ShowDialog()
            Me.Close()


        End If
    End Sub
End Class
