' Shows a report of supplier payments for the date range chosen on
' liste_reglements_fournisseur_Form. On load it reads that form's dates, mode and search text,
' fills the dataset over Demmarage_Form.con, narrows the rows with a BindingSource filter and
' passes both dates to the report as p1 and p2.
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Public Class Reglmt_Four_Form
    ''' <summary>
    ''' Holds the combo box's SelectedValue, which goes into the filter only when an item is
    ''' selected.
    ''' </summary>
    Dim code As String = ""
    Private Sub Reglmt_Four_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        liste_reglements_FournisseurTableAdapter.Connection = Demmarage_Form.con
        Dim d1, d2 As Date
        d1 = liste_reglements_fournisseur_Form.d1.Text
        d2 = liste_reglements_fournisseur_Form.d2.Text
        code = liste_reglements_fournisseur_Form.ModeComboBox.SelectedValue
        ' Fill runs first, so the filter below only narrows rows already limited to d1 through d2.
        Me.liste_reglements_FournisseurTableAdapter.Fill(Me.Tresorerie_DataSet.liste_reglements_Fournisseur, d1, d2)
        Dim p1 As New ReportParameter
        Dim p2 As New ReportParameter


        If (liste_reglements_fournisseur_Form.ModeComboBox.SelectedIndex <> -1) Then
            If liste_reglements_fournisseur_Form.RechTextBox.Text <> "" Then
                Dim r As String
                ' Quotes are doubled after EchapperLike so a name like O'Neil becomes O''Neil and
                ' stays inside the filter literal, and the % signs match the text anywhere in
                ' nom_four.
                r = EchapperLike(liste_reglements_fournisseur_Form.RechTextBox.Text).Replace("'", "''")
                r = "%" & r & "%"
                liste_reglements_FournisseurBindingSource.Filter = "idf_mp ='" & code & "' AND nom_four like '" & r & "'"
            Else
                liste_reglements_FournisseurBindingSource.Filter = "idf_mp ='" & code & "'"
            End If
        Else
            If liste_reglements_fournisseur_Form.RechTextBox.Text <> "" Then
                Dim r As String
                r = EchapperLike(liste_reglements_fournisseur_Form.RechTextBox.Text).Replace("'", "''")
                r = "%" & r & "%"
                liste_reglements_FournisseurBindingSource.Filter = " nom_four like '" & r & "'"
            Else
                liste_reglements_FournisseurBindingSource.RemoveFilter()
            End If
        End If
        p1.Name = "p1"
        p1.Values.Add(d1)
        p2.Name = "p2"
        p2.Values.Add(d2)
        Me.ReportViewer1.LocalReport.SetParameters(p1)
        Me.ReportViewer1.LocalReport.SetParameters(p2)
        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
