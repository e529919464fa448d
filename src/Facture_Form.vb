''' <summary>
''' Loads everything the invoice report needs and shows it in the report viewer. Each table adapter
''' is first given the shared connection from Demmarage_Form, then fills its table. Most fills are
''' filtered by the movement number pmov, and some also by Demmarage_Form.ex. The net sales total is
''' turned into words as report parameter p1, and par2 is passed as p2. pmov and par2 are read only
''' during Load, so callers must set them before showing the form.
''' </summary>
Public Class Facture_Form
    Public pmov As Integer = -1
    Public par2 As String = ""
    Private Sub Facture_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        EntrepriseTableAdapter.Connection = Demmarage_Form.con
        Me.EntrepriseTableAdapter.Fill(Me.Renvora2017DataSet.Entreprise)
        PreferencesTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)
        Mouvements_rapportTableAdapter.Connection = Demmarage_Form.con
        ' The movement lines take (pmov, ex), while the VAT tables below take the same two values
        ' in the order (ex, pmov).
        Me.Mouvements_rapportTableAdapter.Fill(Me.DataSet_Eddition.Mouvements_rapport, pmov, Demmarage_Form.ex)
        sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)
        Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, pmov)
        tva_maxTableAdapter.Connection = Demmarage_Form.con
        Me.tva_maxTableAdapter.Fill(Me.DataSet_Eddition.tva_max, Demmarage_Form.ex, pmov)
        tva_minTableAdapter.Connection = Demmarage_Form.con
        Me.tva_minTableAdapter.Fill(Me.DataSet_Eddition.tva_min, Demmarage_Form.ex, pmov)


        Dim pp2 As Microsoft.Reporting.WinForms.ReportParameter
        Dim pp3 As Microsoft.Reporting.WinForms.ReportParameter

        Dim mnt_ht As Decimal = 0
        ' Current is the first totals row. With no row for pmov it is Nothing, and net_vente
        ' may be null; in both cases mnt_ht stays 0.
        If Mouvement_toatl_busBindingSource.Current IsNot Nothing AndAlso Not IsDBNull(Mouvement_toatl_busBindingSource.Current("net_vente")) Then mnt_ht = Mouvement_toatl_busBindingSource.Current("net_vente")
        pp2 = New Microsoft.Reporting.WinForms.ReportParameter

        pp2.Name = "p1"
        ' The amount reaches chiffre_Lettre as text in the current culture's decimal format. When
        ' there is no total, the text is "0".
        pp2.Values.Add(chiffre_Lettre(mnt_ht.ToString))

        pp3 = New Microsoft.Reporting.WinForms.ReportParameter
        pp3.Name = "p2"
        pp3.Values.Add(par2.ToString)

        ' Both parameters must be set before RefreshReport renders the report.
        ReportViewer1.LocalReport.SetParameters(pp2)
        ReportViewer1.LocalReport.SetParameters(pp3)

        ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
