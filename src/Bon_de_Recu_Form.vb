''' <summary>
''' Loads company data and the receipt row for p_reg_idf over the shared connection, then passes
''' that row's amount to the report in words and as a two-decimal number.
''' </summary>
Public Class Bon_de_Recu_Form
    ''' <summary>
    ''' Has to be set before the form loads, because Load passes it to the receipt fill.
    ''' </summary>
    Public p_reg_idf As Integer = -1
    Private Sub Bon_de_Recu_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        sociteTableAdapter.Connection = Demmarage_Form.con
        sociteTableAdapter.Fill(DataSet_Eddition.socite)
        Bon_RecuTableAdapter.Connection = Demmarage_Form.con
        Bon_RecuTableAdapter.Fill(Tresorerie_DataSet.Bon_recu, p_reg_idf)

        ' Needs the fill to have returned at least one receipt row.
        Dim montant As Decimal = Bon_RecuBindingSource.Current("montant")


        Dim prm1 As New Microsoft.Reporting.WinForms.ReportParameter
        prm1.Name = "p1"
        prm1.Values.Add(chiffre_Lettre(montant.ToString))
        Dim prm2 As New Microsoft.Reporting.WinForms.ReportParameter
        prm2.Name = "p2"
        prm2.Values.Add(FormatNumber(montant.ToString, 2))

        Me.ReportViewer1.LocalReport.SetParameters(prm1)
        Me.ReportViewer1.LocalReport.SetParameters(prm2)
        Me.ReportViewer1.ZoomPercent = 100

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
