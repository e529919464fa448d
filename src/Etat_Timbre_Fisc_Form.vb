' Shows the Etat_Timbre_Fiscal report for a chosen period: loading connects the adapters and
' pre-fills the dates, then the button validates both dates, fills the table for that range and
' passes the same dates to the report as p1 and p2.
Imports Microsoft.Reporting.WinForms

Public Class Etat_Timbre_Fisc_Form
    Private Sub Etat_Timbre_Fisc_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both adapters must get the shared connection before any Fill runs.
        Etat_timbre_FiscalTableAdapter.Connection = Demmarage_Form.con
        sociteTableAdapter.Connection = Demmarage_Form.con
        sociteTableAdapter.Fill(DataSet_Eddition.socite)
        ' With ex holding 24, the start date becomes 01-01-2024.
        d1.Text = "01-01-20" & Demmarage_Form.ex
        d2.Text = Date.Today.ToString
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The report stops here if either date fails to parse.
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        Dim DE As Date = CDate(d1.Text)
        Dim A As Date = CDate(d2.Text)


        Dim PARM1 As New ReportParameter()
        PARM1.Name = "p1"
        PARM1.Values.Add(DE)


        Dim PARM2 As New ReportParameter()
        PARM2.Name = "p2"
        PARM2.Values.Add(A)


        ' The rows are loaded for the range DE to A before the parameters are set and the report
        ' is refreshed.
        Etat_timbre_FiscalTableAdapter.Fill(Statistiques_DataSet.Etat_Timbre_Fiscal, DE, A)
        ReportViewer1.LocalReport.SetParameters(PARM1)
        ReportViewer1.LocalReport.SetParameters(PARM2)
        ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()

    End Sub

End Class
