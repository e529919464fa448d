' On load, fills movement totals, report rows and company data over Demmarage_Form's shared
' connection, then renders the report with p1 set to the net purchase amount in words.
Imports Microsoft.Reporting.WinForms
Public Class Bon_reception_Form
    ''' <summary>
    ''' Read by Load, so callers must set it before the form is shown.
    ''' </summary>
    Public pmov As Integer = -1
    Private Sub Bon_reception_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, pmov)
        Mouvements_rapportTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_rapportTableAdapter.Fill(Me.DataSet_Eddition.Mouvements_rapport, pmov, Demmarage_Form.ex)
        sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)
        ' Takes net_achat from the binding source's current row after the fill.
        Dim montant As Decimal = Mouvement_toatl_busBindingSource.Current("net_achat")
        Dim param As ReportParameter = New ReportParameter()
        param.Name = "p1"
        param.Values.Add(chiffre_Lettre(montant.ToString))
        Me.ReportViewer1.LocalReport.SetParameters(param)
        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
