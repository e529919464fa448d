''' <summary>
''' Fills four tables of DataSet_tiers for product prod_id and Demmarage_Form.ex over
''' Demmarage_Form's shared connection, then derives an outgoing total and a remaining quantity and
''' hands them to the local report as parameters p1 and p2. prod_id must be set before the form
''' loads.
''' </summary>
Public Class Fiche_Stock_Form
    Public prod_id As Integer

    Private Sub Fiche_Stock_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter is pointed at the shared connection before its Fill.
        Me.Fiche_StockTableAdapter.Connection = Demmarage_Form.con
        Me.Fiche_StockTableAdapter.Fill(Me.DataSet_tiers.Fiche_Stock, prod_id, Demmarage_Form.ex)
        Me.Tot_Entree_ProdTableAdapter.Connection = Demmarage_Form.con
        Me.Tot_Entree_ProdTableAdapter.Fill(Me.DataSet_tiers.Tot_Entree_Prod, prod_id, Demmarage_Form.ex)
        Me.Qtite_restante_par_prodTableAdapter.Connection = Demmarage_Form.con
        Me.Qtite_restante_par_prodTableAdapter.Fill(Me.DataSet_tiers.Qtite_restante_par_prod, prod_id, Demmarage_Form.ex)
        Me.Tot_Sortie_ProdTableAdapter.Connection = Demmarage_Form.con
        Me.Tot_Sortie_ProdTableAdapter.Fill(Me.DataSet_tiers.Tot_Sortie_Prod, prod_id, Demmarage_Form.ex)


        Dim tot_sort As Double
        Dim res As Double
        ' Position -1 means no outgoing row, so p1 is 0 and p2 is the whole entry total;
        ' otherwise, with entries 50 and exits 20, p1 is 20 and p2 is 30.
        If Tot_Sortie_ProdBindingSource.Position = -1 Then
            res = 0
            tot_sort = FormatNumber(Tot_Entree_ProdBindingSource.Current("total_entree_par_prod"), 0)
        Else
            tot_sort = FormatNumber(Tot_Entree_ProdBindingSource.Current("total_entree_par_prod") - Tot_Sortie_ProdBindingSource.Current("total_sortie_par_prod"), 0)
            res = Tot_Sortie_ProdBindingSource.Current("total_sortie_par_prod")
        End If

        Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter
        p1.Name = "p1"
        p1.Values.Add(FormatNumber(res, 0))

        Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter
        p2.Name = "p2"
        p2.Values.Add(FormatNumber(tot_sort, 0))

        ' Both parameters are set before RefreshReport so the rendered report shows them.
        Me.ReportViewer1.LocalReport.SetParameters(p1)
        Me.ReportViewer1.LocalReport.SetParameters(p2)
        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()

    End Sub

End Class
