' Builds the customer payment report from Liste_Reglements_Clients_Form's dates, mode and search
' text. On load it fills Liste_reglements_client over Demmarage_Form.con for that date range,
' filters the rows by idf_mp and a contains-match on nom_client, then sets the report parameters
' p1 and p2 to the two dates and renders it.
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Public Class reglmt_client_Form
    Dim code As String = ""
    Private Sub reglmt_client_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Liste_reglements_clientTableAdapter.Connection = Demmarage_Form.con
        Dim d1, d2 As Date
        d1 = Liste_Reglements_Clients_Form.d1.Text
        d2 = Liste_Reglements_Clients_Form.d2.Text
        code = Liste_Reglements_Clients_Form.ModeComboBox.SelectedValue
        Me.Liste_reglements_clientTableAdapter.Fill(Me.Tresorerie_DataSet.Liste_reglements_client, d1, d2)
        Dim p1 As New ReportParameter
        Dim p2 As New ReportParameter

        ' SelectedIndex -1 means no mode is chosen, so only the name search, if any, applies.
        If (Liste_Reglements_Clients_Form.ModeComboBox.SelectedIndex <> -1) Then
            If Liste_Reglements_Clients_Form.RechTextBox.Text <> "" Then
                Dim r As String
                r = EchapperLike(Liste_Reglements_Clients_Form.RechTextBox.Text).Replace("'", "''")
                r = "%" & r & "%"
                Liste_reglements_clientBindingSource.Filter = "idf_mp ='" & code & "' AND nom_client like'" & r & "'"
            Else
                Liste_reglements_clientBindingSource.Filter = "idf_mp ='" & code & "'"
            End If
        Else
            If Liste_Reglements_Clients_Form.RechTextBox.Text <> "" Then
                Dim r As String
                r = EchapperLike(Liste_Reglements_Clients_Form.RechTextBox.Text).Replace("'", "''")
                r = "%" & r & "%"
                Liste_reglements_clientBindingSource.Filter = "nom_client like'" & r & "'"
            Else
                ' With neither a mode nor search text, every row in the date range is shown.
                Liste_reglements_clientBindingSource.RemoveFilter()
            End If
        End If
        p1.Name = "p1"
        p1.Values.Add(d1)
        p2.Name = "p2"
        p2.Values.Add(d2)
        ' The report must declare parameters named p1 and p2, or SetParameters throws.
        Me.ReportViewer1.LocalReport.SetParameters(p1)
        Me.ReportViewer1.LocalReport.SetParameters(p2)
        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
