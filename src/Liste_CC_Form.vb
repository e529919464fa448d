''' <summary>
''' Fills Liste_commandes for the client that is current in Bon_de_Livraison_Form, then closes with
''' an OK result from OK_Button or a grid double-click, or without setting a result from
''' Annuler_Button.
''' </summary>
Public Class Liste_CC_Form

   Private Sub Liste_CC_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      Dim idf_client As Integer = Bon_de_Livraison_Form.MouvementsBindingSource.Current("idf_client")
      ' The connection is set before Fill so the query runs over the shared Demmarage_Form.con.
      Liste_commandesTableAdapter.Connection = Demmarage_Form.con
      Me.Liste_commandesTableAdapter.Fill(Me.DataSet_Divers.Liste_commandes, idf_client)
   End Sub
   
   ''' <summary>
   ''' Handling this event keeps the grid from showing its default error dialog for bad cell values.
   ''' </summary>
   Private Sub Liste_BLDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Liste_BLDataGridView.DataError

   End Sub

   Private Sub Annuler_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Annuler_Button.Click
      Me.Close()
   End Sub

   ''' <summary>
   ''' A double-click on the grid confirms the same way as OK_Button.
   ''' </summary>
   Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click, Liste_BLDataGridView.DoubleClick
      Me.DialogResult = Windows.Forms.DialogResult.OK
      Me.Close()
   End Sub

End Class
