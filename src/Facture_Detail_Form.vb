''' <summary>
''' Fills the report's datasets through table adapters that all share Demmarage_Form.con, filtering
''' the movement queries by pmov and Demmarage_Form.ex. It then reads net_vente from the filled
''' total, converts it with chiffre_Lettre, and passes the resulting text to the report as parameter
''' "p1". pmov must be set before the form loads.
''' </summary>
Public Class Facture_Detail_Form
    ''' <summary>
    ''' Load reads this key once, so changes after loading have no effect; if left unset, the
    ''' queries filter on -1.
    ''' </summary>
    Public pmov As Integer = -1
    Private Sub Facture_Detail_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.EntrepriseTableAdapter.Connection = Demmarage_Form.con
        Me.EntrepriseTableAdapter.Fill(Me.Renvora2017DataSet.Entreprise)
        Me.PreferencesTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)
        Me.Mouvements_rapportTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_rapportTableAdapter.Fill(Me.DataSet_Eddition.Mouvements_rapport, pmov, Demmarage_Form.ex)
        Me.sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)
        Me.Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, pmov)
        Me.tva_maxTableAdapter.Connection = Demmarage_Form.con
        Me.tva_maxTableAdapter.Fill(Me.DataSet_Eddition.tva_max, Demmarage_Form.ex, pmov)
        Me.tva_minTableAdapter.Connection = Demmarage_Form.con
        Me.tva_minTableAdapter.Fill(Me.DataSet_Eddition.tva_min, Demmarage_Form.ex, pmov)
        Dim p1 As Decimal = 0

        ' Current is the binding source's current row, taken from the Mouvement_toatl_bus rows
        ' filled above for pmov.
        p1 = CType(Me.Mouvement_toatl_busBindingSource.Current("net_vente"), Decimal)

        Dim param1 As New Microsoft.Reporting.WinForms.ReportParameter()
        param1.Name = "p1"
        ' The report receives the text that chiffre_Lettre returns for the amount, not the number
        ' itself.
        param1.Values.Add(chiffre_Lettre(CDbl(p1.ToString())))
        ' Setting the parameter before RefreshReport makes the render use it.
        Me.ReportViewer1.LocalReport.SetParameters(param1)
        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
