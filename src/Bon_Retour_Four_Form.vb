' Fills the company table and the movement rows picked by pmov and Demmarage_Form.ex over the
' shared connection, then displays them.
Imports Microsoft.Reporting.WinForms
Public Class Bon_Retour_Four_Form
    ''' <summary>
    ''' Load passes this to the movement query, so the caller sets it before showing the form;
    ''' otherwise -1 is used.
    ''' </summary>
    Public pmov As Integer = -1
    Private Sub Bon_Retour_Four_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)
        Me.Mouvements_rapportTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_rapportTableAdapter.Fill(Me.DataSet_Eddition.Mouvements_rapport, pmov, Demmarage_Form.ex)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
