''' <summary>
''' Displays the report for movement pmov: on load it fills the report tables through
''' Demmarage_Form.con, turns the movement's net_vente total into text with chiffre_Lettre, and
''' passes that text to the report as parameter p1 before refreshing the viewer.
''' </summary>
Public Class Facture_arabe
    ''' <summary>
    ''' Read by both filtered Fill calls in Load, so it must be set before the form loads.
    ''' </summary>
    Public pmov As Integer = -1
    Public par2 As String = ""
    Private Sub Facture_arabe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Mouvements_rapportTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_rapportTableAdapter.Fill(Me.DataSet_Eddition.Mouvements_rapport, pmov, Demmarage_Form.ex)
        sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)
        Me.Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, pmov)

        Dim par As Microsoft.Reporting.WinForms.ReportParameter
        Dim val As Decimal = 0

        ' The totals table was just filled for pmov, so its current row supplies net_vente.
        val = Mouvement_toatl_busBindingSource.Current("net_vente")
        par = New Microsoft.Reporting.WinForms.ReportParameter
        par.Name = "p1"
        par.Values.Add(chiffre_Lettre(val.ToString))
        ReportViewer1.LocalReport.SetParameters(par)
        ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()
        Button1_Click(sender, e)
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub
End Class
