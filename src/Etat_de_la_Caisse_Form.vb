''' <summary>
''' Shows a cash-position report for one account over a date range. On load it points five table
''' adapters at a shared connection and fills them using the dates typed on the daily cash form and
''' compte_id. It then computes an opening and a closing balance and passes both, with the dates, to
''' the report as parameters. compte_id must be set before the form loads; the -1 default is passed
''' through unchanged.
''' </summary>
Public Class Etat_de_la_Caisse_Form
    Public compte_id As Integer = -1
    Private Sub Etat_de_la_Caisse_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every adapter gets the shared connection before any Fill call below runs.
        tot_recetteTableAdapter.Connection = Demmarage_Form.con
        Solde_avant_dateTableAdapter.Connection = Demmarage_Form.con
        Solde_init_par_compteTableAdapter.Connection = Demmarage_Form.con
        Total_decaissementTableAdapter.Connection = Demmarage_Form.con
        Total_encaissementTableAdapter.Connection = Demmarage_Form.con
        Dim dt1, dt2 As Date
        ' CDate throws if either text box does not hold a parseable date.
        dt1 = CDate(Caisse_Journaliere_Form.d1.Text)
        dt2 = CDate(Caisse_Journaliere_Form.d2.Text)


        tot_recetteTableAdapter.Fill(Me.Tresorerie_DataSet.tot_recette, dt1, dt2, compte_id)
        Solde_avant_dateTableAdapter.Fill(Me.Tresorerie_DataSet.solde_avant_date, dt1, compte_id)
        Solde_init_par_compteTableAdapter.Fill(Tresorerie_DataSet.solde_init_par_compte, compte_id)
        ' This adapter takes the account id as a string, with the dates after it, unlike the
        ' others.
        Total_decaissementTableAdapter.Fill(Tresorerie_DataSet.total_decaissement, CStr(compte_id), dt1, dt2)
        Total_encaissementTableAdapter.Fill(Tresorerie_DataSet.total_encaissement, compte_id, dt1, dt2)

        Dim param_part1, p2, part2, part3 As Microsoft.Reporting.WinForms.ReportParameter
        Dim solde_avant, tot_ency, tot_decais, r1, r2, r5, r6 As Decimal

        r1 = 0
        r2 = 0
        ' An empty result set counts as zero.
        If Solde_init_par_compteBindingSource.Count = 0 Then
            r2 = 0
        Else
            r2 = Me.Tresorerie_DataSet.solde_init_par_compte(0).montant
        End If
        If Solde_avant_dateBindingSource.Count = 0 Then
            solde_avant = 0
        Else
            solde_avant = Me.Tresorerie_DataSet.solde_avant_date(0).solde
        End If

        ' Row 0 is read without a count check, so each totals query must return a row; a null
        ' total counts as zero.
        If Me.Tresorerie_DataSet.total_encaissement(0).Istot_encaissementNull Then
            tot_ency = 0
        Else
            tot_ency = Me.Tresorerie_DataSet.total_encaissement(0).tot_encaissement
        End If

        If Me.Tresorerie_DataSet.total_decaissement(0).Istot_decaissementNull Then
            tot_decais = 0
        Else
            tot_decais = Me.Tresorerie_DataSet.total_decaissement(0).tot_decaissement
        End If
        ' Example: prior balance 500, initial 1000, receipts 300, payments 200 gives r5 = 1500, r6
        ' = 1800, r1 = 1600.
        r5 = solde_avant + r2
        r6 = r5 + tot_ency
        r1 = r6 - tot_decais

        ' Report parameters p1 to p4 carry the start date, end date, opening balance r5 and
        ' closing balance r1, with the balances as text to two decimals.
        param_part1 = New Microsoft.Reporting.WinForms.ReportParameter()
        param_part1.Name = "p1"
        param_part1.Values.Add(CStr(dt1))

        p2 = New Microsoft.Reporting.WinForms.ReportParameter()
        p2.Name = "p2"
        p2.Values.Add(CStr(dt2))

        part2 = New Microsoft.Reporting.WinForms.ReportParameter()
        part2.Name = "p3"
        part2.Values.Add(FormatNumber(r5, 2))

        part3 = New Microsoft.Reporting.WinForms.ReportParameter()
        part3.Name = "p4"
        part3.Values.Add(FormatNumber(r1, 2))

        Me.ReportViewer1.LocalReport.SetParameters(param_part1)
        Me.ReportViewer1.LocalReport.SetParameters(p2)
        Me.ReportViewer1.LocalReport.SetParameters(part2)
        Me.ReportViewer1.LocalReport.SetParameters(part3)
        Me.ReportViewer1.ZoomPercent = 100

        ' Parameters are set before RefreshReport so the rendered report uses them.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
