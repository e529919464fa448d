''' <summary>
''' On load, fills the socite and Mouvements_rapport tables through Demmarage_Form.con and then
''' renders the report at 100% zoom. Set pmov before the form loads, because the movement query is
''' filtered by it and Demmarage_Form.ex; otherwise it receives -1.
''' </summary>
Public Class cmd_client_Form
    Public pmov As Integer = -1

    Private Sub cmd_client_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)
        Me.Mouvements_rapportTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_rapportTableAdapter.Fill(Me.DataSet_Eddition.Mouvements_rapport, pmov, Demmarage_Form.ex)
        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()

    End Sub

End Class
