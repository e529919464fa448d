' Loads the overdue orders table into a grid when the form opens, using the startup form's shared
' connection.
Imports System.Data.SqlClient
Public Class cmd_en_retard_Form

    Private Sub cmd_en_retard_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Configure la connexion
        Commandes_depasseesTableAdapter.Connection = Demmarage_Form.con
        ' Runs after the connection is set, so the fill uses that shared connection.
        Me.Commandes_depasseesTableAdapter.Fill(Me.DataSet_Divers.commandes_depassees)

    End Sub

    ''' <summary>
    ''' Handling the event, even empty, stops the grid from showing its default error dialog.
    ''' </summary>
    Private Sub Commandes_depasseesDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Commandes_depasseesDataGridView.DataError
        'ignorer les erreurs sortant de la grille
    End Sub
End Class
