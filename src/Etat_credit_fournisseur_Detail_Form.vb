''' <summary>
''' Shows a supplier's credit detail report for a date range. On load it gives four table adapters
''' the shared connection from Demmarage_Form and presets the range. It then runs the button
''' handler, which fills the detail, prior-balance and discount tables. Last, it passes the dates
''' and the opening balance to the report viewer as parameters.
''' </summary>
Public Class Etat_credit_fournisseur_Detail_Form
    ''' <summary>
    ''' Supplier key used by all three report queries; it stays -1 unless set before the form loads.
    ''' </summary>
    Public pfour_idf As Integer = -1

    Private Sub Etat_credit_fournisseur_Detail_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Etat_credit_four_detailTableAdapter.Connection = Demmarage_Form.con
        credit_four_avant_dateTableAdapter.Connection = Demmarage_Form.con
        Total_remise_fournisseurTableAdapter.Connection = Demmarage_Form.con
        sociteTableAdapter.Connection = Demmarage_Form.con
        sociteTableAdapter.Fill(DataSet_Eddition.socite)

        ' For example, if ex is 24, the start field reads "01-01-2024".
        d1.Text = "01-01-20" + Demmarage_Form.ex.ToString
        d2.Text = Date.Today

        ' Reuses the button handler so the report appears as soon as the form opens.
        Button1_Click(sender, e)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Both conversions use the current culture; an incomplete date is reported and the
        ' statement is not run.
        Dim t2 As Date
        Dim t3 As Date
        If Not Date.TryParse(d1.Text, t2) OrElse Not Date.TryParse(d2.Text, t3) Then
            MsgBox("Veuillez saisir la période (Du / Au) !")
            Exit Sub
        End If


        Etat_credit_four_detailTableAdapter.Fill(Autres_DataSet.Etat_credit_four_detail, pfour_idf, t2, t3)
        credit_four_avant_dateTableAdapter.Fill(DataSet_Eddition.credit_four_avant_date, t2, pfour_idf)
        Total_remise_fournisseurTableAdapter.Fill(Autres_DataSet.Total_remise_fournisseur, t2, t3, Demmarage_Form.ex, pfour_idf)


        ' Opening balance comes from the current prior-balance row, or 0 when the query returns no
        ' rows.
        Dim solde_init As Decimal = If(credit_four_avant_dateBindingSource.Count = 0, 0D, CDec(credit_four_avant_dateBindingSource.Current("solde_init")))

        Dim prm_1 As New Microsoft.Reporting.WinForms.ReportParameter()
        prm_1.Name = "p1"
        prm_1.Values.Add(t2)
        Dim prm_2 As New Microsoft.Reporting.WinForms.ReportParameter()
        prm_2.Name = "p2"
        prm_2.Values.Add(t3)
        Dim prm_3 As New Microsoft.Reporting.WinForms.ReportParameter()
        prm_3.Name = "p3"
        ' Sent as text with two decimals, e.g. 1234.5 becomes 1234.50 with the culture's
        ' separators.
        prm_3.Values.Add(FormatNumber(solde_init, 2))

        Me.ReportViewer1.LocalReport.SetParameters(prm_1)
        Me.ReportViewer1.LocalReport.SetParameters(prm_2)
        Me.ReportViewer1.LocalReport.SetParameters(prm_3)
        Me.ReportViewer1.ZoomPercent = 100
        ' Parameters are set before this call so that this render uses them.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
