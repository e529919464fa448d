''' <summary>
''' When opened, takes the date range typed on Etat_ventes_par_Zone_Form and fills the per-zone
''' sales table over Demmarage_Form.con. It then renders the report with those dates as parameters
''' p1 and p2.
''' </summary>
Public Class vente_par_zone_Form

    Private Sub vente_par_zone_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Etat_ventes_par_zoneTableAdapter.Connection = Demmarage_Form.con
        Dim d1, d2 As Date
        d1 = Etat_ventes_par_Zone_Form.d1.Text
        d2 = Etat_ventes_par_Zone_Form.d2.Text
        Me.Etat_ventes_par_zoneTableAdapter.Fill(Me.Statistiques_DataSet.Etat_ventes_par_zone, d1, d2, Demmarage_Form.ex)
        'report parameters
        Dim rp1 As New Microsoft.Reporting.WinForms.ReportParameter
        rp1.Name = "p1"
        rp1.Values.Add(d1)
        Dim rp2 As New Microsoft.Reporting.WinForms.ReportParameter
        rp2.Name = "p2"
        rp2.Values.Add(d2)
        ' p1 and p2 carry the same dates given to Fill, and are set before RefreshReport so the
        ' viewer renders with them.
        Me.ReportViewer1.LocalReport.SetParameters(rp1)
        Me.ReportViewer1.LocalReport.SetParameters(rp2)
        'pourcentage de zoom 100%
        Me.ReportViewer1.ZoomPercent = 100


        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
