Imports Microsoft.Reporting.WinForms

Public Class Etat_credit_client_2_Form
    ''' <summary>
    ''' Client id passed as the filter to all three Fill calls; it stays -1 unless something sets it
    ''' before the form loads.
    ''' </summary>
    Public pclient As Integer = -1
    Private Sub Etat_credit_client_2_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' All four adapters share Demmarage_Form.con, and they are wired before any Fill runs.
        Etat_credit_clientTableAdapter.Connection = Demmarage_Form.con
        Etat_des_creancesTableAdapter.Connection = Demmarage_Form.con
        credit_client_avant_dateTableAdapter.Connection = Demmarage_Form.con
        sociteTableAdapter.Connection = Demmarage_Form.con

        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)
        ' The default start date is built as text, e.g. an ex of "24" gives "01-01-2024".
        d1.Text = "01-01-20" & Demmarage_Form.ex
        d2.Text = Date.Today.ToString

        ' Load runs the OK handler so the report appears with the default dates without a click.
        Button1_Click(sender, e)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Both date boxes are checked before any data is fetched, so an invalid date leaves the
        ' report unchanged.
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        Dim date1 As Date = d1.Text
        Dim date2 As Date = d2.Text


        ' This fill must come before the count and Current checks below, which read its binding
        ' source.
        Me.credit_client_avant_dateTableAdapter.Fill(Me.DataSet_Eddition.credit_client_avant_date, date1, pclient)
        Me.Etat_des_creancesTableAdapter.Fill(Me.Tresorerie_DataSet.Etat_des_creances, pclient)

        Me.Etat_credit_clientTableAdapter.Fill(Me.DataSet_Eddition.Etat_credit_client, pclient, date1, date2)


        Dim PAvantDate As Decimal = 0
        ' No row before the start date means the carried-in balance is zero.
        If credit_client_avant_dateBindingSource.Count = 0 Then
            PAvantDate = 0
        Else
            ' Only solde_init from the binding source's current row is used as the opening
            ' balance.
            PAvantDate = credit_client_avant_dateBindingSource.Current("solde_init")
        End If

        Dim p1 As New ReportParameter
        p1.Name = "p1"
        p1.Values.Add(date1)

        Dim p2 As New ReportParameter
        p2.Name = "p2"
        p2.Values.Add(date2)

        Dim p3 As New ReportParameter
        p3.Name = "p3"
        ' Sent as text rounded to two decimals, e.g. 1234.567 gives "1,234.57" under en-US.
        p3.Values.Add(FormatNumber(PAvantDate, 2))

        ' All three parameters must be set before RefreshReport renders with the newly filled
        ' tables.
        ReportViewer1.LocalReport.SetParameters(p1)
        ReportViewer1.LocalReport.SetParameters(p2)
        ReportViewer1.LocalReport.SetParameters(p3)

        ReportViewer1.ZoomPercent = 100
        ReportViewer1.RefreshReport()
    End Sub
End Class
