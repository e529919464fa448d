''' <summary>
''' Fills the global debt table and the debt totals table through Demmarage_Form's connection, then
''' shows them in a report viewer, hiding rows whose solde_final is zero unless Test_CheckBox on
''' Etat_des_Dettes1_Form is ticked.
''' </summary>
Public Class Etat_Dettes1_Form
    Private Sub Etat_Dettes1_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter gets the shared connection before its Fill.
        Me.Etat_des_dettes_GlobalTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_des_dettes_GlobalTableAdapter.Fill(Me.Tresorerie_DataSet.Etat_des_dettes_Global)
        Me.Total_des_dettesTableAdapter.Connection = Demmarage_Form.con
        Me.Total_des_dettesTableAdapter.Fill(Me.Tresorerie_DataSet.Total_des_dettes)
        ' The balance net of receivables, as the screen computes it.
        Me.Tresorerie_DataSet.Etat_des_dettes_Global.libreColumn.Expression = "solde_final - IsNull(creances, 0)"
        If Etat_des_Dettes1_Form.Test_CheckBox.Checked Then
            Etat_des_dettes_GlobalBindingSource.RemoveFilter()
        Else
            Etat_des_dettes_GlobalBindingSource.Filter = "solde_final <>'0'"
        End If

        ReportViewer1.ZoomPercent = 100
        ' Refreshing last renders the report with the filter and zoom already set.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
