''' <summary>
''' Runs when the form opens: it fills the per-product sales table for the date range on
''' Etat_ventes_produit_Form, narrows it to one family when ComboBox2 has a selection, and passes
''' the dates to the report as p1 and p2.
''' </summary>
Public Class vente_par_produit_Form

    Private Sub vente_par_produit_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Etat_ventes_par_produitTableAdapter.Connection = Demmarage_Form.con
        Dim b1 = CDate(Etat_ventes_produit_Form.d1.Text)
        Dim b2 = CDate(Etat_ventes_produit_Form.d2.Text)
        ' SelectedIndex -1 means no family is chosen, so every fetched product stays visible; both
        ' branches run the same Fill.
        If Etat_ventes_produit_Form.ComboBox2.SelectedIndex <> -1 Then
            Etat_ventes_par_produitTableAdapter.Fill(Me.Statistiques_DataSet.Etat_ventes_par_produit, b1, b2, Demmarage_Form.ex)
            ' Only rows whose idf_fam equals the selected value stay visible; doubling single
            ' quotes keeps a value containing ' from breaking the filter string.
            Etat_ventes_par_produitBindingSource.Filter = "idf_fam = '" + Etat_ventes_produit_Form.ComboBox2.SelectedValue.ToString.Replace("'", "''") + "'"
        Else
            Etat_ventes_par_produitTableAdapter.Fill(Me.Statistiques_DataSet.Etat_ventes_par_produit, b1, b2, Demmarage_Form.ex)
        End If


        Dim reportParameter As New Microsoft.Reporting.WinForms.ReportParameter
        reportParameter.Name = "p1"
        reportParameter.Values.Add(b1)
        Dim reportParameter2 As New Microsoft.Reporting.WinForms.ReportParameter
        reportParameter2.Name = "p2"
        reportParameter2.Values.Add(b2)


        ' The names p1 and p2 must match parameters defined in the report.
        ReportViewer1.LocalReport.SetParameters(reportParameter)
        ReportViewer1.LocalReport.SetParameters(reportParameter2)

        ReportViewer1.ZoomPercent = 100
        ReportViewer1.RefreshReport()
    End Sub

  
End Class
