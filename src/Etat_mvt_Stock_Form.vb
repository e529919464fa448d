' Loads stock movements for the date range typed on Mouvements_de_Stock_Form and passes the same
' dates to the report as parameters.
Imports Microsoft.Reporting.WinForms
Public Class Etat_mvt_Stock_Form


    Private Sub Etat_mvt_Stock_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Me.Etat_mvt_stockTableAdapter.Connection = Demmarage_Form.con

        ' The text is converted to Date implicitly, so text that is not a valid date throws here
        ' and the form does not load.
        Dim date1 As Date = Mouvements_de_Stock_Form.d1.Text
        Dim date2 As Date = Mouvements_de_Stock_Form.d2.Text

        Me.Etat_mvt_stockTableAdapter.Fill(Me.DataSet_Divers.Etat_mvt_stock, date1, date2)


        ' The report receives the same dates that the query used.
        Dim p1 As New ReportParameter
        p1.Name = "p1"
        p1.Values.Add(date1)
        Dim p2 As New ReportParameter
        p2.Name = "p2"
        p2.Values.Add(date2)

        ReportViewer1.LocalReport.SetParameters(p1)
        ReportViewer1.LocalReport.SetParameters(p2)

        ReportViewer1.ZoomPercent = 100

        ReportViewer1.RefreshReport()

    End Sub
End Class
