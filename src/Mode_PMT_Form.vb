Imports System.Data.SqlClient
Public Class Mode_PMT_Form

    Private Sub Mode_PMT_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Mode_pmtTableAdapter.Connection = Demmarage_Form.con
        Me.Mode_pmtTableAdapter.Fill(Me.Renvora2017DataSet.mode_pmt)
    End Sub

    Private Sub Mode_pmtDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Mode_pmtDataGridView.DataError

    End Sub

    Private Sub Nouveau_btn_Click(sender As Object, e As EventArgs) Handles Nouveau_btn.Click
        With Me.Renvora2017DataSet.mode_pmt
            ' These defaults make a new row's boxes start unticked instead of null.
            .caisseColumn.DefaultValue = False
            .banqueColumn.DefaultValue = False
            .atermeColumn.DefaultValue = False
        End With
        Try
            Me.Mode_pmtBindingSource.AddNew()
            ' Mono's AddNew leaves the position on the old row: the new row is the last one.
            Me.Mode_pmtBindingSource.Position = Me.Mode_pmtBindingSource.Count - 1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Me.Mode_pmtDataGridView.CurrentCell = Me.Mode_pmtDataGridView.Rows(Me.Mode_pmtBindingSource.Position).Cells(0)
    End Sub

    Private Sub supprimer_btn_Click(sender As Object, e As EventArgs) Handles supprimer_btn.Click

        If MsgBox("voulez vous supprimer cette enregistrement ! ATTENTION" _
                     , MsgBoxStyle.YesNo) = MsgBoxResult.No Then : Exit Sub
        End If
        Try
            Me.Mode_pmtBindingSource.RemoveCurrent()

        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
        ' The deletion is written to the database at once by running the save step.
        enregistrer_btn_Click(sender, e)
    End Sub

    Private Sub enregistrer_btn_Click(sender As Object, e As EventArgs) Handles enregistrer_btn.Click
        Try
            ' Both EndEdit calls push the cell being edited into the row; otherwise Update
            ' misses it.
            Me.Mode_pmtDataGridView.EndEdit()
            Me.Mode_pmtBindingSource.EndEdit()

            Me.Mode_pmtTableAdapter.Update(Me.Renvora2017DataSet.mode_pmt)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Reloads only after a successful Update; ClearBeforeFill then shows what the database
        ' holds.
        Me.Mode_pmtTableAdapter.Fill(Me.Renvora2017DataSet.mode_pmt)
    End Sub
End Class
