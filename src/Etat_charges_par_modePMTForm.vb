''' <summary>
''' Shows a report of charges for one payment mode over a date period. Load points every table
''' adapter at the shared connection Demmarage_Form.con, fills the company and payment-mode lists,
''' sets both dates to today and runs Button1_Click so a report appears at once. Button1_Click fills
''' the charges table for the selected mode and period, then passes the dates as report parameters
''' and refreshes the viewer.
''' </summary>
Public Class Etat_charges_par_modePMTForm

    Private Sub Etat_charges_par_modePMTForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        sociteTableAdapter.Connection = Demmarage_Form.con
        sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)
        etat_des_chargesParModePMTTableAdapter.Connection = Demmarage_Form.con
        Mode_pmtTableAdapter.Connection = Demmarage_Form.con
        Mode_pmtTableAdapter.Fill(Me.Renvora2017DataSet.mode_pmt)

        d1.Text = Date.Today
        d2.Text = Date.Today
        ' Under Mono the list box has no selection yet during Load: the first mode is chosen.
        If ComboBox1.SelectedIndex = -1 And ComboBox1.Items.Count > 0 Then ComboBox1.SelectedIndex = 0
        ' Runs only after the date boxes and list are set, so the first report covers today for
        ' the selected mode.
        Button1_Click(sender, e)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' If either box is not a date, the report is left unchanged.
        If Not IsDate(Me.d1.Text) Or Not IsDate(Me.d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        Dim d1 As Date = Me.d1.Text
        Dim d2 As Date = Me.d2.Text

        Dim id_mp As Integer = ComboBox1.SelectedValue
        Dim mp As String = ComboBox1.ValueMember
        ' The selected mode and both dates act as query parameters, and the fill must come before
        ' RefreshReport.
        etat_des_chargesParModePMTTableAdapter.Fill(Me.DataSet_tiers.etat_des_chargesParModePMT, id_mp, d1, d2)
        Dim p1, p2 As New Microsoft.Reporting.WinForms.ReportParameter()
        p1.Name = "p1"
        p1.Values.Add(d1)
        p2.Name = "p2"
        p2.Values.Add(d2)
        ReportViewer1.LocalReport.SetParameters(p1)
        ReportViewer1.LocalReport.SetParameters(p2)
        ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
