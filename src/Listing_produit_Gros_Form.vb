''' <summary>
''' Shows a product listing report that can be narrowed to one product family chosen in ComboBox1.
''' Loading fills the family and company tables, gives the listing adapter the shared connection,
''' and then runs OK_Click so the report appears at once. Each OK refetches the whole listing and
''' then filters it by family, while Annuler only drops the filter.
''' </summary>
Public Class Listing_produit_Gros_Form

    Private Sub Listing_produit_Form_Gros_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Famille_produitTableAdapter.Connection = Demmarage_Form.con
        Me.Famille_produitTableAdapter.Fill(Me.Renvora2017DataSet.famille_produit)
        ' Once the families are loaded, the first one is chosen.
        ComboBox1.SelectedIndex = FamilleProduitBindingSource.Position
        Me.sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)
        Me.Listnig_produitsTableAdapter.Connection = Demmarage_Form.con
        ' The listing adapter's connection is set just before this call because OK_Click fills
        ' through it.
        OK_Click(sender, e)
    End Sub

    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        '------------------ Report----------------
        Me.Listnig_produitsTableAdapter.Fill(Me.DataSet_Eddition.Listnig_produits)
        If Me.ComboBox1.SelectedValue Is Nothing Then
            Me.Listnig_produitsBindingSource.RemoveFilter()
        Else
            ' The family id is compared as quoted text, so a selected value of 3 gives the filter
            ' idf_fam ='3'.
            Me.Listnig_produitsBindingSource.Filter = "idf_fam ='" & Me.ComboBox1.SelectedValue.ToString & "'"
        End If
        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()
        ReportViewer1.Refresh()
    End Sub

    Private Sub Annuler_Click(sender As Object, e As EventArgs) Handles Annuler.Click
        ' No refill happens here, so the report shows all rows from the last OK fetch.
        Me.Listnig_produitsBindingSource.RemoveFilter()
        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()
        ReportViewer1.Refresh()
    End Sub

End Class
