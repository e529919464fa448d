''' <summary>
''' Renders the form's report viewer contents once, when the form loads.
''' </summary>
Public Class dmd_achat_Form

    Private Sub dmd_achat_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The viewer displays nothing until RefreshReport is called.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
