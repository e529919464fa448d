''' <summary>
''' Fills journal_des_ventes for the dates on Journal_des_ventesForm through the shared
''' Demmarage_Form.con connection. It then builds a binding-source filter from the client search
''' text, the code_doc in ComboBox and the idf_mp in modepmt_ComboBox, which narrows only the rows
''' already filled. Finally it passes both dates to the report as p1 and p2.
''' </summary>
Public Class jour_vente_Form
	Dim ch As String = ""
	Dim mp As String = ""
	Dim code As String = ""
	Private Sub jour_vente_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

		Me.journal_des_ventesTableAdapter.Connection = Demmarage_Form.con

		Dim code As String
		Dim d1 As DateTime = Journal_des_ventesForm.d1.Text
		Dim d2 As DateTime = Journal_des_ventesForm.d2.Text
		code = Journal_des_ventesForm.ComboBox.SelectedValue

		' Quotes are doubled so the search text cannot close the quoted filter literal.
		ch = EchapperLike(Journal_des_ventesForm.RechTextBox.Text)
		ch = ch.Replace("'", "''")
		mp = Journal_des_ventesForm.modepmt_ComboBox.SelectedValue()
		code = Journal_des_ventesForm.ComboBox.SelectedValue

		Me.journal_des_ventesTableAdapter.Fill(Me.DataSet_tiers.journal_des_ventes, d1, d2, Demmarage_Form.ex)

		If Journal_des_VentesForm.ComboBox.SelectedIndex <> -1 Then
			ch = "%" + ch + "%"
			' When a payment mode is chosen, the client match is always added, even for empty
			' search text, where '%%' matches any non-null client.
			If Journal_des_VentesForm.modepmt_ComboBox.SelectedIndex <> -1 Then
				Me.journal_des_ventesBindingSource.Filter = "client like'" + ch + "' AND code_doc ='" + code.ToString + "' AND idf_mp = '" + mp.ToString + "'"

			ElseIf Journal_des_ventesForm.RechTextBox.Text = "" Then
				Me.journal_des_ventesBindingSource.Filter = "code_doc ='" + code.ToString + "'"
			Else
				Me.journal_des_ventesBindingSource.Filter = "client like'" + ch + "' AND code_doc ='" + code.ToString + "'"
			End If
		Else
			ch = "%" & ch & "%"
			If Journal_des_ventesForm.modepmt_ComboBox.SelectedIndex <> -1 Then
				Me.journal_des_ventesBindingSource.Filter = "client like'" + ch + "' AND idf_mp = '" + mp.ToString + "'"
			Else

				If Journal_des_ventesForm.RechTextBox.Text <> "" Then
					Me.journal_des_ventesBindingSource.Filter = "client like'" + ch + "'"
				Else
					' With no code, no mode and no search text, every filled row is shown.
					Me.journal_des_ventesBindingSource.RemoveFilter()
				End If

			End If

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
