''' <summary>
''' Shows a report of one client's credit movements over a date range, with an opening balance
''' carried in from before that range. On load, the form points its four table adapters at the
''' shared connection Demmarage_Form.con, fills the company data and fills in a default period, then
''' builds the report straight away. Button1_Click rebuilds it: it loads the balance before the
''' start date, the detail and the discount totals for pclient, then passes the dates and the
''' balance to the viewer as parameters. pclient stays -1 unless a caller sets it before the form
''' loads.
''' </summary>
Public Class Etat_credit_client_Detail_Form

    Public pclient As Integer = -1


    Private Sub Etat_credit_client_Detail_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Etat_credit_client_detailTableAdapter.Connection = Demmarage_Form.con
        Me.credit_client_avant_dateTableAdapter.Connection = Demmarage_Form.con
        Me.Total_remise_clientTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Connection = Demmarage_Form.con

        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)

        ' The default start date is "01-01-20" followed by Demmarage_Form.ex, so a value of "24"
        ' gives the text "01-01-2024".
        d1.Text = "01-01-20" + Demmarage_Form.ex
        d2.Text = Date.Today.ToString

        ' The report is built at once for the default period, so the user doesn't have to press
        ' the button first.
        Call Button1_Click(sender, e)
    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim d_1, d_2 As Date

        ' If either date fails to parse, the method stops before any fill, so the report keeps its
        ' previous data.
        If Not Date.TryParse(d1.Text, d_1) OrElse Not Date.TryParse(d2.Text, d_2) Then
            MsgBox("Veuillez saisir la période (Du / Au) !")
            Exit Sub
        End If
        Me.credit_client_avant_dateTableAdapter.Fill(Me.DataSet_Eddition.credit_client_avant_date, d_1, pclient)
        Me.Etat_credit_client_detailTableAdapter.Fill(Me.Autres_DataSet.Etat_credit_client_detail, pclient, d_1, d_2)

        Me.Total_remise_clientTableAdapter.Fill(Me.Autres_DataSet.Total_remise_client, d_1, d_2, Demmarage_Form.ex, pclient)

        Dim solde_init As Decimal = 0
        Dim v1, v2, v3 As Microsoft.Reporting.WinForms.ReportParameter
        ' If no row comes back from before d_1, the opening balance is 0; otherwise it is the
        ' solde_init of the current row.
        If Me.credit_client_avant_dateBindingSource.Count = 0 Then
            solde_init = 0
        Else
            solde_init = Me.credit_client_avant_dateBindingSource.Current.item("solde_init")
        End If

        v1 = New Microsoft.Reporting.WinForms.ReportParameter
        v1.Name = "p1"
        v1.Values.Add(d_1)
        v2 = New Microsoft.Reporting.WinForms.ReportParameter
        v2.Name = "p2"
        v2.Values.Add(d_2)
        v3 = New Microsoft.Reporting.WinForms.ReportParameter
        v3.Name = "p3"
        ' p3 is passed as text rounded to two decimals, so 1234.5 becomes "1,234.50" under a
        ' culture that uses comma grouping.
        v3.Values.Add(FormatNumber(solde_init, 2))

        Me.ReportViewer1.LocalReport.SetParameters(v1)
        Me.ReportViewer1.LocalReport.SetParameters(v2)
        Me.ReportViewer1.LocalReport.SetParameters(v3)

        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()

    End Sub


End Class
