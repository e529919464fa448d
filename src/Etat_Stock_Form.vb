''' <summary>
''' Points both table adapters at the shared connection, fills stock and financial-value tables,
''' copies another form's stock filter, then renders the report.
''' </summary>
Public Class Etat_Stock_Form

    Private Sub Etat_Stock_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set before Fill so the query runs on Demmarage_Form.con.
        Etat_stock_Tous_produits_sansParamTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_stock_Tous_produits_sansParamTableAdapter.Fill(Me.DataSet_tiers.Etat_stock_Tous_produits_sansParam)
        ' Prints the products the stock state shows: its warehouse, family, stock and search
        ' filter.
        Me.Etat_stock_Tous_produits_sansParamBindingSource.Filter = Etat_de_Stock_Form.Etat_stock_Tous_les_produitsBindingSource.Filter

        valeur_stock_FinanciereTableAdapter.Connection = Demmarage_Form.con
        Me.valeur_stock_FinanciereTableAdapter.Fill(Me.Tresorerie_DataSet.valeur_stock_Financiere)
        Me.ReportViewer1.ZoomPercent = 100
        ' Runs last, after all fills and the filter are in place.
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
