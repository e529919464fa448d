''' <summary>
''' Print of the products under their minimum stock (liste_prod_infer_stock_min_Form's Imprimer and
''' the dashboard's PictureBox5).
''' </summary>
Public Class Stock_min_Form

    Private Sub Stock_min_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Produit_inferieur_MinTableAdapter.Connection = Demmarage_Form.con
        Me.Produit_inferieur_MinTableAdapter.Fill(Me.DataSet_Divers.produit_inferieur_Min)

        Me.ReportViewer1.ZoomPercent = 100
        ReportViewer1.RefreshReport()
    End Sub
End Class
