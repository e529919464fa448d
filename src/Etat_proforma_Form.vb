''' <summary>
''' Displays a report viewer that is refreshed once when the form loads.
''' </summary>
Public Class Etat_proforma_Form
    Private Sub Etat_proforma_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
