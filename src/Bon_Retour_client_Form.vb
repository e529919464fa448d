' Loads the company table and pmov's movement rows over the shared connection into
' DataSet_Eddition, then shows them at 100% zoom.
Imports Microsoft.Reporting.WinForms
Public Class Bon_Retour_client_Form
    Public pmov As Integer = -1
    Private Sub Bon_Retour_client_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)
        Me.Mouvements_rapportTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_rapportTableAdapter.Fill(Me.DataSet_Eddition.Mouvements_rapport, pmov, Demmarage_Form.ex)
        Me.ReportViewer1.ZoomPercent = 100
        ' Refresh runs last so the report renders with both tables filled and the zoom already
        ' applied.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
