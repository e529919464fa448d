' Loads the company table and the invoice list over the shared connection from Demmarage_Form,
' keeps only invoices dated within the sales invoice form's date range, then shows the report at
' full zoom.
Imports Microsoft.Reporting.WinForms
Public Class Imprimer_liste_facture_Form

    Private Sub Imprimer_liste_facture_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.sociteTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)
        Me.liste_FCTableAdapter.Connection = Demmarage_Form.con
        Me.liste_FCTableAdapter.Fill(Me.Autres_DataSet.liste_FC)
        ' Both date bounds are inclusive and come from the text of d1 and d2, compared as quoted
        ' values.
        Me.liste_FCBindingSource.Filter = "date_bon >='" + Facture_de_Vente_Form.d1.Text.ToString() + "'And date_bon <= '" + Facture_de_Vente_Form.d2.Text.ToString() + "'"
        Me.ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
