''' <summary>
''' Shows a report for one movement. On load it fills the company table and that movement's report
''' rows through the connection held by Demmarage_Form, passes var to the report as parameter p1,
''' then renders the report at full zoom.
''' </summary>
Public Class BP_Form

    Public pmov As Integer = -1
    Public var As String = ""


    Private Sub BP_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)
        Me.Mouvements_rapportTableAdapter.Connection = Demmarage_Form.con
        ' Rows are filtered by pmov and Demmarage_Form.ex, so the caller must set pmov before
        ' showing the form; the default -1 is passed unchanged.
        Me.Mouvements_rapportTableAdapter.Fill(Me.DataSet_Eddition.Mouvements_rapport, pmov, Demmarage_Form.ex)

        Dim rptDataSource As New Microsoft.Reporting.WinForms.ReportParameter
        rptDataSource.Name = "p1"
        rptDataSource.Values.Add(var.ToString())
        Me.ReportViewer1.LocalReport.SetParameters(rptDataSource)


        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
