''' <summary>
''' Opens a report for the manufacturing order shown in ordre_de_Fabrication_Form. It reads the
''' order id and finished product from that form, fills the report data, and passes the id as
''' parameter p1.
''' </summary>
Public Class Ordre_Fab_Form

    Private Sub Ordre_Fab_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ordre_de_fabricationTableAdapter.Connection = Demmarage_Form.con

        ' CInt throws if the text box is empty or not numeric.
        Dim Id_Ord_Fab = CInt(ordre_de_Fabrication_Form.qtiteTextBox.Text)

        Dim id_prd = CInt(ordre_de_Fabrication_Form.Ordre_de_fabricationBindingSource.Current("prod_fini"))

        ordre_de_fabricationTableAdapter.Fill(Me.Statistiques_DataSet.ordre_de_fabrication, Id_Ord_Fab, Id_Ord_Fab, Id_Ord_Fab, Id_Ord_Fab, id_prd)

        Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter()
        p1.Name = "p1"
        p1.Values.Add(Id_Ord_Fab.ToString)
        ReportViewer1.LocalReport.SetParameters(p1)
        ReportViewer1.RefreshReport()
    End Sub
End Class
