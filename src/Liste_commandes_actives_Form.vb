''' <summary>
''' Loads the active orders into a grid when the form opens, reading them through the shared
''' connection held by Demmarage_Form.
''' </summary>
Public Class Liste_commandes_actives_Form

    Private Sub Liste_commandes_actives_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The connection must be assigned before Fill runs, so the query uses the shared
        ' connection.
        Me.Commandes_activesTableAdapter.Connection = Demmarage_Form.con
        Me.Commandes_activesTableAdapter.Fill(Me.DataSet_Divers.commandes_actives)

    End Sub

    ''' <summary>
    ''' Handling the event with an empty body keeps the grid from showing its default error dialog.
    ''' </summary>
    Private Sub Commandes_activesDataGridView_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Commandes_activesDataGridView.DataError

    End Sub
End Class
