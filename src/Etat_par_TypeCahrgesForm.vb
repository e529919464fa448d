''' <summary>
''' Shows a charges report filtered by one nature and a date period. Load gives the adapters the
''' shared connection from Demmarage_Form, fills the company and nature lists and sets both dates to
''' today. It then runs Button1_Click, which refills the report data and passes the dates as p1 and
''' p2.
''' </summary>
Public Class Etat_par_TypeCahrgesForm

    Private Sub Etat_par_TypeCahrgesForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Me.sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)
        Me.etat_des_chargesParNatureTableAdapter.Connection = Demmarage_Form.con
        Me.Nature_chargesTableAdapter.Connection = Demmarage_Form.con
        Me.Nature_chargesTableAdapter.Fill(Me.Renvora2017DataSet.nature_charges)


        d1.Text = Date.Today
        d2.Text = Date.Today
        ' Under Mono the list box has no selection yet during Load: the first nature is chosen.
        If ComboBox1.SelectedIndex = -1 And ComboBox1.Items.Count > 0 Then ComboBox1.SelectedIndex = 0
        ' Calling the click handler shows a report for today without any user action.
        Button1_Click(sender, e)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        Dim date1 As Date
        Dim date2 As Date
        Dim Paramiter1 As Microsoft.Reporting.WinForms.ReportParameter
        Dim Paramiter2 As Microsoft.Reporting.WinForms.ReportParameter

        ' Either unreadable date shows the message and leaves the current report as it was.
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        date1 = d1.Text
        date2 = d2.Text
        Dim nature As String

        nature = ComboBox1.SelectedValue
        ' With no nature selected, the query gets an empty string rather than Nothing.
        If nature Is Nothing Then nature = ""


        Me.etat_des_chargesParNatureTableAdapter.Fill(DataSet_tiers.etat_des_chargesParNature, nature, date1, date2)


        Paramiter1 = New Microsoft.Reporting.WinForms.ReportParameter
        Paramiter1.Name = "p1"
        Paramiter1.Values.Add(date1)

        Paramiter2 = New Microsoft.Reporting.WinForms.ReportParameter
        Paramiter2.Name = "p2"
        Paramiter2.Values.Add(date2)


        ReportViewer1.LocalReport.SetParameters(Paramiter1)
        ReportViewer1.LocalReport.SetParameters(Paramiter2)


        'report Viewer1 props:-
        ReportViewer1.ZoomPercent = 100

        ReportViewer1.RefreshReport()
    End Sub


End Class
