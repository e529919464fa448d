' Handles clicks and keys on the sales detail form. Enter in the product grid spans two events:
' KeyDown stores the row in pos_produit, then KeyUp uses it to step the stock binding back before
' Button_Inserer_Click inserts. Two buttons pass the current movement's mvt_idf to another form
' through pmov before showing it.
Partial Class ventes_detail_Form
    Inherits System.Windows.Forms.Form

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Only a user whose current row has gerant set may unlock the date field; anyone else gets
        ' a message.
        If Un_utilisateurBindingSource.Current("gerant") = False Then
            MsgBox("Opération n'est pas autorisé ! contacter votre Gérant")
            Exit Sub
        End If
        Date_BonMaskedTextBox1.Enabled = True

    End Sub


    Private Sub DataGridView2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView2.DoubleClick
        TabControl1.SelectedIndex = 1

    End Sub

    Private Sub ProduitDataGridView_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ProduitDataGridView.KeyUp
        If e.KeyValue = Keys.Enter Then
            ' Unless the Enter row was the last one, the grid has already moved down a row, so
            ' stepping back makes the insert use the row the user chose.
            If pos_produit + 1 <> ProduitDataGridView.RowCount Then
                Etat_Stock_PFBindingSource.MovePrevious()
            End If

            Button_Inserer_Click(sender, e)

        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If MouvementsBindingSource.Count = 0 Then
            Exit Sub
        End If

        ' pmov is set before Show so the form opens on this movement; the early return above
        ' avoids reading Current on an empty list.
        BC1_Form.pmov = MouvementsBindingSource.Current("mvt_idf")

        BC1_Form.Show()

    End Sub

    Private Sub Rech1TextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If ok_combo = True Then

            ' A single matching product lets focus move straight to the grid.
            If Etat_Stock_PFBindingSource.Count = 1 Then
                ProduitDataGridView.Select()
            End If


            If e.KeyValue = Keys.Up Or e.KeyValue = Keys.Down Then
                ProduitDataGridView.Select()
                Exit Sub
            End If

            If e.KeyValue = Keys.Enter Then
                Etat_Stock_PFBindingSource.Position -= 1
                Button_Inserer_Click(sender, e)

            End If
        End If
    End Sub

    Private Sub ProduitDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ProduitDataGridView.KeyDown
        If e.KeyValue = Keys.Enter AndAlso ProduitDataGridView.CurrentRow IsNot Nothing Then
            ' Taken on KeyDown, before the grid acts on Enter and moves its current row.
            pos_produit = ProduitDataGridView.CurrentRow.Index
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If MouvementsBindingSource.Count = 0 Then
            Exit Sub
        End If

        BC_A5_Form.pmov = MouvementsBindingSource.Current("mvt_idf")

        BC_A5_Form.Show()

    End Sub

End Class
