' Fills the company table and the rows for movement pmov over Demmarage_Form's connection, then
' renders the receipt in the viewer.
Imports Microsoft.Reporting.WinForms

Public Class Ticket_Form
    ''' <summary>
    ''' Read only when the form loads, so callers set it before showing the form; otherwise -1 is
    ''' passed.
    ''' </summary>
    Public pmov As Integer = -1

    Private Sub Ticket_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)

        Me.Mouvements_rapportTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_rapportTableAdapter.Fill(Me.DataSet_Eddition.Mouvements_rapport, pmov, Demmarage_Form.ex)
        Me.ReportViewer1.ZoomPercent = 100
        ' Refreshing after both fills lets the report render the rows just loaded.
        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub ReportViewer1_KeyUp(sender As Object, e As KeyEventArgs) Handles ReportViewer1.KeyUp
        ' Escape closes the receipt only while the viewer has focus.
        If e.KeyValue = Keys.Escape Then
            Me.Close()
        End If
    End Sub
End Class
