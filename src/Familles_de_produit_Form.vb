Public Class Familles_de_produit_Form

    Private Sub Familles_de_produit_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Famille_ProduitTableAdapter.Connection = Demmarage_Form.con
        Me.Famille_ProduitTableAdapter.Fill(Me.Renvora2017DataSet.famille_produit)
        Famille_ProduitBindingSource.MoveLast()
        TabControl1.SelectedIndex = 0
    End Sub

    Private Sub Famille_ProduitDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Famille_ProduitDataGridView.DataError

    End Sub
    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        Dim ch As String
        ch = RechTextBox.Text
        ' Doubling single quotes keeps a typed quote from ending the filter literal; an empty box
        ' gives '%%', which matches every non-null lib_fam.
        ' Brackets and wildcards typed by the user are bracketed so they match literally.
        ch = "%" + EchapperLike(ch.Replace("'", "''")) + "%"
        ' The first row is made current before the list shortens, so the bound fields stay on a row.
        Famille_ProduitBindingSource.Position = 0
        Famille_ProduitBindingSource.Filter = "lib_fam like'" & ch & "'"
    End Sub
    Private Sub Nouveau_btn_Click(sender As Object, e As EventArgs) Handles Nouveau_btn.Click
        Try
            Famille_ProduitBindingSource.AddNew()
            ' Mono's AddNew leaves the position on the old row: the new row is the last one.
            Famille_ProduitBindingSource.Position = Famille_ProduitBindingSource.Count - 1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Lib_famTextBox.Select()
        Lib_famTextBox.SelectAll()
        Famille_ProduitDataGridView.Refresh()
        TabControl1.SelectedIndex = 1

    End Sub
    Private Sub enregistrer_btn_Click(sender As Object, e As EventArgs) Handles enregistrer_btn.Click
        ' Saved before the reload below, which clears and refills the table and resets the
        ' position.
        Dim indx As Integer = Famille_ProduitBindingSource.Position
        Try
            ValidateChildren()
            ' Commits a row still pending from AddNew so Update sends it.
            Famille_ProduitBindingSource.EndEdit()
            Famille_ProduitTableAdapter.Update(Me.Renvora2017DataSet.famille_produit)

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' This reload runs only when Update succeeds, so unsaved edits are kept otherwise.
        Famille_ProduitTableAdapter.Fill(Me.Renvora2017DataSet.famille_produit)
        Try

            ' Keeps the product screen's family list current; its errors are ignored.
            Produit_Form.Famille_produitTableAdapter.Fill(Produit_Form.Renvora2017DataSet.famille_produit)
        Catch ex As Exception
        End Try


        Famille_ProduitBindingSource.Position = indx
    End Sub

    Private Sub supprimer_btn_Click(sender As Object, e As EventArgs) Handles supprimer_btn.Click
        If MsgBox("voulez vous supprimer cet enregistrement ! ATTENTION", MsgBoxStyle.YesNo) = vbNo Then
            Exit Sub
        End If
        Try
            Famille_ProduitBindingSource.RemoveCurrent()
        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
        ' RemoveCurrent only marks the row deleted; the database delete happens in this save.
        enregistrer_btn_Click(sender, e)

    End Sub

    Private Sub Familles_de_produit_Form_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Famille_ProduitDataGridView.Refresh()
    End Sub

    Private Sub Famille_ProduitDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles Famille_ProduitDataGridView.DoubleClick
        TabControl1.SelectedIndex = 1
    End Sub
End Class
