''' <summary>
''' Lets the user pick a row of finished-product stock: the grid is filled on load and narrowed as
''' the search text changes, and the form closes with OK only when a row is current.
''' </summary>
Public Class Liste_produits_fini_Form

    Private Sub Liste_produits_fini_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The adapter is pointed at the shared connection before Fill, so the query runs on it.
        Etat_Stock_PFTableAdapter.Connection = Demmarage_Form.con
        Etat_Stock_PFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_PF)
        Rech_TextBox.Select()

    End Sub

    Private Sub Etat_Stock_PFDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Etat_Stock_PFDataGridView.DataError

    End Sub

    Private Sub Confirmer_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Confirmer_Button.Click, Etat_Stock_PFDataGridView.DoubleClick
        ' Confirming or double-clicking with no current row leaves the form open.
        If Etat_Stock_PFBindingSource.Current Is Nothing Then Exit Sub
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Fermer_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Fermer_Button.Click
        Me.Close()
    End Sub

    Private Sub Rech_TextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Rech_TextBox.TextChanged
        Dim Expression As String = Rech_TextBox.Text
        ' Doubling quotes keeps a name like l'huile inside the filter literal; the % on each side
        ' makes it a contains match.
        Expression = "%" & EchapperLike(Expression).Replace("'", "''") & "%"
        Etat_Stock_PFBindingSource.Filter = "libelle_prod like'" & Expression & "'"
    End Sub

End Class
