' Shows purchases per product between two dates taken from Etat_achats_produit_Form's d1 and d2.
' The rows are filled over Demmarage_Form's connection, and the same dates go to the report as
' text parameters p1 and p2.
Imports Microsoft.Reporting.WinForms

Public Class achat_produit_Form

    Private Sub achat_produit_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Etat_achats_par_produitTableAdapter.Connection = Demmarage_Form.con
        Dim p1, p2 As Date

        ' A box whose text is not a date makes CDate throw here, so loading stops before the fill
        ' and the report.
        p1 = CDate(Etat_achats_produit_Form.d1.Text)
        p2 = CDate(Etat_achats_produit_Form.d2.Text)

        Me.Etat_achats_par_produitTableAdapter.Fill(Me.Statistiques_DataSet.Etat_achats_par_produit, p1, p2, Demmarage_Form.ex)

        Dim param1 As ReportParameter = New ReportParameter()
        param1.Name = "p1"
        param1.Values.Add(CStr(p1))

        Dim param2 As ReportParameter = New ReportParameter()
        param2.Name = "p2"
        param2.Values.Add(CStr(p2))

        Me.ReportViewer1.LocalReport.SetParameters(param1)
        Me.ReportViewer1.LocalReport.SetParameters(param2)

        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
