Public Class Liste_Bl_Form
    ''' <summary>
    ''' The client whose notes are listed, set by the caller before ShowDialog; -1 falls back on
    ''' the forms below.
    ''' </summary>
    Public pcli_idf As Integer = -1

    Private Sub Liste_Bl_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim idfcl As Integer
        ' First form with a current row wins, in this order; with none, idfcl stays 0 and notes
        ' for customer 0 are loaded.
        If pcli_idf <> -1 Then
            idfcl = pcli_idf
        ElseIf Provisoire_Facture_Form.MouvementsBindingSource.Position <> -1 Then
            idfcl = Provisoire_Facture_Form.MouvementsBindingSource.Current.Item("idf_client")
        ElseIf Facture_de_Vente_Form.MouvementsBindingSource.Position <> -1 Then
            idfcl = Facture_de_Vente_Form.MouvementsBindingSource.Current.Item("idf_client")
        ElseIf Avoir_client_Form.MouvementsBindingSource.Position <> -1 Then
            idfcl = Avoir_client_Form.MouvementsBindingSource.Current.Item("idf_client")
        End If
        Me.Liste_BLTableAdapter.Connection = Demmarage_Form.con
        Me.Liste_BLTableAdapter.Fill(Me.DataSet_Divers.Liste_BL, idfcl)

    End Sub

    ''' <summary>
    ''' Left empty so bad cell values raise no default error dialog.
    ''' </summary>
    Private Sub Liste_BLDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Liste_BLDataGridView.DataError


    End Sub

    ''' <summary>
    ''' A ticked box is written to its row at once, so every ticked note is read by the caller.
    ''' </summary>
    Private Sub Liste_BLDataGridView_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs) Handles Liste_BLDataGridView.CurrentCellDirtyStateChanged
        If Liste_BLDataGridView.IsCurrentCellDirty Then Liste_BLDataGridView.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub

    Private Sub Annuler_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Annuler_Button.Click

        Me.Close()
    End Sub

    ''' <summary>
    ''' A double-click anywhere on the grid confirms too.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click, Liste_BLDataGridView.DoubleClick
        ' The box ticked last is still being edited: commit it so the caller reads it.
        Me.Liste_BLDataGridView.EndEdit()
        Me.Liste_BLBindingSource.EndEdit()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
