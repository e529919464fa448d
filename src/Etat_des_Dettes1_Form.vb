''' <summary>
''' Loads the supplier debt state and debt totals into the dataset over the connection held by
''' Demmarage_Form, then adds a computed column and a default filter that hides rows whose final
''' balance is zero. The search box and the checkbox each replace that same BindingSource filter, so
''' the last one used decides which rows show. Opening a row passes its idf_four to the supplier
''' credit form.
''' </summary>
Public Class Etat_des_Dettes1_Form
    Private Sub Etat_des_Dettes_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Etat_des_dettes_GlobalTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_des_dettes_GlobalTableAdapter.Fill(Me.Tresorerie_DataSet.Etat_des_dettes_Global)
        Me.Total_des_dettesTableAdapter.Connection = Demmarage_Form.con
        Me.Total_des_dettesTableAdapter.Fill(Me.Tresorerie_DataSet.Total_des_dettes)
        'ajout des valeurs calculés/filtrage (choix solde different de 0) 
        Me.Tresorerie_DataSet.Etat_des_dettes_Global.libreColumn.Expression = "solde_final - IsNull(creances, 0)"
        Me.Etat_des_dettes_GlobalBindingSource.Filter = "solde_final <>'0'"
    End Sub

    Private Sub Etat_des_dettes1_GlobalDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Etat_des_dettes_GlobalDataGridView.DataError

    End Sub

    Private Sub RechTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles RechTextBox.TextChanged
        Dim critere As String
        Dim sb As New System.Text.StringBuilder()
        ' Brackets, * and % are wrapped in brackets so LIKE matches them literally, and a quote is
        ' doubled so it cannot close the literal; "a%b" becomes "%a[%]b%".
        For Each ch As Char In RechTextBox.Text
            Select Case ch
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(ch).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(ch)
            End Select
        Next
        critere = sb.ToString()
        critere = "%" + critere + "%"
        ' Drops the zero-balance filter, and empty text gives "%%", matching every non-null name.
        Etat_des_dettes_GlobalBindingSource.Filter = "nom_four like '" + critere + "'"
    End Sub

    Private Sub Test_CheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Test_CheckBox.CheckedChanged
        If Test_CheckBox.Checked = True Then
            Etat_des_dettes_GlobalBindingSource.RemoveFilter()
        Else
            Etat_des_dettes_GlobalBindingSource.Filter = "solde_final <>'0'"
        End If
    End Sub

    Private Sub BouttonImprimer_Click(sender As System.Object, e As System.EventArgs) Handles BouttonImprimer.Click
        Etat_Dettes1_Form.Show()
    End Sub


    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        ' An empty or filtered-out list has no current row.
        If Etat_des_dettes_GlobalBindingSource.Current Is Nothing Then Exit Sub
        Dim idf As Integer
        idf = Etat_des_dettes_GlobalBindingSource.Current("idf_four")
        With Fiche_credit_Fournisseur_Form
            .four_id = idf
            .Show()
        End With

    End Sub


    Private Sub Etat_des_dettes_GlobalDataGridView_DoubleClick(sender As System.Object, e As System.EventArgs) Handles Etat_des_dettes_GlobalDataGridView.DoubleClick
        ' Double-clicking opens the selected supplier the same way as the toolbar button.
        Call ToolStripButton1_Click(sender, e)

    End Sub

End Class
