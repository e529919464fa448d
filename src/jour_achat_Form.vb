''' <summary>
''' Loads journal_des_achats for the two dates on Journal_des_AchatsForm through the shared
''' Demmarage_Form.con connection, optionally filters the rows by nom_four, then hands the dates to
''' the report as p1 and p2.
''' </summary>
Public Class jour_achat_Form

	Private Sub jour_achat_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		Me.journal_des_achatsTableAdapter.Connection = Demmarage_Form.con
		Dim d1 As DateTime = Journal_des_AchatsForm.d1.Text
		Dim d2 As DateTime = Journal_des_AchatsForm.d2.Text
		Me.journal_des_achatsTableAdapter.Fill(Me.DataSet_tiers.journal_des_achats, d1, d2, Demmarage_Form.ex)
		If Journal_des_AchatsForm.RechTextBox.Text <> "" Then
			Dim ch As String = EchapperLike(Journal_des_AchatsForm.RechTextBox.Text)
			' Doubling quotes keeps the text inside the filter literal, and the % signs make it a
			' contains match, so "ab" becomes '%ab%'.
			ch = ch.Replace("'", "''")
			ch = "%" & ch & "%"
			Me.journal_des_achatsBindingSource.Filter = "nom_four like'" & ch & "'"
		End If
		Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter()
		p1.Name = "p1"
		p1.Values.Add(d1)

		Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter()
		p2.Name = "p2"
		p2.Values.Add(d2)

		Me.ReportViewer1.LocalReport.SetParameters(p1)
		Me.ReportViewer1.LocalReport.SetParameters(p2)

		Me.ReportViewer1.ZoomPercent = 100
		Me.ReportViewer1.RefreshReport()
	End Sub
End Class
