''' <summary>
''' Shows one client's credit statement for a chosen period in a report viewer. Loading points the
''' table adapters at the shared connection, fills company data, presets the period and runs the
''' report once. The button reruns it, filling the balance before the start date and the period's
''' movements for pclient, then passing both dates and that balance as report parameters.
''' </summary>
Public Class Etat_credit_client_Form
    ''' <summary>
    ''' Stays -1 until a caller sets the client; both fills use whatever value it holds.
    ''' </summary>
    Public pclient As Integer = -1
    Private Sub Etat_credit_client_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Etat_credit_clientTableAdapter.Connection = Demmarage_Form.con
        credit_client_avant_dateTableAdapter.Connection = Demmarage_Form.con
        sociteTableAdapter.Connection = Demmarage_Form.con
        sociteTableAdapter.Fill(DataSet_Eddition.socite)
        ' Appends ex after "20", so an ex of "24" gives "01-01-2024".
        d1.Text = "01-01-20" + Demmarage_Form.ex
        d2.Text = Date.Today.ToString
        ' Builds the report at once, so the form opens already filled.
        Button1_Click(sender, e)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim p1, p2 As Date
        ' An incomplete or invalid date in the masked text stops the report from being produced.
        If Not Date.TryParse(d1.Text, p1) OrElse Not Date.TryParse(d2.Text, p2) Then
            MsgBox("Veuillez saisir la période (Du / Au) !")
            Exit Sub
        End If
        credit_client_avant_dateTableAdapter.Fill(DataSet_Eddition.credit_client_avant_date, p1, pclient)
        Etat_credit_clientTableAdapter.Fill(DataSet_Eddition.Etat_credit_client, CInt(pclient), p1, p2)
        Dim solde_init As Decimal = 0
        ' With no row before the start date, the opening balance is zero; otherwise the current
        ' row's solde_init is used.
        If credit_client_avant_dateBindingSource.Count = 0 Then
            solde_init = 0
        Else
            solde_init = CDec(credit_client_avant_dateBindingSource.Current("solde_init"))
        End If



        Dim Rpamtr1 As New Microsoft.Reporting.WinForms.ReportParameter
        Rpamtr1.Name = "p1"
        Rpamtr1.Values.Add(CStr(p1))
        Dim Rpamtr2 As New Microsoft.Reporting.WinForms.ReportParameter
        Rpamtr2.Name = "p2"
        Rpamtr2.Values.Add(CStr(p2))

        Dim Rpamtr3 As New Microsoft.Reporting.WinForms.ReportParameter
        Rpamtr3.Name = "p3"
        Rpamtr3.Values.Add(FormatNumber(solde_init, 2))

        ReportViewer1.LocalReport.SetParameters(Rpamtr1)
        ReportViewer1.LocalReport.SetParameters(Rpamtr2)
        ReportViewer1.LocalReport.SetParameters(Rpamtr3)
        ReportViewer1.ZoomPercent = 100

        ReportViewer1.RefreshReport()

    End Sub
End Class
