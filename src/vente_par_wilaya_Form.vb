''' <summary>
''' On load, reads the two date fields of Etat_ventes_par_wilaya_Form and fills the per-wilaya sales
''' table over the connection shared from Demmarage_Form. It then passes the same dates to the
''' report as p1 and p2 and refreshes it.
''' </summary>
Public Class vente_par_wilaya_Form

    Private Sub vente_par_wilaya_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Etat_ventes_par_wilayaTableAdapter.Connection = Demmarage_Form.con
        Dim d1, d2 As Date
        ' The field text is implicitly converted to Date, so unparsable text throws before any
        ' query runs.
        d1 = Etat_ventes_par_wilaya_Form.d1.Text
        d2 = Etat_ventes_par_wilaya_Form.d2.Text
        Me.Etat_ventes_par_wilayaTableAdapter.Fill(Me.Statistiques_DataSet.Etat_ventes_par_wilaya, d1, d2, Demmarage_Form.ex)
        'report parameters
        Dim rp1 As New Microsoft.Reporting.WinForms.ReportParameter
        rp1.Name = "p1"
        rp1.Values.Add(d1)

        Dim rp2 As New Microsoft.Reporting.WinForms.ReportParameter
        rp2.Name = "p2"
        rp2.Values.Add(d2)
        Me.ReportViewer1.LocalReport.SetParameters(rp1)
        Me.ReportViewer1.LocalReport.SetParameters(rp2)
        'pourcentage de zoom 100%
        Me.ReportViewer1.ZoomPercent = 100

        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
