''' <summary>
''' Edits the Imputation table through a bound form: records are loaded on open, added, saved,
''' deleted and filtered by label, and the grid tab (0) and detail tab (1) are switched between.
''' Saving commits the current edit, writes it to the database and reloads the table, then refreshes
''' the Imputation list of one of three movement forms. Deletion reuses the save handler. All work
''' goes through ImputationBindingSource, whose position is kept across reloads.
''' </summary>
Public Class Imputation_Form

    Private Sub Imputation_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The adapter uses the connection held by Demmarage_Form, so it must be set before Fill.
        ImputationTableAdapter.Connection = Demmarage_Form.con
        Me.ImputationTableAdapter.Fill(Me.Renvora2017DataSet.Imputation)
        ImputationBindingSource.MoveLast()
        RechTextBox.Select()


        TabControl1.SelectedIndex = 0
    End Sub


    Private Sub Nouveau_btn_Click(sender As Object, e As EventArgs) Handles Nouveau_btn.Click
        Try
            ImputationBindingSource.AddNew()
            ' Mono's AddNew leaves the position on the old row: the new row is the last one.
            ImputationBindingSource.Position = ImputationBindingSource.Count - 1


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Lib_ImpTextBox.Select()
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub enregistrer_btn_Click(sender As Object, e As EventArgs) Handles enregistrer_btn.Click

        ' Fill below rebuilds the rows and moves the position, so the current index is kept here
        ' to be restored at the end.
        Dim position As Integer = ImputationBindingSource.Position

        Try
            ' EndEdit commits the current row to the table so that Update sends it.
            Me.ValidateChildren()

            ImputationBindingSource.EndEdit()


            ImputationTableAdapter.Update(Me.Renvora2017DataSet.Imputation)

        Catch ex As Exception
            MsgBox(ex.Message)
            ' On failure the table is not reloaded, so unsaved edits stay on screen.
            Exit Sub
        End Try

        ' Since ClearBeforeFill is set, the table is replaced by what the database holds.
        ImputationTableAdapter.Fill(Me.Renvora2017DataSet.Imputation)


        Try
            ' Only the first form whose movements list has a current row is refreshed. Errors from
            ' the other forms are ignored.
            If Bon_sortie_Form.MouvementsBindingSource.Position <> -1 Then
                Bon_sortie_Form.ImputationTableAdapter.Fill(Bon_sortie_Form.Renvora2017DataSet.Imputation)
            Else
                If Bon_Production_Form.MouvementsBindingSource.Position <> -1 Then
                    Bon_Production_Form.ImputationTableAdapter.Fill(Bon_Production_Form.Renvora2017DataSet.Imputation)
                Else
                    If Bon_Transfert_Form.MouvementsBindingSource.Position <> -1 Then
                        Bon_Transfert_Form.ImputationTableAdapter.Fill(Bon_Transfert_Form.Renvora2017DataSet.Imputation)

                    End If

                End If

            End If
        Catch ex As Exception

        End Try

        ImputationBindingSource.Position = position
    End Sub

    Private Sub supprimer_btn_Click(sender As Object, e As EventArgs) Handles supprimer_btn.Click
        If MsgBox("voulez vous supprimer cet enregistrement ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then

        Else

            Try
                ImputationBindingSource.RemoveCurrent()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' Saving right away sends the deletion to the database, and it also runs if
            ' RemoveCurrent failed.
            enregistrer_btn_Click(sender, e)
        End If
    End Sub

    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        ' Single quotes are doubled so the text stays inside the quoted filter literal.
        Dim filtre As String = EchapperLike(RechTextBox.Text).Replace("'", "''")
        filtre = "%" + filtre + "%"
        ' The first row is made current before the list shortens, so the bound fields stay on a row.
        ImputationBindingSource.Position = 0
        ImputationBindingSource.Filter = "lib_imp like'" & filtre & "'"
    End Sub

    ''' <summary>
    ''' With this empty handler attached, the grid's default error dialog is not shown.
    ''' </summary>
    Private Sub Famille_ProduitDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Famille_ProduitDataGridView.DataError

    End Sub

    Private Sub Famille_ProduitDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles Famille_ProduitDataGridView.DoubleClick
        TabControl1.SelectedIndex = 1
    End Sub
End Class
