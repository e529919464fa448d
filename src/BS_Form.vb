''' <summary>
''' Loads the company table and one movement's report rows through the connection held by
''' Demmarage_Form. It passes type_doc to the report as parameter p1, then renders the report at
''' full zoom.
''' </summary>
Public Class BS_Form
    Public pmov As Integer = -1
    Public type_doc As String = ""

    Private Sub BS_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)
        Me.Mouvements_rapportTableAdapter.Connection = Demmarage_Form.con
        ' The filter reads pmov and Demmarage_Form.ex when the form loads, so the caller must set
        ' pmov and type_doc before showing the form.
        Me.Mouvements_rapportTableAdapter.Fill(Me.DataSet_Eddition.Mouvements_rapport, pmov, Demmarage_Form.ex)

        Dim rptDataSource As New Microsoft.Reporting.WinForms.ReportParameter
        rptDataSource.Name = "p1"
        rptDataSource.Values.Add(type_doc.ToString())
        Me.ReportViewer1.LocalReport.SetParameters(rptDataSource)


        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
