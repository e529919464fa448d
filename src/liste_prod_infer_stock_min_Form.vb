''' <summary>
''' Lists products whose stock is below their minimum, loading them when the form opens; a toolbar
''' button opens the minimum-stock form as a modal dialog.
''' </summary>
Public Class liste_prod_infer_stock_min_Form

    Private Sub FormListe_pri_infer_stock_min_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set before Fill so the query runs on the connection held by Demmarage_Form.
        Me.Produit_inferieur_MinTableAdapter.Connection = Demmarage_Form.con
        Me.Produit_inferieur_MinTableAdapter.Fill(Me.DataSet_Divers.produit_inferieur_Min)

    End Sub

    ''' <summary>
    ''' Because this handler exists but does nothing, the grid no longer shows its default error
    ''' dialog when a cell value fails.
    ''' </summary>
    Private Sub Produit_inferieur_MinDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Produit_inferieur_MinDataGridView.DataError

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Stock_min_Form.ShowDialog()

    End Sub
End Class
