''' <summary>
''' Keeps the unite_mesure table of Renvora2017DataSet through Unite_mesureBindingSource. Tab 0
''' shows the list, and tab 1 is where a row is edited; New or a double-click on the grid opens it.
''' New, delete and search change only the in-memory table. Changes reach the database only when
''' save ends the edits and calls Update, and delete reuses that save. After a successful save, the
''' table and Produit_Form's copy are reloaded and the cursor position is restored.
''' </summary>
Public Class Unite_mesure_Form

    Private Sub Unite_mesure_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection has to be set before the first Fill, because Fill opens it.
        Unite_mesureTableAdapter.Connection = Demmarage_Form.con
        Me.Unite_mesureTableAdapter.Fill(Me.Renvora2017DataSet.unite_mesure)
        TabControl1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' An empty handler still counts as handling the event, so the grid shows no default error
    ''' dialog.
    ''' </summary>
    Private Sub Famille_ProduitDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles um_ProduitDataGridView.DataError

    End Sub

    Private Sub Nouveau_btn_Click(sender As Object, e As EventArgs) Handles Nouveau_btn.Click
        Try
            Unite_mesureBindingSource.AddNew()
            ' Mono's AddNew leaves the position on the old row: the new row is the last one.
            Unite_mesureBindingSource.Position = Unite_mesureBindingSource.Count - 1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        um_ProduitDataGridView.RefreshEdit()
        Lib_famTextBox.Select()
        TabControl1.SelectedIndex = 1

    End Sub

    Private Sub enregistrer_btn_Click(sender As Object, e As EventArgs) Handles enregistrer_btn.Click
        Dim pp As Integer
        ' The position is saved because the reload below resets it.
        pp = Unite_mesureBindingSource.Position
        Try
            ValidateChildren()
            Unite_mesureBindingSource.EndEdit()
            Unite_mesureTableAdapter.Update(Renvora2017DataSet.unite_mesure)
        Catch ex As Exception
            MsgBox(ex.Message)
            ' A failed save stops here, before the reload, so the user's pending edits stay on
            ' screen.
            Exit Sub
        End Try

        Unite_mesureTableAdapter.Fill(Renvora2017DataSet.unite_mesure)

        Try
            ' Any error from refreshing Produit_Form is ignored here, so the save still finishes.
            Produit_Form.Unite_mesureTableAdapter.Fill(Produit_Form.Renvora2017DataSet.unite_mesure)

        Catch ex As Exception

        End Try

        Unite_mesureBindingSource.Position = pp
    End Sub

    Private Sub supprimer_btn_Click(sender As Object, e As EventArgs) Handles supprimer_btn.Click
        Dim x As Integer
        x = MsgBox("voulez vous supprimer cet enregistrement ! ATTENTION", MsgBoxStyle.YesNo)
        If x = MsgBoxResult.No Then
            Exit Sub
        Else
            Try
                Unite_mesureBindingSource.RemoveCurrent()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' The removal only marks the row; this save sends the delete to the database. It runs
            ' even if RemoveCurrent failed.
            enregistrer_btn_Click(sender, e)
        End If
    End Sub

    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        Dim matricule As String
        matricule = EchapperLike(RechTextBox.Text).Replace("'", "''")
        matricule = "%" & matricule & "%"
        ' The first row is made current before the list shortens, so the bound fields stay on a row.
        Unite_mesureBindingSource.Position = 0
        ' For example, typing kg gives the filter lib_um like'%kg%'.
        Unite_mesureBindingSource.Filter = "lib_um like'" & matricule & "'"
    End Sub

    Private Sub Unite_mesure_Form_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        um_ProduitDataGridView.Refresh()
    End Sub

    Private Sub um_ProduitDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles um_ProduitDataGridView.DoubleClick
        TabControl1.SelectedIndex = 1
    End Sub
End Class
