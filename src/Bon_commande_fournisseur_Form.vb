' Shows a report for the movement chosen by pmov, with its net_achat total passed through
' chiffre_Lettre as report parameter p1. Each adapter takes Demmarage_Form's shared connection
' before its Fill, and the report is refreshed only after p1 is set.
Imports Microsoft.Reporting.WinForms

Public Class Bon_commande_fournisseur_Form

    ''' <summary>
    ''' The caller must set this before the form loads; otherwise both movement Fills receive -1.
    ''' </summary>
    Public pmov As Integer = -1
    Private Sub Bon_commande_fournisseur_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con

        Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, pmov)


        Me.Mouvements_rapportTableAdapter.Connection = Demmarage_Form.con
        'cette ligne pour remplir le mouvement avec les donnés.
        Me.Mouvements_rapportTableAdapter.Fill(Me.DataSet_Eddition.Mouvements_rapport, pmov, Demmarage_Form.ex)


        Me.sociteTableAdapter.Connection = Demmarage_Form.con
        ' cette ligne pour remplir la societe avec les donnés.
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)

        ' Reads from the current row of the totals binding source, so the totals Fill above has to
        ' run first.
        Dim net As Decimal = Mouvement_toatl_busBindingSource.Current("net_achat")

        Dim monparam As ReportParameter = New ReportParameter()
        monparam.Name = "p1"
        monparam.Values.Add(chiffre_Lettre(net.ToString))
        Me.ReportViewer1.LocalReport.SetParameters(monparam)

        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()
    End Sub



End Class
