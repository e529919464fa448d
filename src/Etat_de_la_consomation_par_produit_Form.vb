Imports Microsoft.Reporting.WinForms
Public Class Etat_de_la_consomation_par_produit_Form
    Private Sub Etat_de_la_consomation_par_produit_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The adapter uses the main form's shared connection, so the report reads the same
        ' database as the rest of the program.
        Etat_consomation_par_produitTableAdapter.Connection = Demmarage_Form.con
        Dim dt1, dt2 As Date
        ' The dates come from Etat_consomation_par_produit_Form's default instance, a different
        ' class from this one, whose d1 and d2 must hold valid dates.
        dt1 = Etat_consomation_par_produit_Form.d1.Text
        dt2 = Etat_consomation_par_produit_Form.d2.Text
        Me.Etat_consomation_par_produitTableAdapter.Fill(Me.Statistiques_DataSet.Etat_consomation_par_produit, dt1, dt2)
        Dim param_d1, param_d2 As New ReportParameter
        param_d1.Name = "p1"
        param_d1.Values.Add(dt1)

        param_d2.Name = "p2"
        param_d2.Values.Add(dt2)

        ' The report receives the same period as p1 and p2.
        ReportViewer1.LocalReport.SetParameters(param_d1)
        ReportViewer1.LocalReport.SetParameters(param_d2)

        ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
