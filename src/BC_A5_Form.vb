''' <summary>
''' On load, binds three table adapters to the shared Demmarage_Form connection, fills the company
''' and movement datasets for movement pmov, then renders the report.
''' </summary>
Public Class BC_A5_Form
    ''' <summary>
    ''' Read only in Load, so callers must set it before the form is shown; otherwise every fill
    ''' runs with -1.
    ''' </summary>
    Public pmov As Integer = -1
    Private Sub BC_A5_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)

        Me.Mouvements_rapportTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_rapportTableAdapter.Fill(Me.DataSet_Eddition.Mouvements_rapport, pmov, Demmarage_Form.ex)

        Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, pmov)

        Me.ReportViewer1.ZoomPercent = 100
        ' Runs after all fills so the report renders the loaded rows.
        ReportViewer1.RefreshReport()
    End Sub

End Class
