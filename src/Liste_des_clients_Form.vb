''' <summary>
''' Client picker dialog: on load it fills the client table through the connection shared by
''' Demmarage_Form, and the grid narrows as the user types part of a name. OK, a grid double-click
''' or Enter in the grid closes it with DialogResult.OK, leaving the chosen row current.
''' </summary>
Public Class Liste_des_clients_Form
    ''' <summary>
    ''' Grid row index captured on the Enter key press, read on its release.
    ''' </summary>
    Dim pos_client As Integer

    Private Sub Liste_des_clients_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Liste_des_clientsTableAdapter.Connection = Demmarage_Form.con
        Me.Liste_des_clientsTableAdapter.Fill(Me.DataSet_tiers.Liste_des_clients)

        RechTextBox.Text = ""
        RechTextBox.Select()
    End Sub

    ''' <summary>
    ''' An empty handler keeps the grid's default error dialog from appearing.
    ''' </summary>
    Private Sub Liste_des_clientsDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Liste_des_clientsDataGridView.DataError

    End Sub

    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        ' Doubling single quotes keeps a name such as O'Neil from ending the filter string early.
        Dim search As String = EchapperLike(RechTextBox.Text).Replace("'", "''")
        ' Typing "dup" gives "%dup%", which matches names containing it anywhere.
        search = "%" & search & "%"
        Liste_des_clientsBindingSource.Filter = "nom_client like'" & search & "'"
    End Sub

    Private Sub Annuler_Button_Click(sender As Object, e As EventArgs) Handles Annuler_Button.Click
        Me.Close()
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click, Liste_des_clientsDataGridView.DoubleClick
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()


    End Sub


    Private Sub RechTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles RechTextBox.KeyUp
        ' The Up and Down arrows hand focus to the grid.
        If e.KeyValue = Keys.Up Or e.KeyValue = Keys.Down Then Liste_des_clientsDataGridView.Select()
    End Sub

    Private Sub nouv_client_Click(sender As Object, e As EventArgs) Handles nouv_client.Click
        With Client_Form
            .tabcontrol.SelectedIndex = 1
            .var = True
            .ShowDialog()
        End With
    End Sub

    Private Sub Liste_des_clientsDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles Liste_des_clientsDataGridView.KeyDown
        If e.KeyValue = Keys.Enter Then
            pos_client = Liste_des_clientsDataGridView.CurrentRow.Index
        End If
    End Sub

    Private Sub Liste_des_clientsDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles Liste_des_clientsDataGridView.KeyUp
        If e.KeyValue = Keys.Enter Then
            ' Enter in the grid moves to the next row, so step back to the row it was pressed on;
            ' on the last row (5 rows, index 4: 4 + 1 = 5) there is nowhere to move, so it stays.
            If Not pos_client + 1 = Liste_des_clientsDataGridView.RowCount Then Liste_des_clientsBindingSource.MovePrevious()

            OK_Button_Click(sender, e)

        End If
    End Sub

 
End Class
