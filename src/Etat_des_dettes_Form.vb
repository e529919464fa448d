''' <summary>
''' Loads the overall debt statement and the debt totals over the shared connection held by
''' Demmarage_Form, then shows only rows whose final balance is not '0'. The search box and checkbox
''' rebuild one row filter together, matching supplier name or code and adding zero balances when
''' checked.
''' </summary>
Public Class Etat_des_Dettes_Form

    Private Sub Etat_des_Dettes_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Etat_des_dettes_GlobalTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_des_dettes_GlobalTableAdapter.Fill(Me.Tresorerie_DataSet.Etat_des_dettes_Global)
        Me.Total_des_dettesTableAdapter.Connection = Demmarage_Form.con
        Me.Total_des_dettesTableAdapter.Fill(Me.Tresorerie_DataSet.Total_des_dettes)
        Etat_des_dettes_GlobalBindingSource.Filter = "solde_final <>'0'"
    End Sub

    ''' <summary>
    ''' The empty handler keeps the grid from showing its default error dialog.
    ''' </summary>
    Private Sub Etat_des_dettes_GlobalDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Etat_des_dettes_GlobalDataGridView.DataError

    End Sub

    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        Dim rec As String
        ' Doubling quotes keeps typed text inside the filter literal, so O'Neil becomes O''Neil.
        rec = RechTextBox.Text.Replace("'", "''")
        rec = "%" & EchapperLike(rec) & "%"
        Dim f As String = "(nom_four like '" & rec & _
                                                     "' or code_four like '" & _
                                                      rec & "')"
        ' Unchecked keeps hiding zero balances alongside the search condition.
        If Not Test_CheckBox.Checked Then f = "solde_final <>'0' and " & f
        Etat_des_dettes_GlobalBindingSource.Filter = f
    End Sub

    Private Sub Test_CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Test_CheckBox.CheckedChanged
        ' With search text present, the text handler rebuilds the combined filter.
        If RechTextBox.Text <> "" Then
            RechTextBox_TextChanged(sender, e)
        ElseIf Test_CheckBox.Checked Then
            Etat_des_dettes_GlobalBindingSource.RemoveFilter()
        Else
            Etat_des_dettes_GlobalBindingSource.Filter = "solde_final <>'0'"
        End If
    End Sub

    Private Sub BouttonImprimer_Click(sender As Object, e As EventArgs) Handles BouttonImprimer.Click
        Etat_Dettes_Form.Show()
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Dim i As Integer
        ' Current is Nothing when the list is empty or the filter leaves no rows.
        If Etat_des_dettes_GlobalBindingSource.Current Is Nothing Then Exit Sub
        i = Etat_des_dettes_GlobalBindingSource.Current.Item("idf_four")
        With Fiche_credit_Fournisseur_Form
            .four_id = i
            .Show()
        End With

    End Sub

    Private Sub Etat_des_dettes_GlobalDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles Etat_des_dettes_GlobalDataGridView.DoubleClick
        ' A double-click opens the same supplier credit sheet as the toolbar button.
        ToolStripButton1_Click(sender, e)
    End Sub
End Class
