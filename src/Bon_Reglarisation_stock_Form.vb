''' <summary>
''' On load, fills movement report rows for pmov and Demmarage_Form.ex over Demmarage_Form's shared
''' connection, then renders the report at full zoom.
''' </summary>
Public Class Bon_Reglarisation_stock_Form
    Public pmov As Integer = -1
    Private Sub Bon_Reglarisation_stock_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Mouvements_rapportTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_rapportTableAdapter.Fill(Me.DataSet_Eddition.Mouvements_rapport, pmov, Demmarage_Form.ex)

        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
