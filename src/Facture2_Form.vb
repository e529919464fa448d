Imports Microsoft.Reporting.WinForms
Public Class Facture2_Form

    ''' <summary>
    ''' Movement number that every movement-based fill in Load filters on, so it must be set before
    ''' the form loads; the default -1 stays in effect otherwise.
    ''' </summary>
    Public pmov As Integer = -1 ' pour le numero du mouvement 
    ''' <summary>
    ''' Text sent unchanged to the report as parameter p2.
    ''' </summary>
    Public par2 As String = "" ' pour la designation 

    Private Sub Facture2_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each adapter gets the shared connection before its Fill, so all queries run on that one
        ' connection.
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

        Dim n As New Decimal(0)
        ' Reads net_vente from the binding source's current row, the first row of the totals
        ' filled for pmov.
        n = Mouvement_toatl_busBindingSource.Current("net_vente")
        Dim rp As New ReportParameter
        rp.Name = "p1"
        ' The net amount goes through its string form to a Double for chiffre_Lettre, whose result
        ' becomes parameter p1.
        rp.Values.Add(chiffre_Lettre(CDbl(n.ToString)))

        Dim rp1 As New ReportParameter
        rp1.Name = "p2"
        rp1.Values.Add(par2.ToString)


        ' Both parameters are set before RefreshReport so the rendered report uses them.
        ReportViewer1.LocalReport.SetParameters(rp)
        ReportViewer1.LocalReport.SetParameters(rp1)
        ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
