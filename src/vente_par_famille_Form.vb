''' <summary>
''' Runs when the form opens: it reads a date range from Etat_ventes_par_Famille_Form, fills the
''' per-family sales table over Demmarage_Form's connection, and passes the same dates to the report
''' as p1 and p2.
''' </summary>
Public Class vente_par_famille_Form

    Private Sub vente_par_famille_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Etat_ventes_par_familleTableAdapter.Connection = Demmarage_Form.con
        ' CDate throws if d1 or d2 does not hold valid date text, so both fields must contain
        ' dates before this form opens.
        Dim b1 = CDate(Etat_ventes_par_Famille_Form.d1.Text)
        Dim b2 = CDate(Etat_ventes_par_Famille_Form.d2.Text)
        Etat_ventes_par_familleTableAdapter.Fill(Me.Statistiques_DataSet.Etat_ventes_par_famille, b1, b2, Demmarage_Form.ex)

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
