''' <summary>
''' Shows a purchase report for one supplier over a date range. On load, every table adapter shares
''' the connection held by Demmarage_Form, and the company and supplier tables are filled. Each
''' button click fills the purchase and supplier-discount tables for the selected supplier and
''' period, then refreshes the report viewer.
''' </summary>
Public Class Etat_Achats_Fournisseur_Form
    Private Sub Etat_Achats_Fournisseur_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Total_remise_fournisseurTableAdapter.Connection = Demmarage_Form.con
        Etat_des_AchatsTableAdapter.Connection = Demmarage_Form.con
        EntrepriseTableAdapter.Connection = Demmarage_Form.con
        EntrepriseTableAdapter.Fill(Me.Renvora2017DataSet.Entreprise)
        FournisseurTableAdapter.Connection = Demmarage_Form.con
        FournisseurTableAdapter.Fill(Me.Renvora2017DataSet.fournisseur)
        ' Once the suppliers are loaded, the first one is chosen.
        ComboBox1.SelectedIndex = FournisseurBindingSource.Position

        ' The start date is built as text, so if Demmarage_Form.ex were "24" the field would read
        ' "01-01-2024".
        d1.Text = "01-01-20" & Demmarage_Form.ex
        d2.Text = Date.Today

    End Sub
 
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' If either date box does not parse as a date, nothing is filled.
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        Dim f As Integer = ComboBox1.SelectedValue
        Etat_des_AchatsTableAdapter.Fill(Autres_DataSet.Etat_des_Achats, CDate(d1.Text), CDate(d2.Text), f)
        ' Unlike the purchase query, the discount total also takes Demmarage_Form.ex as a filter.
        Total_remise_fournisseurTableAdapter.Fill(Autres_DataSet.Total_remise_fournisseur, CDate(d1.Text), CDate(d2.Text), Demmarage_Form.ex, f)

        ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
