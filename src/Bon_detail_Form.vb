''' <summary>
''' Fills the grid on load with the Detail_BL rows for pmov, over the connection held by
''' Demmarage_Form.
''' </summary>
Public Class Bon_detail_Form
    ''' <summary>
    ''' Set this before the form loads, because only the load reads it.
    ''' </summary>
    Public pmov As Integer = -1

    Private Sub Bon_detail_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Detail_BLTableAdapter.Connection = Demmarage_Form.con
        Detail_BLTableAdapter.Fill(DataSet_Divers.Detail_BL, pmov)
    End Sub

    Private Sub Detail_BLDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Detail_BLDataGridView.DataError

    End Sub
End Class
