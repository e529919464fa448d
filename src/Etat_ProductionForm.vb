Imports Microsoft.Reporting.WinForms
''' <summary>
''' Print of Etat_de_la_Prodcution_Form: the production (entry vouchers) of the period d1-d2 of
''' that form.
''' </summary>
Public Class Etat_ProductionForm

    Private Sub Etat_ProductionForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The adapter uses the main form's shared connection, so the report reads the same
        ' database as the rest of the program.
        Etat_de_ProductionTableAdapter.Connection = Demmarage_Form.con

        Dim dt1, dt2 As Date
        ' The period is read from the text boxes of Etat_de_la_Prodcution_Form's default instance,
        ' so that form must hold valid dates when this one loads, or the conversion to Date
        ' throws.
        dt1 = Etat_de_la_Prodcution_Form.d1.Text
        dt2 = Etat_de_la_Prodcution_Form.d2.Text
        Me.Etat_de_ProductionTableAdapter.Fill(Me.DataSet_Divers.Etat_de_Production, dt1, dt2)
        Dim param_d1, param_d2 As New ReportParameter
        param_d1.Name = "p1"
        param_d1.Values.Add(dt1)

        param_d2.Name = "p2"
        param_d2.Values.Add(dt2)

        ' The report receives the same two dates as p1 and p2.
        ReportViewer1.LocalReport.SetParameters(param_d1)
        ReportViewer1.LocalReport.SetParameters(param_d2)

        ReportViewer1.ZoomPercent = 100
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
