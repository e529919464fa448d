''' <summary>
''' Shows a client's detailed credit report for a date period in a ReportViewer. On load, all five
''' table adapters get the connection from Demmarage_Form.con, the period defaults to 1 January of
''' the working year through today, and the report is built at once. Button1 checks the two dates
''' and fills four tables for pclient. It then reads the opening balance and passes p1, p2 and p3 to
''' the report before refreshing it.
''' </summary>
Public Class Etat_credit_client_Detail_2_Form

    Private Sub Etat_credit_client_Detail_2_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Etat_credit_client_detailTableAdapter.Connection = Demmarage_Form.con
        credit_client_avant_dateTableAdapter.Connection = Demmarage_Form.con
        Total_remise_clientTableAdapter.Connection = Demmarage_Form.con
        Etat_des_creancesTableAdapter.Connection = Demmarage_Form.con
        sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)

        ' If Demmarage_Form.ex is "24", the start date becomes "01-01-2024".
        d1.Text = "01-01-20" + Demmarage_Form.ex
        d2.Text = Date.Today.ToString

        Button1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The client key given to every Fill call. It starts at -1.
    ''' </summary>
    Public pclient As Integer = -1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Not IsDate(Me.d1.Text) Or Not IsDate(Me.d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        Dim d1 As Date = Me.d1.Text
        Dim d2 As Date = Me.d2.Text

        credit_client_avant_dateTableAdapter.Fill(Me.DataSet_Eddition.credit_client_avant_date, d1, pclient)
        Etat_credit_client_detailTableAdapter.Fill(Me.Autres_DataSet.Etat_credit_client_detail, pclient, d1, d2)
        Total_remise_clientTableAdapter.Fill(Me.Autres_DataSet.Total_remise_client, d1, d2, Demmarage_Form.ex, pclient)
        Etat_des_creancesTableAdapter.Fill(Me.Tresorerie_DataSet.Etat_des_creances, pclient)
        '' Reporting 
        Dim r1 As New Microsoft.Reporting.WinForms.ReportParameter()
        Dim r2 As New Microsoft.Reporting.WinForms.ReportParameter()
        Dim r3 As New Microsoft.Reporting.WinForms.ReportParameter()


        Dim ssolde_init As Decimal = 0
        ' With no rows before d1, the opening balance is 0. Otherwise it is solde_init of the
        ' current row, which is the first row after Fill.
        If credit_client_avant_dateBindingSource.Count = 0 Then
            ssolde_init = 0
        Else
            ssolde_init = credit_client_avant_dateBindingSource.Current("solde_init")

        End If

        r1.Name = "p1"
        r1.Values.Add(d1)

        r2.Name = "p2"
        r2.Values.Add(d2)

        r3.Name = "p3"
        ' Sent as text with two decimals, so 1234.5 becomes "1,234.50" under US regional settings.
        r3.Values.Add(FormatNumber(ssolde_init, 2))

        ' The parameters must be set before RefreshReport so that the render uses them.
        Me.ReportViewer1.LocalReport.SetParameters(r1)
        Me.ReportViewer1.LocalReport.SetParameters(r2)
        Me.ReportViewer1.LocalReport.SetParameters(r3)

        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
