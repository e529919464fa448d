' On load, queries Etat_de_Casse through the Demmarage_Form connection for the dates read from
' Etat_de_la_Casse_Form, then shows the rows in the report with those dates as p1 and p2.
Imports Microsoft.Reporting.WinForms
Public Class Etat_Casse_Form

    Private Sub Etat_Casse_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Etat_de_CasseTableAdapter.Connection = Demmarage_Form.con

        Dim dt1, dt2 As Date
        dt1 = Etat_de_la_Casse_Form.d1.Text
        dt2 = Etat_de_la_Casse_Form.d2.Text
        Me.Etat_de_CasseTableAdapter.Fill(Me.DataSet_Divers.Etat_de_Casse, dt1, dt2)
        Dim param_d1, param_d2 As New ReportParameter
        param_d1.Name = "p1"
        ' Values holds strings, so each Date is added in its text form.
        param_d1.Values.Add(dt1)

        param_d2.Name = "p2"
        param_d2.Values.Add(dt2)

        ReportViewer1.LocalReport.SetParameters(param_d1)
        ReportViewer1.LocalReport.SetParameters(param_d2)

        ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
