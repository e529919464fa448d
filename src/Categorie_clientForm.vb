''' <summary>
''' Keeps the client category table in a form with a list tab and an edit tab, both bound to one
''' binding source. Load points the table adapter at a shared connection and fills the dataset. New,
''' delete and save all act through the binding source. Save writes to the database, refills the
''' table and also refreshes the category list held by the client form. Typing in the search box
''' filters the rows by label.
''' </summary>
Public Class Categorie_clientForm

    Private Sub Categorie_clientForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The shared connection is set before the first Fill so that later Fill and Update calls
        ' on this adapter use it.
        Me.Categorie_clientTableAdapter.Connection = Demmarage_Form.con
        Me.Categorie_clientTableAdapter.Fill(Me.Renvora2017DataSet.categorie_client)
        Me.TabControl1.SelectedIndex = 0
    End Sub

    Private Sub Famille_ProduitDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Famille_ProduitDataGridView.DataError

    End Sub

    Private Sub Nouveau_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nouveau_btn.Click
        Try
            Categorie_clientBindingSource.AddNew()
            ' Mono's AddNew leaves the position on the old row: the new row is the last one.
            Categorie_clientBindingSource.Position = Categorie_clientBindingSource.Count - 1

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Code_catTextBox.Select()
        Code_catTextBox.SelectAll()
        Me.TabControl1.SelectedIndex = 1
    End Sub

    Private Sub enregistrer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles enregistrer_btn.Click
        ' The row index is kept so the same position can be restored after the refill below.
        Dim position As Integer = Categorie_clientBindingSource.Position
        Try
            ' ValidateChildren raises validation on the edit controls so their values reach the
            ' current row before EndEdit commits it.
            ValidateChildren()
            Categorie_clientBindingSource.EndEdit()
            Categorie_clientTableAdapter.Update(Me.Renvora2017DataSet.categorie_client)
        Catch ex As Exception
            MsgBox(ex.Message)
            ' A failed update returns here, so the table keeps its unsaved changes and the client
            ' form is not refreshed.
            Exit Sub
        End Try

        ' This reload runs only after a successful Update, so the table shows the saved database
        ' rows.
        Categorie_clientTableAdapter.Fill(Me.Renvora2017DataSet.categorie_client)
        Try
            ' Refilling the client form's copy of the categories lets its lists show the change,
            ' and any error in doing so is ignored.
            Client_Form.Categorie_clientTableAdapter.Fill(Client_Form.Renvora2017DataSet1.categorie_client)
        Catch ex As Exception

        End Try

        Categorie_clientBindingSource.Position = position

    End Sub

    Private Sub supprimer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles supprimer_btn.Click
        If MsgBox("voulez vous supprimer cette enregistrement ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then

            Exit Sub
        End If

        Try
            Categorie_clientBindingSource.RemoveCurrent()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The save handler runs even when RemoveCurrent failed, so a removal is written to the
        ' database at once.
        Me.enregistrer_btn_Click(sender, e)

    End Sub

    Private Sub RechTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechTextBox.TextChanged
        Dim filter As String
        ' After EchapperLike, single quotes are doubled so the text can sit inside the quoted
        ' filter literal, and the % on both sides make it match anywhere in lib_cat.
        filter = EchapperLike(RechTextBox.Text).Replace("'", "''")
        filter = "%" & filter & "%"
        ' The first row is made current before the list shortens, so the bound fields stay on a row.
        Categorie_clientBindingSource.Position = 0
        Categorie_clientBindingSource.Filter = "lib_cat like'" & filter & "'"
    End Sub
End Class
