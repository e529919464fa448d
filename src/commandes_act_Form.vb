''' <summary>
''' On load, points the adapter at the shared Demmarage_Form.con connection, fills the
''' commandes_actives table, and then renders the report at 100% zoom.
''' </summary>
Public Class commandes_act_Form

    Private Sub commandes_act_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.commandes_activesTableAdapter.Connection = Demmarage_Form.con
        Me.commandes_activesTableAdapter.Fill(Me.DataSet_Divers.commandes_actives)
        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
