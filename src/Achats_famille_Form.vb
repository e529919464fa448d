' On load, fills Etat_achat_par_famille for the date range read from Etat_achats_par_Famille_Form,
' then passes those dates to the local report as p1 and p2 and renders it.
Imports Microsoft.Reporting.WinForms
Public Class Achats_famille_Form

    Private Sub Achats_famille_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Etat_achat_par_familleTableAdapter.Connection = Demmarage_Form.con
        Dim dt1, dt2 As Date
        ' The implicit Text-to-Date conversion throws on text that does not parse, before any
        ' query runs.
        dt1 = Etat_achats_par_Famille_Form.d1.Text
        dt2 = Etat_achats_par_Famille_Form.d2.Text
        Me.Etat_achat_par_familleTableAdapter.Fill(Me.Statistiques_DataSet.Etat_achat_par_famille, dt1, dt2, Demmarage_Form.ex)
        Dim param_d1, param_d2 As New ReportParameter
        param_d1.Name = "p1"
        param_d1.Values.Add(dt1)

        param_d2.Name = "p2"
        param_d2.Values.Add(dt2)

        ReportViewer1.LocalReport.SetParameters(param_d1)
        ReportViewer1.LocalReport.SetParameters(param_d2)

        ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
