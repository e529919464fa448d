''' <summary>
''' Lets the user pick a supplier from a grid that is filled on load through the shared connection
''' and narrowed as they type in the search box. The Up and Down arrows move focus from the search
''' box to the grid. Enter, a double-click or OK closes the dialog with an OK result, and the chosen
''' supplier is left as the binding source's current record. pos_four carries the row index from the
''' grid's KeyDown to its KeyUp.
''' </summary>
Public Class Liste_des_Fournisseurs_Form

    Dim pos_four As Integer

    Private Sub Liste_des_Fournisseurs_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Liste_fournisseursTableAdapter.Connection = Demmarage_Form.con
        Me.Liste_fournisseursTableAdapter.Fill(Me.DataSet_tiers.Liste_fournisseurs)
        RechTextBox.Text = ""
        RechTextBox.Select()
    End Sub

    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        Dim Rech As String
        Rech = RechTextBox.Text
        ' Wraps the text in % so it matches anywhere in nom_four, and doubles single quotes so the
        ' text cannot end the filter's string literal. For example, O'Neil gives %O''Neil% after
        ' EchapperLike. An empty box gives %%, which shows every row.
        Rech = "%" & EchapperLike(Rech).Replace("'", "''") & "%"
        Me.Liste_fournisseursBindingSource.Filter = "nom_four like'" & Rech & "'"
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click, Liste_fournisseursDataGridView.DoubleClick
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Annuler_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Annuler_Button.Click
        Me.Close()
    End Sub

    Private Sub Liste_fournisseursBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.Liste_fournisseursBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSet_tiers)

    End Sub

    Private Sub Liste_fournisseursDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Liste_fournisseursDataGridView.DataError

    End Sub

    Private Sub RechTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles RechTextBox.KeyUp
        If e.KeyValue = Keys.Up Or e.KeyValue = Keys.Down Then
            Me.Liste_fournisseursDataGridView.Select()
        End If

    End Sub

    Private Sub nouv_client_Click(sender As Object, e As EventArgs) Handles nouv_client.Click
        With Fournisseur_Form
            .tabcontrol.SelectedIndex = 1
            .var = -1
            .Show()
        End With
    End Sub

    Private Sub Liste_fournisseursDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles Liste_fournisseursDataGridView.KeyDown
        If e.KeyValue = Keys.Enter Then
            ' Records the row Enter was pressed on, because the grid's own Enter handling moves
            ' the current row down before KeyUp fires.
            pos_four = Liste_fournisseursDataGridView.CurrentRow().Index
        End If
    End Sub

    Private Sub Liste_fournisseursDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles Liste_fournisseursDataGridView.KeyUp
        If e.KeyValue = Keys.Enter Then
            ' On any row but the last, Enter has moved one row down, so this steps back. For
            ' example, with 5 rows and pos_four at 2, the cursor goes from row 3 back to row 2.
            If pos_four + 1 <> Liste_fournisseursDataGridView.RowCount Then
                Me.Liste_fournisseursBindingSource.MovePrevious()
            End If
            OK_Button_Click(sender, e)

        End If
    End Sub
End Class
