Partial Public Class Avoir_Fournisseur_Form
    Inherits System.Windows.Forms.Form

    Private Sub MouvementsDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles MouvementsDataGridView.CellClick
        ' Shows the supplier of the return clicked in the list.
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        ' Un_fournisseur is refilled with only the supplier whose idf_four is on the current
        ' return, so the supplier panel follows the row clicked.
        Un_fournisseurTableAdapter.Fill(DataSet_tiers.un_fournisseur, MouvementsBindingSource.Current("idf_four"))
    End Sub

    ''' <summary>
    ''' Handling DataError with an empty body stops the grid from showing its default error dialog,
    ''' and a bad cell value is not reported.
    ''' </summary>
    Private Sub MouvementsDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles MouvementsDataGridView.DataError

    End Sub

    ''' <summary>
    ''' A double click switches to the tab at index 1 for the return that was clicked.
    ''' </summary>
    Private Sub MouvementsDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles MouvementsDataGridView.DoubleClick
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub RechNBonTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechNBonTextBox.TextChanged
        ' For example, typing 12 gives the pattern %12%, which keeps every number that contains
        ' 12.
        Dim rech As String = "%" & EchapperLike(RechNBonTextBox.Text).Replace("'", "''") & "%"
        ' Assigning Filter replaces any date filter set from the box below, so the two searches
        ' never combine.
        MouvementsBindingSource.Filter = "num_Bon like'" & rech & "'"
    End Sub

    Private Sub RechDateMaskedTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechDateMaskedTextBox.TextChanged
        ' A full date keeps the returns of that day; an incomplete one shows them all.
        If IsDate(RechDateMaskedTextBox.Text) Then
            ' DataView date literals between # are read month first, so the date is written in
            ' invariant MM/dd/yyyy whatever the user's regional format.
            MouvementsBindingSource.Filter = "date_bon = #" & CDate(RechDateMaskedTextBox.Text).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
        Else
            ' Removing the filter also drops any filter typed in the number box.
            MouvementsBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub Imp_feuille_invButton_Click(sender As Object, e As EventArgs) Handles Imp_feuille_invButton.Click, ToolStripButton5.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        With Bon_Retour_Four_Form
            ' pmov receives the mvt_idf of the selected return before the form is shown. Both the
            ' button and ToolStripButton5 reach this code.
            .pmov = MouvementsBindingSource.Current("mvt_idf")
            .Show()
        End With
    End Sub

    Private Sub Modifier_Button_Click(sender As Object, e As EventArgs) Handles Modifier_Button.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        ' Find gives the index of the row for the working year ex, and moving there lets Current
        ' read that year's cloture flag.
        ExerciceBindingSource.Position = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If
        ' The return is opened for editing: entry controls are enabled, and Modifier and printing
        ' stay off until Valider_Button_Click locks the return again.
        Valider_Button.Enabled = True
        Button_Inserer.Enabled = True
        MVT_detailDataGridView.Enabled = True
        ProduitDataGridView.Enabled = True
        sauv_lignes_Button.Enabled = True
        supp_lignes_Button.Enabled = True
        Modifier_Button.Enabled = False
        Button2.Enabled = True
        Button5.Enabled = True
        Imp_feuille_invButton.Enabled = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click, ToolStripButton6.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        ExerciceBindingSource.Position = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If
        If MsgBox("voulez vous supprimer cet enregistrement ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            ' RemoveCurrent only marks the row deleted in the dataset. The Update call after it
            ' sends the deletion to the database.
            MouvementsBindingSource.RemoveCurrent()
            Validate()
            MouvementsBindingSource.EndEdit()
            MouvementsTableAdapter.Update(Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The buttons are reset whether or not the deletion was saved.
        Valider_Button.Enabled = False
        Modifier_Button.Enabled = True
        Nouveau_Button.Enabled = True
    End Sub

    ''' <summary>
    ''' Saves the return headers, then reloads them for the year and pdoc; the position is kept by
    ''' index.
    ''' </summary>
    Private Sub sauv_ligne()
        ' Nouveau_Button_Click calls this right after AddNew and MoveLast, so i is then the index
        ' of the new return.
        Dim i As Integer = MouvementsBindingSource.Position
        Try
            Validate()
            MouvementsBindingSource.EndEdit()
            MouvementsTableAdapter.Update(Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
            ' A failed save skips the reload, so the unsaved changes stay in the dataset.
            Exit Sub
        End Try
        ' Fill reloads only the returns of year ex that carry document code pdoc, which Load sets
        ' to AF.
        MouvementsTableAdapter.Fill(Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
        MouvementsBindingSource.Position = i
    End Sub

End Class
