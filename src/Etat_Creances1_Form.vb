''' <summary>
''' Loads the global receivables and their totals through the shared connection from Demmarage_Form,
''' hides zero-balance rows unless a checkbox on Etat_des_creances1_Form is ticked, then redraws the
''' report.
''' </summary>
Public Class Etat_Creances1_Form

    Private Sub Etat_Creances1_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each adapter gets the shared connection before its Fill.
        Etat_des_creances_globalTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_des_creances_globalTableAdapter.Fill(Me.Tresorerie_DataSet.Etat_des_creances_global)
        total_des_creancesTableAdapter.Connection = Demmarage_Form.con
        Me.total_des_creancesTableAdapter.Fill(Me.Tresorerie_DataSet.total_des_creances)
        ' The balance net of debts, as the screen computes it.
        Me.Tresorerie_DataSet.Etat_des_creances_global.libreColumn.Expression = "solde_final - dettes"
        ' Ticked shows every row; unticked keeps only rows whose solde_final is not zero.
        If Etat_des_creances1_Form.Test_CheckBox.Checked = True Then
            Me.Etat_des_creances_globalBindingSource.RemoveFilter()
        Else
            Me.Etat_des_creances_globalBindingSource.Filter = "solde_final <>'0'"
        End If

        ReportViewer1.ZoomPercent = 100

        ReportViewer1.RefreshReport()
    End Sub
End Class
