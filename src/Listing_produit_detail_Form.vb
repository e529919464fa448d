' Shows a product listing report filtered by the product family picked in ComboBox1. Load points
' the adapters at Demmarage_Form's shared connection, fills families and company data, then runs
' OK_Click; Annuler drops the filter.
Imports Microsoft.Reporting.WinForms

Public Class Listing_produit_detail_Form

    Private Sub Listing_produit_Form_detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Famille_produitTableAdapter.Connection = Demmarage_Form.con
        Me.Famille_produitTableAdapter.Fill(Me.Renvora2017DataSet.famille_produit)
        ' Once the families are loaded, the first one is chosen.
        ComboBox1.SelectedIndex = FamilleProduitBindingSource.Position
        sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)

        Listnig_produitsTableAdapter.Connection = Demmarage_Form.con
        ' The listing adapter's connection must be set before OK_Click calls Fill on it.
        OK_Click(sender, e)
    End Sub

    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        Me.Listnig_produitsTableAdapter.Fill(Me.DataSet_Eddition.Listnig_produits)

        If ComboBox1.SelectedValue Is Nothing Then
            Listnig_produitsBindingSource.RemoveFilter()
        Else
            ' Doubling quotes keeps the filter expression valid: a value A'1 gives idf_fam
            ' ='A''1'.
            Listnig_produitsBindingSource.Filter = "idf_fam ='" + ComboBox1.SelectedValue.ToString.Replace("'", "''") + "'"
        End If

        ReportViewer1.ZoomPercent = 100
        ReportViewer1.RefreshReport()
        ReportViewer1.Refresh()
    End Sub

    Private Sub Annuler_Click(sender As Object, e As EventArgs) Handles Annuler.Click
        ' The loaded rows are kept and only the filter is cleared, so every family shows without
        ' reloading.
        Listnig_produitsBindingSource.RemoveFilter()

        ReportViewer1.ZoomPercent = 100
        ReportViewer1.RefreshReport()
        ReportViewer1.Refresh()
    End Sub
End Class
