''' <summary>
''' A form for editing the Zone table. On load it uses the connection held by Demmarage_Form. Its
''' add, save and delete buttons edit rows through ZoneBindingSource. Delete ends by calling the
''' save handler, so removals go to the database at once, and each save also reloads the Zone table
''' on Client_Form.
''' </summary>
Public Class Zone_Form

    Private Sub Zone_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Must come before Fill so that loading uses the shared connection.
        ZoneTableAdapter.Connection = Demmarage_Form.con
        Me.ZoneTableAdapter.Fill(Me.Renvora2017DataSet.Zone)

    End Sub

    Private Sub ZoneDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ZoneDataGridView.DataError

    End Sub

    Private Sub Nouveau_btn_Click(sender As Object, e As EventArgs) Handles Nouveau_btn.Click
        Try
            ZoneBindingSource.AddNew()
            ' Mono's AddNew leaves the position on the old row: the new row is the last one.
            ZoneBindingSource.Position = ZoneBindingSource.Count - 1

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' This is outside the Try, so it runs even if AddNew fails, and it moves grid focus to the
        ' second column.
        ZoneDataGridView.CurrentCell = ZoneDataGridView.Rows(ZoneBindingSource.Position).Cells(1)
    End Sub

    Private Sub enregistrer_btn_Click(sender As Object, e As EventArgs) Handles enregistrer_btn.Click
        ' Only the row index is kept, so after a reload the same index may select a different
        ' zone.
        Dim poz As Integer = ZoneBindingSource.Position
        Try
            ' Pending cell edits are committed, first in the grid and then in the binding source,
            ' so that Update sees them.
            ZoneDataGridView.EndEdit()
            ZoneBindingSource.EndEdit()
            ZoneTableAdapter.Update(Renvora2017DataSet.Zone)

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Runs only after a successful update; with ClearBeforeFill set, the table is then
        ' reloaded from the database.
        Me.ZoneTableAdapter.Fill(Me.Renvora2017DataSet.Zone)

        Try
            ' Errors from refreshing Client_Form are ignored.
            Client_Form.ZoneTableAdapter.Fill(Client_Form.Renvora2017DataSet.Zone)
        Catch ex As Exception

        End Try
        ZoneBindingSource.Position = poz
    End Sub

    Private Sub supprimer_btn_Click(sender As Object, e As EventArgs) Handles supprimer_btn.Click
        If MsgBox("voulez vous supprimer cet enregistrement ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            ZoneBindingSource.RemoveCurrent()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
        ' The save runs even if RemoveCurrent failed.
        enregistrer_btn_Click(sender, e)
    End Sub
End Class
