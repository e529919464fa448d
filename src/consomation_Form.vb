' On load, fills Etat_consomation for the range read from Etat_Consomation_Form's d1 and d2 and
' renders the local report with those dates as p1 and p2.
Imports Microsoft.Reporting.WinForms
Public Class consomation_Form
    Private Sub consomation_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This is set before Fill so that the query runs on the connection held by Demmarage_Form.
        Etat_consomationTableAdapter.Connection = Demmarage_Form.con
        Dim dt1, dt2 As Date
        dt1 = Etat_Consomation_Form.d1.Text
        dt2 = Etat_Consomation_Form.d2.Text
        Me.Etat_consomationTableAdapter.Fill(Me.Statistiques_DataSet.Etat_consomation, dt1, dt2)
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
