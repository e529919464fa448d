Public Class Wilaya_Form

    Private Sub Wilaya_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection must be set before Fill.
        WilayaTableAdapter.Connection = Demmarage_Form.con ' connexion aux serveur du wilaya table adapter
        WilayaTableAdapter.Fill(Me.Renvora2017DataSet.wilaya)
    End Sub
    Private Sub Nouveau_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nouveau_btn.Click
        Try
            Me.WilayaBindingSource.AddNew()
            ' Mono's AddNew leaves the position on the old row: the new row is the last one.
            Me.WilayaBindingSource.Position = Me.WilayaBindingSource.Count - 1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Me.WilayaDataGridView.CurrentCell = Me.WilayaDataGridView.Rows(Me.WilayaBindingSource.Position).Cells(0)
    End Sub
    Private Sub enregistrer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles enregistrer_btn.Click
        Dim Position_sauv As Integer = Me.WilayaBindingSource.Position
        Try
            ' The grid's pending cell edit is committed before EndEdit.
            Me.WilayaDataGridView.EndEdit()
            Me.WilayaBindingSource.EndEdit()
            Me.WilayaTableAdapter.Update(Me.Renvora2017DataSet.wilaya)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' This runs only when the update succeeded, so unsaved edits are not replaced by the database
        ' contents.
        Me.WilayaTableAdapter.Fill(Me.Renvora2017DataSet.wilaya)
        ' la mise a jour du cadre client est obligatoire car geré par un autre formulaire
        Try
            Client_Form.WilayaTableAdapter.Fill(Client_Form.Renvora2017DataSet.wilaya)
        Catch ex As Exception

        End Try


        ' Fill reloads and clears the table, which moves the cursor, so the position saved before
        ' the update is put back here.
        Me.WilayaBindingSource.Position = Position_sauv
    End Sub
    Private Sub supprimer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles supprimer_btn.Click

        If MsgBox("voulez vous supprimer cet enregistrement ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub ' cette option doit etre activé avant suppression de la ligne


        Try
            Me.WilayaBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        ' RemoveCurrent only marks the row locally; the save sends the delete to the database.
        Me.enregistrer_btn_Click(sender, e)  ' enregistrer les modifications
    End Sub

    Private Sub WilayaDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles WilayaDataGridView.DataError

    End Sub
End Class
