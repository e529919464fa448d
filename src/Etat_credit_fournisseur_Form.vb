' Displays a supplier credit statement for a chosen period. Loading binds three table adapters to
' the shared connection from Demmarage_Form, fills company data, presets the period, then runs the
' refresh handler. The refresh fills the period movements and the balance before the start date,
' then hands both dates and that balance to the report.
Imports Microsoft.Reporting.WinForms
Public Class Etat_credit_fournisseur_Form
    ''' <summary>
    ''' Stays -1 unless set before loading; both fills use it as their supplier filter.
    ''' </summary>
    Public pfour_idf As Integer = -1
    Private Sub Etat_credit_fournisseur_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Eat_credit_fourTableAdapter.Connection = Demmarage_Form.con
        Me.credit_four_avant_dateTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Connection = Demmarage_Form.con
        sociteTableAdapter.Fill(DataSet_Eddition.socite)
        ' With Demmarage_Form.ex of 24 this gives "01-01-2024".
        d1.Text = "01-01-20" & Demmarage_Form.ex.ToString
        d2.Text = Date.Today
        ' Calling the handler directly renders the report on opening.
        Button1_Click(sender, e)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim d11, d22 As Date
        ' The text converts using the current culture; an incomplete or invalid date stops the refresh here.
        If Not Date.TryParse(d1.Text, d11) OrElse Not Date.TryParse(d2.Text, d22) Then
            MsgBox("Veuillez saisir la période (Du / Au) !")
            Return
        End If

        Eat_credit_fourTableAdapter.Fill(DataSet_Eddition.Eat_credit_four, d11, d22, pfour_idf)
        credit_four_avant_dateTableAdapter.Fill(DataSet_Eddition.credit_four_avant_date, d11, pfour_idf)

        Dim sdba As Decimal
        ' With no row before the start date, the opening balance is zero.
        sdba = If(credit_four_avant_dateBindingSource.Count = 0, 0D, credit_four_avant_dateBindingSource.Current("solde_init"))

        Dim param1 As New ReportParameter
        param1.Name = "p1"
        param1.Values.Add(d11)
        Dim param2 As New ReportParameter
        param2.Name = "p2"
        param2.Values.Add(d22)
        Dim param3 As New ReportParameter
        param3.Name = "p3"
        ' Passed as text, so 1234.5 becomes a two-decimal string in the current culture's number
        ' format.
        param3.Values.Add(FormatNumber(sdba, 2))

        ReportViewer1.LocalReport.SetParameters(param1)
        ReportViewer1.LocalReport.SetParameters(param2)
        ReportViewer1.LocalReport.SetParameters(param3)
        ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
