' Shows a product listing report narrowed to the family chosen in the combo box. On load, every
' adapter is pointed at the connection held by Demmarage_Form, families and company data are
' filled, then the OK handler runs once to draw the first report.
Imports System.Data.OleDb
Public Class Listing_produit_Form

    Private Sub Listing_produit_Form_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.Famille_produitTableAdapter.Connection = Demmarage_Form.con
        Me.Famille_produitTableAdapter.Fill(Me.Renvora2017DataSet.famille_produit)
        ' Once the families are loaded, the first one is chosen.
        ComboBox1.SelectedIndex = FamilleProduitBindingSource.Position
        Me.sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)
        ' Must be set before the OK_Click call below, which does the fill.
        Me.Listnig_produitsTableAdapter.Connection = Demmarage_Form.con
        OK_Click(sender, e)
    End Sub

    Private Sub OK_Click(sender As System.Object, e As System.EventArgs) Handles OK.Click
        ' Refilled on every click, so the filter applies to current rows.
        Me.Listnig_produitsTableAdapter.Fill(Me.DataSet_Eddition.Listnig_produits)
        If Me.ComboBox1.SelectedValue Is Nothing Then
            Me.Listnig_produitsBindingSource.RemoveFilter()
        Else
            ' For example, value 3 gives the filter idf_fam ='3'.
            Me.Listnig_produitsBindingSource.Filter = "idf_fam ='" + Me.ComboBox1.SelectedValue.ToString + "'"
        End If
        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.Refresh()
    End Sub

    Private Sub Annuler_Click(sender As System.Object, e As System.EventArgs) Handles Annuler.Click
        ' No refill here; the rows from the last OK are shown unfiltered.
        Me.Listnig_produitsBindingSource.RemoveFilter()
        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.Refresh()
    End Sub
End Class
