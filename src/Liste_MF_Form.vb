''' <summary>
''' Shows the MF stock-state rows for picking one. Typing in the search box filters them by product
''' label, and confirming or double-clicking closes the form with OK when a row is current.
''' </summary>
Public Class Liste_MF_Form

    Private Sub Liste_MF_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set the shared connection before Fill so the adapter queries through it.
        Etat_Stock_MFTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_Stock_MFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_MF)
        Rech_TextBox.Select()
    End Sub

    Private Sub Rech_TextBox_TextChanged(sender As Object, e As EventArgs) Handles Rech_TextBox.TextChanged
        Dim txt As String = Rech_TextBox.Text
        ' The text is wrapped in % wildcards to match anywhere in the label, and its quotes are
        ' doubled so they cannot end the filter's quoted string.
        txt = "%" + EchapperLike(txt).Replace("'", "''") + "%"
        Etat_Stock_MFBindingSource.Filter = "libelle_prod like'" + txt + "'"
    End Sub

    Private Sub Confirmer_Button_Click(sender As Object, e As EventArgs) Handles Confirmer_Button.Click, Etat_Stock_MFDataGridView.DoubleClick
        ' With no current row, the form stays open and no OK result is returned.
        If Etat_Stock_MFBindingSource.Current Is Nothing Then Exit Sub
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Fermer_Button_Click(sender As Object, e As EventArgs) Handles Fermer_Button.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Handling this event with an empty body stops the grid's default error dialog.
    ''' </summary>
    Private Sub Etat_Stock_MFDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Etat_Stock_MFDataGridView.DataError

    End Sub
End Class
