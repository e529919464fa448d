Public Class Modes_facturation_Form
    Private Sub Modes_facturation_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Mode_facturationTableAdapter.Connection = Demmarage_Form.con
        Me.Mode_facturationTableAdapter.Fill(Me.Renvora2017DataSet.Mode_facturation)
        Me.Famille_ProduitDataGridView.Refresh()
        TabControl1.SelectedIndex = 0

    End Sub

    Private Sub Famille_ProduitDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Famille_ProduitDataGridView.DataError

    End Sub

    Private Sub Nouveau_btn_Click(sender As Object, e As EventArgs) Handles Nouveau_btn.Click
        Try
            Mode_facturationBindingSource.AddNew()
            ' Mono's AddNew leaves the position on the old row: the new row is the last one.
            Mode_facturationBindingSource.Position = Mode_facturationBindingSource.Count - 1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Code_modefTextBox.Select()
        Code_modefTextBox.SelectAll()
        TabControl1.SelectedIndex = 1


    End Sub

    Private Sub enregistrer_btn_Click(sender As Object, e As EventArgs) Handles enregistrer_btn.Click
        Dim i As Integer = Mode_facturationBindingSource.Position


        Try
            ' Validate pushes pending text box edits into the bound row, then EndEdit commits them
            ' before Update.
            Me.ValidateChildren()
            Mode_facturationBindingSource.EndEdit()

            Mode_facturationTableAdapter.Update(Me.Renvora2017DataSet.Mode_facturation)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Reloads only after a successful save; ClearBeforeFill is set, so the table is replaced from the database.
        Mode_facturationTableAdapter.Fill(Me.Renvora2017DataSet.Mode_facturation)
        ' Position is restored by index, not by row, so it can land on another row after the
        ' reload.
        Mode_facturationBindingSource.Position = i
    End Sub

    Private Sub supprimer_btn_Click(sender As Object, e As EventArgs) Handles supprimer_btn.Click
        If MsgBox("voulez vous supprimer cette enregistrement ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

        Try
            Mode_facturationBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The removal is written to the database at once.
        enregistrer_btn_Click(sender, e)
    End Sub


    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        Dim i As String = RechTextBox.Text

        ' Quotes are doubled so an apostrophe stays inside the filter literal, e.g. "l'eau"
        ' becomes "%l''eau%". Empty text gives "%%".
        i = "%" & EchapperLike(i).Replace("'", "''") & "%"
        ' The first row is made current before the list shortens, so the bound fields stay on a row.
        Mode_facturationBindingSource.Position = 0
        Mode_facturationBindingSource.Filter = "lib_mf like'" & i & "'"
    End Sub
End Class
