' Fills report datasets through the connection shared from Demmarage_Form and shows them in the
' report viewer; once rendering completes, it opens the print dialog, moves focus to
' Bon_de_Caisse_Form's Nouveau_Button and closes.
Imports Microsoft.Reporting.WinForms
Public Class BC1_Form
    ''' <summary>
    ''' Both movement queries are filtered by this value when the form loads, so it must be set
    ''' beforehand; otherwise they run with -1.
    ''' </summary>
    Public pmov As Integer = -1
    Private Sub BC1_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)
        Me.Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_rapportTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_rapportTableAdapter.Fill(Me.DataSet_Eddition.Mouvements_rapport, pmov, Demmarage_Form.ex)

        Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, pmov)

        ReportViewer1.ZoomPercent = 100
        ReportViewer1.RefreshReport()

    End Sub

    Private Sub ReportViewer1_KeyUp(sender As Object, e As KeyEventArgs) Handles ReportViewer1.KeyUp
        If e.KeyValue = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub ReportViewer1_RenderingComplete(sender As Object, e As RenderingCompleteEventArgs) Handles ReportViewer1.RenderingComplete
        ' The form closes right after the print dialog, whatever the user chooses in it.
        Me.ReportViewer1.PrintDialog()
        Bon_de_Caisse_Form.Nouveau_Button.Select()
        Me.Close()
    End Sub
End Class
