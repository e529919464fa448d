''' <summary>
''' Loads the BLs_non_Livrer table into a grid when the form opens, through a connection shared with
''' Demmarage_Form.
''' </summary>
Public Class Bl_non_livre_Form
    Private Sub Bl_non_livre_Form_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Must be set before Fill so the query runs on the shared connection.
        BLs_non_LivrerTableAdapter.Connection = Demmarage_Form.con
        Me.BLs_non_LivrerTableAdapter.Fill(Me.DataSet_Divers.BLs_non_Livrer)

    End Sub

    ''' <summary>
    ''' The empty handler keeps the grid from showing its default error dialog.
    ''' </summary>
    Private Sub BLs_non_LivrerDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles BLs_non_LivrerDataGridView.DataError

    End Sub
End Class
