Partial Public Class commande_fournisseur_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the article form modally, so the code after ShowDialog waits until that form is
    ''' closed.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Opens the article form on its entry tab to add a new article.
        With Produit_Form
            .TabControl1.SelectedIndex = 1
            .var = True
            .ShowDialog()
        End With
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Reloads the article list, e.g. after an article was added.
        Produit_matiereTableAdapter.Fill(DataSet_Divers.produit_matiere)
    End Sub

    Private Sub MVT_detailDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles MVT_detailDataGridView.KeyUp
        ' Enter after a quantity goes back to the article search for the next line.
        If e.KeyValue = Keys.Enter Then
            ' Select followed by SelectAll means the next typed text replaces the previous search
            ' instead of adding to it.
            RechTextBox.Select()
            RechTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' With no body, this handler keeps the grid from showing its default error dialog when a cell
    ''' value is rejected.
    ''' </summary>
    Private Sub MouvementsDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles MouvementsDataGridView.DataError

    End Sub

    Private Sub MouvementsDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles MouvementsDataGridView.DoubleClick
        ' Double-clicking an order header switches to the second tab, which holds the current
        ' order.
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub RechNBonTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechNBonTextBox.TextChanged
        ' After EchapperLike, single quotes are doubled so the text stays inside the filter's
        ' string literal, and the % signs match it anywhere; empty text gives %%.
        Dim rech As String = "%" & EchapperLike(RechNBonTextBox.Text).Replace("'", "''") & "%"
        ' Setting Filter replaces any date filter already on the headers, so the number and date
        ' searches never combine.
        MouvementsBindingSource.Filter = "num_Bon like'" & rech & "'"
    End Sub

    Private Sub RechDateMaskedTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechDateMaskedTextBox.TextChanged
        ' A full date keeps the orders of that day; an incomplete one shows them all.
        If IsDate(RechDateMaskedTextBox.Text) Then
            ' DataView expressions read a #...# date literal as month/day/year, so the date is
            ' formatted with the invariant culture whatever the user's locale.
            MouvementsBindingSource.Filter = "date_bon = #" & CDate(RechDateMaskedTextBox.Text).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
        Else
            ' Removing the filter also clears any number search.
            MouvementsBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub Imp_BR_Click(sender As Object, e As EventArgs) Handles Imp_BR.Click, ToolStripButton5.Click
        ' With an empty list, Current has no row to read mvt_idf from.
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        With Bon_commande_fournisseur_Form
            .pmov = MouvementsBindingSource.Current("mvt_idf")
            .Show()
        End With
    End Sub

    Private Sub Modifier_Button_Click(sender As Object, e As EventArgs) Handles Modifier_Button.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        ' Moves to the current fiscal year so that its cloture flag is the one checked.
        ExerciceBindingSource.Position = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If
        ' Unlocks the line-editing controls and disables Modifier and printing until the order is
        ' saved or deleted.
        Valider_Button.Enabled = True
        Button_Inserer.Enabled = True
        MVT_detailDataGridView.Enabled = True
        ProduitDataGridView.Enabled = True
        sauv_lignes_Button.Enabled = True
        supp_lignes_Button.Enabled = True
        Modifier_Button.Enabled = False
        Button2.Enabled = True
        Button5.Enabled = True
        Imp_BR.Enabled = False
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
            ' RemoveCurrent only marks the row deleted; the Update below sends the deletion to the
            ' database.
            MouvementsBindingSource.RemoveCurrent()
            Validate()
            MouvementsBindingSource.EndEdit()
            MouvementsTableAdapter.Update(Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Valider_Button.Enabled = False
        Modifier_Button.Enabled = True
        Nouveau_Button.Enabled = True
    End Sub

    ''' <summary>
    ''' Saves the order headers, then reloads them for the year and pdoc; the position is kept by
    ''' index.
    ''' </summary>
    Private Sub sauv_ligne()
        ' The position is kept as an index because Fill rebuilds the rows.
        Dim i As Integer = MouvementsBindingSource.Position
        Try
            Validate()
            MouvementsBindingSource.EndEdit()
            MouvementsTableAdapter.Update(Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
            ' On failure it returns before Fill, so the unsaved edits stay in the table.
            Exit Sub
        End Try
        ' Reloads the headers for the year and pdoc, so the rows show what the database now holds.
        MouvementsTableAdapter.Fill(Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
        ' If a row is no longer at the same index, this lands on a different order; an index past
        ' the end goes to the last row.
        MouvementsBindingSource.Position = i
    End Sub

End Class
