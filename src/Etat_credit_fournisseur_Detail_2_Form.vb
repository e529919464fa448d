''' <summary>
''' Shows a report of detail rows for the record in pfour_idf over a date range. On load, every
''' table adapter gets the shared connection from Demmarage_Form, the socite table is filled once,
''' and the period is preset before the report refresh runs without a click. Each refresh fills four
''' tables from pfour_idf and the dates, then passes the period and an opening balance to the report
''' as p1 to p3.
''' </summary>
Public Class Etat_credit_fournisseur_Detail_2_Form

    ''' <summary>
    ''' Every fill reads this, including the one run from Load, so it must be set before the form
    ''' loads to fill the first report for that record.
    ''' </summary>
    Public pfour_idf As Integer = -1
    Private Sub Etat_credit_fournisseur_Detail_2_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Etat_credit_four_detailTableAdapter.Connection = Demmarage_Form.con
        credit_four_avant_dateTableAdapter.Connection = Demmarage_Form.con
        Total_remise_fournisseurTableAdapter.Connection = Demmarage_Form.con

        sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)

        Etat_des_dettesTableAdapter.Connection = Demmarage_Form.con

        ' Builds a first-of-January start from ex; for example, ex = 24 gives "01-01-2024".
        d1.Text = "01-01-20" & Demmarage_Form.ex.ToString
        d2.Text = Date.Today
        Button1_Click(sender, e)
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Or evaluates both checks, and either bad date stops before any fill.
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        Dim dat0 As Date = d1.Text
        Dim dat1 As Date = d2.Text

        Me.Etat_credit_four_detailTableAdapter.Fill(Me.Autres_DataSet.Etat_credit_four_detail, pfour_idf, dat0, dat1)
        Me.credit_four_avant_dateTableAdapter.Fill(Me.DataSet_Eddition.credit_four_avant_date, dat0, pfour_idf)
        Me.Total_remise_fournisseurTableAdapter.Fill(Me.Autres_DataSet.Total_remise_fournisseur, dat0, dat1, Demmarage_Form.ex, pfour_idf)
        Me.Etat_des_dettesTableAdapter.Fill(Me.Tresorerie_DataSet.Etat_des_dettes, pfour_idf)

        ' Uses solde_init from the current row, or 0 when the table is empty.
        Dim s0 As Decimal = If(credit_four_avant_dateBindingSource.Count = 0, 0, CType(credit_four_avant_dateBindingSource.Current("solde_init"), Decimal))

        Dim param1 As New Microsoft.Reporting.WinForms.ReportParameter()
        param1.Name = "p1"
        ' CType formats the date as a string in the current culture.
        param1.Values.Add(CType(dat0, String))

        Dim param2 As New Microsoft.Reporting.WinForms.ReportParameter()
        param2.Name = "p2"
        param2.Values.Add(CType(dat1, String))

        Dim param3 As New Microsoft.Reporting.WinForms.ReportParameter()
        param3.Name = "p3"
        param3.Values.Add(FormatNumber(s0, 2))

        Me.ReportViewer1.LocalReport.SetParameters(param1)
        Me.ReportViewer1.LocalReport.SetParameters(param2)
        Me.ReportViewer1.LocalReport.SetParameters(param3)

        Me.ReportViewer1.ZoomPercent = 100
        ' Runs after all three parameters are set, so the report renders with the new values.
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
