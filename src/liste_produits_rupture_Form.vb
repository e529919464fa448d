''' <summary>
''' Fills the out-of-stock products table over the shared connection when the form loads, and opens
''' another form modally from the toolbar.
''' </summary>
Public Class liste_produits_rupture_Form
    Private Sub liste_produits_rupture_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Produits_en_ruptureTableAdapter.Connection = Demmarage_Form.con
        Produits_en_ruptureTableAdapter.Fill(DataSet_Divers.Produits_en_rupture)
    End Sub
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        prd_rupture_Form.ShowDialog()
        prd_rupture_Form.Close()
    End Sub

    ''' <summary>
    ''' Handling DataError, even with an empty body, stops the grid from showing its default error
    ''' dialog.
    ''' </summary>
    Private Sub Produits_en_ruptureDataGridView_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Produits_en_ruptureDataGridView.DataError

    End Sub
End Class
