' Fills the report's datasets over Demmarage_Form's shared connection, with the movement and
' totals queries filtered by pmov. It then converts the net sale total to words with
' chiffre_Lettre and passes it as report parameter p1 before rendering.
Imports Microsoft.Reporting.WinForms
Public Class Proforma_Form
    ''' <summary>
    ''' Read only in Load, so callers set it before showing the form.
    ''' </summary>
    Public pmov As Integer = -1
    Private Sub Proforma_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Mouvements_rapportTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_rapportTableAdapter.Fill(Me.DataSet_Eddition.Mouvements_rapport, pmov, Demmarage_Form.ex)
        Me.sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)
        Me.Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, pmov)
        Dim Paramst As ReportParameter
        Dim p1el As Decimal
        p1el = 0
        ' Current is the first row the totals fill returned for pmov.
        p1el = Me.Mouvement_toatl_busBindingSource.Current("net_vente")
        Paramst = New ReportParameter
        Paramst.Name = "p1"
        Paramst.Values.Add(chiffre_Lettre(p1el))
        Me.ReportViewer1.LocalReport.SetParameters(Paramst)
        Me.ReportViewer1.ZoomPercent = 100
        ReportViewer1.RefreshReport()
    End Sub
End Class
