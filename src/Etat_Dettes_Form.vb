' Fills both debt tables through the shared connection of Demmarage_Form and shows them in the
' report viewer, filtering rows by the checkbox on Etat_des_Dettes_Form.
Imports Microsoft.Reporting.WinForms

Public Class Etat_Dettes_Form

   
    Private Sub Etat_Dettes_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection is assigned before Fill so that both adapters query through the same
        ' connection.
        Me.Etat_des_dettes_GlobalTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_des_dettes_GlobalTableAdapter.Fill(Me.Tresorerie_DataSet.Etat_des_dettes_Global)

        Me.Total_des_dettesTableAdapter.Connection = Demmarage_Form.con
        Me.Total_des_dettesTableAdapter.Fill(Me.Tresorerie_DataSet.Total_des_dettes)


        ' When checked, every row is shown; otherwise rows whose solde_final equals zero are
        ' hidden.
        If Etat_des_Dettes_Form.Test_CheckBox.Checked = True Then
            Etat_des_dettes_GlobalBindingSource.RemoveFilter()
        Else
            Etat_des_dettes_GlobalBindingSource.Filter = "solde_final <>'0'"
        End If


        ReportViewer1.ZoomPercent = 100

        ReportViewer1.RefreshReport()

    End Sub

    
   
End Class
