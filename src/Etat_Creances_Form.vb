Public Class Etat_Creances_Form
    Private Sub Etat_Creances_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Both adapters use the connection held by Demmarage_Form, so it must be set before this
        ' form loads.
        Etat_des_creances_globalTableAdapter.Connection = Demmarage_Form.con
        Etat_des_creances_globalTableAdapter.Fill(Me.Tresorerie_DataSet.Etat_des_creances_global)
        total_des_creancesTableAdapter.Connection = Demmarage_Form.con
        total_des_creancesTableAdapter.Fill(Me.Tresorerie_DataSet.total_des_creances)

        ' Checked on Etat_des_creances_Form shows all rows; otherwise only rows whose solde_final
        ' isn't '0' remain.
        If Etat_des_creances_Form.Test_CheckBox.Checked = True Then
            Etat_des_creances_globalBindingSource.RemoveFilter()
        Else
            Etat_des_creances_globalBindingSource.Filter = "solde_final <>'0'"
        End If
        Me.ReportViewer1.ZoomPercent = 100
        ' Rendering after filtering makes the report show the final row set.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
