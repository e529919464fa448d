''' <summary>
''' Fills Produits_en_rupture using Demmarage_Form's shared connection, which is assigned before
''' Fill so the query runs on it, then renders the report.
''' </summary>
Public Class prd_rupture_Form

    Private Sub prd_rupture_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Produits_en_ruptureTableAdapter.Connection = Demmarage_Form.con
        Me.Produits_en_ruptureTableAdapter.Fill(Me.DataSet_Divers.Produits_en_rupture)

        Me.ReportViewer1.ZoomPercent = 100
        ReportViewer1.RefreshReport()
    End Sub
End Class
