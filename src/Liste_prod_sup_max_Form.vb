''' <summary>
''' Windows form that, on load, fills DataSet_Divers.produits_superieur_Max through its table
''' adapter over the connection held by Demmarage_Form.
''' </summary>
Public Class Liste_prod_sup_max_Form

    Private Sub Liste_prod_sup_max_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection must be set before Fill so the query runs on that shared connection.
        Me.Produits_superieur_MaxTableAdapter.Connection = Demmarage_Form.con
        Me.Produits_superieur_MaxTableAdapter.Fill(Me.DataSet_Divers.produits_superieur_Max)

    End Sub

    ''' <summary>
    ''' An empty handler stops the grid's default error dialog from appearing.
    ''' </summary>
    Private Sub Produits_superieur_MaxDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Produits_superieur_MaxDataGridView.DataError

    End Sub
End Class
