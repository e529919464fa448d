''' <summary>
''' Shows a supplier credit report in ReportViewer1 for a chosen period. Load points every table
''' adapter at the shared Demmarage_Form connection, fills company data and sets a default period.
''' It then builds the report at once. Each build fills the period's movements, the balance before
''' the start date and the debts, all filtered by pfour_idf. It then passes the two dates and the
''' opening balance as report parameters. Because Load already builds the report, pfour_idf must be
''' set before the form is shown.
''' </summary>
Public Class Etat_credit_fournisseur_2_Form
    Public pfour_idf As Integer = -1
    Private Sub Etat_credit_fournisseur_2_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Eat_credit_fourTableAdapter.Connection = Demmarage_Form.con
        credit_four_avant_dateTableAdapter.Connection = Demmarage_Form.con
        sociteTableAdapter.Connection = Demmarage_Form.con
        sociteTableAdapter.Fill(DataSet_Eddition.socite)

        Etat_des_dettesTableAdapter.Connection = Demmarage_Form.con

        ' Assumes ex holds the year's last two digits: 24 gives 01-01-2024.
        d1.Text = "01-01-20" & Demmarage_Form.ex.ToString
        d2.Text = Date.Today
        ' Shows the report at once for the default range.
        Button1_Click(sender, e)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim date_ap As Date
        Dim aux As Date
        ' If either date fails to parse, a message asks for the period and the report is not
        ' rebuilt, so the previous report stays shown.
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        ' The text converts to Date under the current culture, the same culture that wrote
        ' Date.Today into d2.
        date_ap = d1.Text
        aux = d2.Text

        Eat_credit_fourTableAdapter.Fill(DataSet_Eddition.Eat_credit_four, date_ap, aux, pfour_idf)
        ' This query takes only the start date, because it sums what came before the period.
        credit_four_avant_dateTableAdapter.Fill(DataSet_Eddition.credit_four_avant_date, date_ap, pfour_idf)
        Etat_des_dettesTableAdapter.Fill(Tresorerie_DataSet.Etat_des_dettes, pfour_idf)

        Dim solde_init As Decimal
        ' No rows before the start date means an opening balance of zero.
        If credit_four_avant_dateBindingSource.Count = 0 Then
            solde_init = 0
        Else
            ' Reads solde_init from the binding source's current row only, so any further rows are
            ' ignored.
            solde_init = credit_four_avant_dateBindingSource.Current("solde_init")
        End If

        Dim parameter0 As New Microsoft.Reporting.WinForms.ReportParameter()
        parameter0.Name = "p1"
        parameter0.Values.Add(date_ap)
        Dim parameter1 As New Microsoft.Reporting.WinForms.ReportParameter()
        parameter1.Name = "p2"
        parameter1.Values.Add(aux)
        Dim parameter2 As New Microsoft.Reporting.WinForms.ReportParameter()
        parameter2.Name = "p3"
        ' Sent as text with two decimals, e.g. 1234.5 becomes "1,234.50" in English cultures.
        parameter2.Values.Add(FormatNumber(solde_init, 2))

        ' The names p1 to p3 must match parameters declared in the local report definition.
        ReportViewer1.LocalReport.SetParameters(parameter0)
        ReportViewer1.LocalReport.SetParameters(parameter1)
        ReportViewer1.LocalReport.SetParameters(parameter2)
        ReportViewer1.ZoomPercent = 100
        ' Renders the report again with the freshly filled tables and the new parameters.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
