''' <summary>
''' On load, fills the company, movement-report and total tables through the shared Demmarage_Form
''' connection for movement pmov, then renders the report at full zoom.
''' </summary>
Public Class BC_Form

    ''' <summary>
    ''' Set this before showing the form, because Load passes it to both movement fills and the
    ''' default stays -1.
    ''' </summary>
    Public pmov As Integer = -1

    Private Sub BC_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)

        Me.Mouvements_rapportTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_rapportTableAdapter.Fill(Me.DataSet_Eddition.Mouvements_rapport, pmov, Demmarage_Form.ex)

        Me.Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, pmov)

        Me.ReportViewer1.ZoomPercent = 100
        ' Placed last so the report reads fully filled datasets.
        ReportViewer1.RefreshReport()
    End Sub
End Class
