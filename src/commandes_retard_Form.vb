''' <summary>
''' On load, fills the commandes_depassees table over the shared Demmarage_Form.con connection and
''' then renders the report at 100% zoom.
''' </summary>
Public Class commandes_retard_Form

    Private Sub commandes_retard_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.commandes_depasseesTableAdapter.Connection = Demmarage_Form.con
        Me.commandes_depasseesTableAdapter.Fill(Me.DataSet_Divers.commandes_depassees)
        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
