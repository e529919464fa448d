''' <summary>
''' On load, gives the adapter Demmarage_Form's shared connection, fills
''' DataSet_Divers.BLs_non_Livrer, then refreshes the report at 100% zoom.
''' </summary>
Public Class Bls_non_livre_Form

    Private Sub Bls_non_livre_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BLs_non_LivrerTableAdapter.Connection = Demmarage_Form.con
        Me.BLs_non_LivrerTableAdapter.Fill(Me.DataSet_Divers.BLs_non_Livrer)

        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
