Public Class Liste_Bl_Form
    Private Sub Liste_Bl_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim idfcl As Integer
        ' First form with a current row wins, in this order; with none, idfcl stays 0 and notes
        ' for customer 0 are loaded.
        If Provisoire_Facture_Form.MouvementsBindingSource.Position <> -1 Then
            idfcl = Provisoire_Facture_Form.MouvementsBindingSource.Current.Item("idf_client")
        ElseIf Facture_de_Vente_Form.MouvementsBindingSource.Position <> -1 Then
            idfcl = Facture_de_Vente_Form.MouvementsBindingSource.Current.Item("idf_client")
        ElseIf Avoir_client_Form.MouvementsBindingSource.Position <> -1 Then
            idfcl = Avoir_client_Form.MouvementsBindingSource.Current.Item("idf_client")
        End If
        Me.Liste_BLTableAdapter.Connection = Demmarage_Form.con
        Me.Liste_BLTableAdapter.Fill(Me.DataSet_Divers.Liste_BL, idfcl)

    End Sub

    ''' <summary>
    ''' Left empty so bad cell values raise no default error dialog.
    ''' </summary>
    Private Sub Liste_BLDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Liste_BLDataGridView.DataError


    End Sub

    Private Sub Annuler_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Annuler_Button.Click

        Me.Close()
    End Sub

    ''' <summary>
    ''' A double-click anywhere on the grid confirms too.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click, Liste_BLDataGridView.DoubleClick
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
