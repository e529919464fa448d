Imports Microsoft.Reporting.WinForms


Public Class Etat_Charges_JournalierForm

    ''' <summary>
    ''' Calls Button1_Click after setup so the form opens with a report already shown; the charges
    ''' adapter's connection must be set before that call fills it.
    ''' </summary>
    Private Sub Etat_Charges_JournalierForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)

        Me.etat_journalier_DesChargesTableAdapter.Connection = Demmarage_Form.con
        ' Both bounds default to today, so the first report covers a single day.
        d1.Text = DateTime.Today
        d2.Text = DateTime.Today
        Button1_Click(sender, e)
    End Sub


    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Dim de1, de2 As Date

        ' If either bound does not parse as a date, a message is shown and the previous report
        ' stays in place.
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        de1 = d1.Text
        de2 = d2.Text

        ' ClearBeforeFill replaces the previous range's rows, so this must run before
        ' RefreshReport.
        Me.etat_journalier_DesChargesTableAdapter.Fill(Me.DataSet_tiers.etat_journalier_DesCharges, de1, de2)


        ' Both parameters take the same dates that were passed to Fill, so they match the rows in
        ' the report.
        Dim parameter1 As New ReportParameter()
        Dim parameter2 As New ReportParameter()

        parameter1.Name = "p1"
        parameter1.Values.Add(de1)
        parameter2.Name = "p2"
        parameter2.Values.Add(de2)


        ' Names p1 and p2 must match the parameters declared in the embedded report.
        Me.ReportViewer1.LocalReport.SetParameters(parameter1)
        Me.ReportViewer1.LocalReport.SetParameters(parameter2)

        ' Resets any zoom the user changed before redrawing with the new rows and parameters.
        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
