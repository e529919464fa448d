Partial Public Class Bon_de_Caisse_Form
    Inherits System.Windows.Forms.Form

    Private Sub sauv_ligne()
        ' The position is kept as an index, so after the reload it points to whichever row sits at
        ' that index in the refilled list.
        Dim pos As Integer = MouvementsBindingSource.Position
        ' A note just added (AddNew) is committed and kept as the current one, even if the list's
        ' grid has moved the current row meanwhile.
        For i As Integer = 0 To MouvementsBindingSource.Count - 1
            ' IsNew is True only for a row still pending from AddNew; EndEdit adds it to the table
            ' so that the Update below inserts it.
            If CType(MouvementsBindingSource(i), DataRowView).IsNew Then
                CType(MouvementsBindingSource(i), DataRowView).EndEdit()
                pos = i
            End If
        Next
        Try
            ' Validate pushes the focused control's value into its bound row and EndEdit closes
            ' the current row's edit; only then does Update send inserts, changes and deletions,
            ' so skipping either step would leave the last typed value out of the save.
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.DataSet_Divers.Mouvements)
        Catch ex As Exception
            ' On failure the method stops before reloading, so the unsaved changes stay in the
            ' dataset and the position is not touched.
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' The refill reads back the stored tickets for Demmarage_Form.ex and pdoc, so a new ticket
        ' gets the mvt_idf that its lines later take as their default key.
        Me.MouvementsTableAdapter.Fill(Me.DataSet_Divers.Mouvements, Demmarage_Form.ex, pdoc)
        MouvementsBindingSource.Position = pos
    End Sub

    Private Sub filtre()
        ' The filter is built as a DataView expression; when it stays empty, assigning it removes
        ' every filter and all loaded tickets are listed.
        Dim f As String = ""
        ' This matches any number containing the typed text: typing 12 gives num_Bon like '%12%'.
        ' EchapperLike runs first, then single quotes are doubled so the text stays inside its
        ' quoted literal.
        If RechNBonTextBox.Text <> "" Then f = "num_Bon like '%" & EchapperLike(RechNBonTextBox.Text).Replace("'", "''") & "%'"
        Dim d As Date
        ' Only a fully typed mask that parses as a date filters on it, even with the checkbox
        ' unchecked; a partial or invalid date falls through to the checkbox rule.
        If RechDateMaskedTextBox.MaskCompleted AndAlso Date.TryParse(RechDateMaskedTextBox.Text, d) Then
            If f <> "" Then f &= " and "
            ' Date literals in the expression are enclosed in # and written month first with the
            ' invariant culture, so the filter reads the same whatever the machine's regional
            ' settings.
            f &= "date_bon = #" & d.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
        ElseIf testCheckBox.Checked = False Then
            ' Without "Afficher Tous les Bons" only the tickets of the day are listed.
            If f <> "" Then f &= " and "
            f &= "date_bon = #" & Demmarage_Form.dj.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
        End If
        ' The first row is made current before the list shortens, so the bound fields stay on a row.
        MouvementsBindingSource.Position = 0
        ' With the box checked and no usable date typed, no date clause is added, so only the
        ' number condition, if any, filters the list.
        MouvementsBindingSource.Filter = f
    End Sub

    Private Function exercice_clos() As Boolean
        ' Find gives the index of the row whose ex column equals Demmarage_Form.ex; that row
        ' becomes current so its cloture flag can be read.
        ExerciceBindingSource.Position = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ' When the exercise is closed, the message is shown here and True returned, so callers
        ' only have to exit.
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n'est pas autoriser ! Exercice est Cloturer")
            Return True
        End If
        Return False
    End Function

    Private Sub MouvementsBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles MouvementsBindingSource.PositionChanged
        ' Nothing happens while ok_combo is False, nor at position -1 (an empty or fully filtered
        ' list), where Current holds no row to read mvt_idf from.
        If ok_combo = False Then Exit Sub
        If MouvementsBindingSource.Position = -1 Then Exit Sub
        ' Another ticket is shown read-only; Modifier opens it again.
        Modifier_Button.Enabled = True
        Button_Inserer.Enabled = False
        Mouvements_DetailDataGridView.Enabled = False
        ProduitDataGridView.Enabled = False
        Valider_Button.Enabled = False
        sauv_lignes_Button.Enabled = False
        supp_lignes_Button.Enabled = False
        Nouveau_Button.Enabled = True
        Button2.Enabled = False
        Button5.Enabled = False
        Date_BonMaskedTextBox1.Enabled = False
        Imp_BC.Enabled = True
        ' The lines grid and the totals are refilled for the new current ticket's mvt_idf, so both
        ' follow the selection in the list.
        Dim idmvt As Integer = MouvementsBindingSource.Current("mvt_idf")
        Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, idmvt)
        Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, idmvt)
    End Sub

    Private Sub Button_Inserer_Click(sender As Object, e As EventArgs) Handles Button_Inserer.Click, ProduitDataGridView.DoubleClick
        ' A line takes its mvt_idf from the current ticket, so a ticket must exist first.
        If MouvementsBindingSource.Count = 0 Then
            MsgBox("Vouliez créer le bon avant de saisie les articles.")
            Exit Sub
        End If
        ' Position -1 means the product list is empty or filtered to nothing, so there is no
        ' product to read.
        If Etat_Stock_PFBindingSource.Position = -1 Then Exit Sub
        ' A quantity of exactly zero also triggers the warning; answering Yes inserts the line
        ' anyway.
        If Etat_Stock_PFBindingSource.Current("Quantite_en_stock") <= 0 Then
            If MsgBox("Stock insuffisant voulez-vous continuer Quand même ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        End If
        With Me.Renvora2017DataSet.Mouvements_Detail
            ' Column defaults prefill the row that AddNew creates: the ticket key, the product's
            ' cout_revient as purchase price and pu_ht_detail as sale price, a colisage of 1, and
            ' zero quantities, rates and amount. The defaults stay on the table until the next
            ' insertion overwrites them.
            .mvt_idfColumn.DefaultValue = MouvementsBindingSource.Current("mvt_idf")
            .prix_achatColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("cout_revient")
            .idf_prodColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("idf_prod")
            .libelle_prodColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("libelle_prod")
            .taux_remiseColumn.DefaultValue = 0
            .taux_tvaColumn.DefaultValue = 0
            .nbr_cartonColumn.DefaultValue = 0
            .nbr_uniteColumn.DefaultValue = 0
            .montantColumn.DefaultValue = 0
            .colisageColumn.DefaultValue = 1
            .exColumn.DefaultValue = Demmarage_Form.ex
            .code_docColumn.DefaultValue = pdoc
            .prix_venteColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("pu_ht_detail")
        End With
        Try
            ' EndEdit right after AddNew commits the row into the table at once, so the Update
            ' below inserts it; a failure here is reported but the save still runs.
            CType(Me.Mouvements_DetailBindingSource.AddNew(), DataRowView).EndEdit()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            Me.Validate()
            Me.Mouvements_DetailBindingSource.EndEdit()
            ' A failed save stops the method before the reload, leaving the new row unsaved in the
            ' dataset.
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Read back so the new line has its number (nl) for the next saves.
        Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
        ' After the reload, the last line of the list is made current.
        Mouvements_DetailBindingSource.MoveLast()
        ' The totals are refetched because the inserted line changes them.
        Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
        If Mouvements_DetailDataGridView.CurrentRow IsNot Nothing Then
            ' Focus lands on column index 2 of the current row so the user can type into it
            ' straight away; the Nothing check covers an empty grid.
            Mouvements_DetailDataGridView.CurrentCell = Mouvements_DetailDataGridView.CurrentRow.Cells(2)
            Mouvements_DetailDataGridView.Select()
        End If
    End Sub

    Private Sub sauv_lignes_Button_Click(sender As Object, e As EventArgs) Handles sauv_lignes_Button.Click
        Try
            Me.Validate()
            Me.Mouvements_DetailBindingSource.EndEdit()
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' This stops before Current is read when no ticket is selected.
        If MouvementsBindingSource.Position = -1 Then Exit Sub
        ' The line's index is kept across the reload; a failing reload is ignored and the index is
        ' still restored.
        Dim pos As Integer = Mouvements_DetailBindingSource.Position
        Try
            Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
            Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
        Catch ex As Exception
        End Try
        Mouvements_DetailBindingSource.Position = pos
    End Sub

    Private Sub supp_lignes_Button_Click(sender As Object, e As EventArgs) Handles supp_lignes_Button.Click
        If Mouvements_DetailBindingSource.Count = 0 Then Exit Sub
        If MsgBox("voulez vous supprimer ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            ' RemoveCurrent only marks the row deleted in the dataset; the database delete happens
            ' in the save called below, which runs even if the removal failed.
            Mouvements_DetailBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        sauv_lignes_Button_Click(sender, e)
    End Sub

    Private Sub Mouvements_DetailDataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles Mouvements_DetailDataGridView.CellValueChanged
        ' The product list's position is read now and put back once the posted save has reloaded
        ' the lines.
        Dim pos As Integer = Etat_Stock_PFBindingSource.Position
        ' Posted, so that the grid ends its edit before the lines are saved and reloaded.
        Me.BeginInvoke(New MethodInvoker(Sub()
                                            sauv_lignes_Button_Click(sender, e)
                                            Etat_Stock_PFBindingSource.Position = pos
                                        End Sub))
    End Sub

    Private Sub Mouvements_DetailDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles Mouvements_DetailDataGridView.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Enter in the lines grid sends focus back to RechTextBox with its text selected, so
            ' the next typing replaces it.
            RechTextBox.Select()
            RechTextBox.SelectAll()
        End If
    End Sub

    Private Sub ProduitDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles ProduitDataGridView.KeyDown
        If e.KeyCode = Keys.Enter AndAlso ProduitDataGridView.CurrentRow IsNot Nothing Then
            ' KeyDown records the row Enter was pressed on before the grid moves, and KeyUp
            ' compares it with RowCount: with 10 rows, Enter on index 9 gives 9 + 1 = 10 and no
            ' step back, while Enter on index 3 steps back from 4 to 3 before inserting.
            pos_produit = ProduitDataGridView.CurrentRow.Index
        End If
    End Sub

    Private Sub ProduitDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles ProduitDataGridView.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' The grid has already gone down one row, unless Enter was pressed on the last one.
            If pos_produit + 1 <> ProduitDataGridView.RowCount Then Etat_Stock_PFBindingSource.MovePrevious()
            Button_Inserer_Click(sender, e)
        End If
    End Sub

    Private Sub Modifier_Button_Click(sender As Object, e As EventArgs) Handles Modifier_Button.Click
        ' The checks run in order: a ticket must exist, the exercise must be open, then the
        ' permission rule must pass.
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        If exercice_clos() Then Exit Sub
        ' Editing is refused only when all three conditions hold: no modifier_Bon right, not
        ' gerant, and a date_bon different from Demmarage_Form.dj. A user with neither right can
        ' still edit a ticket dated Demmarage_Form.dj. The And operators evaluate every operand.
        If Un_utilisateurBindingSource.Current("modifier_Bon") = False And Un_utilisateurBindingSource.Current("gerant") = False _
                    And MouvementsBindingSource.Current("date_bon") <> Demmarage_Form.dj Then
            MsgBox("Opération n'est pas autoriser ! contacter votre Gérant")
            Exit Sub
        End If
        RechTextBox.Select()
        RechTextBox.SelectAll()
        ' This switches to editing: line entry, line save and delete, Button2 and Button5 open,
        ' while Modifier, Nouveau and Imp_BC close.
        Valider_Button.Enabled = True
        Button_Inserer.Enabled = True
        Mouvements_DetailDataGridView.Enabled = True
        ProduitDataGridView.Enabled = True
        sauv_lignes_Button.Enabled = True
        supp_lignes_Button.Enabled = True
        Modifier_Button.Enabled = False
        Nouveau_Button.Enabled = False
        Button2.Enabled = True
        Button5.Enabled = True
        Imp_BC.Enabled = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        If exercice_clos() Then Exit Sub
        ' The same rule as for editing applies, with the supprimer_Bon right: any one of
        ' supprimer_Bon, gerant or a date_bon equal to Demmarage_Form.dj allows the deletion.
        If Un_utilisateurBindingSource.Current("supprimer_Bon") = False And Un_utilisateurBindingSource.Current("gerant") = False _
                    And MouvementsBindingSource.Current("date_bon") <> Demmarage_Form.dj Then
            MsgBox("Opération n'est pas autoriser ! contacter votre Gérant")
            Exit Sub
        End If
        If MsgBox("voulez vous supprimer ce Bon ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            ' The removal only marks the ticket deleted and the Update below writes it; both
            ' failures are reported, and the buttons are reset in every case.
            MouvementsBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.DataSet_Divers.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Valider_Button.Enabled = False
        Modifier_Button.Enabled = True
        Nouveau_Button.Enabled = True
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        If exercice_clos() Then Exit Sub
        With Remise_Bon
            ' The dialog receives the current total and discount as text before it opens.
            .net_payer = total_ventetextbox.Text
            .anc_remise = remise_bontextbox.Text
            If .ShowDialog() = DialogResult.OK Then
                ' On OK, the dialog's TextBox2 value, converted with CDec, becomes the ticket's
                ' montant_remise and is saved at once; Cancel leaves the ticket unchanged.
                MouvementsBindingSource.Current("montant_remise") = CDec(.TextBox2.Text)
                Try
                    Me.Validate()
                    Me.MouvementsBindingSource.EndEdit()
                    Me.MouvementsTableAdapter.Update(Me.DataSet_Divers.Mouvements)
                Catch ex As Exception
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
            End If
        End With
        ' The totals are refetched after both OK and Cancel; only a failed save skips this.
        Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Etat_Stock_PFBindingSource.Count = 0 Then Exit Sub
        With Produit_Form
            ' Produit_Form opens modally on the current product, at its tab index 1.
            .pprd_idf = Etat_Stock_PFBindingSource.Current("idf_prod")
            .TabControl1.SelectedIndex = 1
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Ticket de caisse: BC1_Form prints it and gives the focus back to Nouveau.
    ''' </summary>
    Private Sub Imp_BC_Click(sender As Object, e As EventArgs) Handles Imp_BC.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        ' pmov is set before Show, so BC1_Form receives the current ticket's mvt_idf.
        BC1_Form.pmov = MouvementsBindingSource.Current("mvt_idf")
        BC1_Form.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        ' This follows the same pattern with Ticket_Form: the current mvt_idf is passed before
        ' Show.
        Ticket_Form.pmov = MouvementsBindingSource.Current("mvt_idf")
        Ticket_Form.Show()
    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        ' This follows the same pattern with BC_Form.
        BC_Form.pmov = MouvementsBindingSource.Current("mvt_idf")
        BC_Form.Show()
    End Sub

    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        ' This runs the full ticket deletion, with its exercise, permission and confirmation
        ' checks.
        Button2_Click(sender, e)
    End Sub

    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click
        ' The stock list is refilled to refresh quantities, and the selection is restored by
        ' index.
        Dim pos As Integer = Etat_Stock_PFBindingSource.Position
        Etat_Stock_PFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_PF)
        Etat_Stock_PFBindingSource.Position = pos
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Only a gerant may unlock the ticket date field; it is locked again when another ticket
        ' becomes current.
        If Un_utilisateurBindingSource.Current("gerant") = False Then
            MsgBox("Opération n'est pas autorisé ! contacter votre Gérant")
            Exit Sub
        End If
        Date_BonMaskedTextBox1.Enabled = True
    End Sub

    Private Sub DataGridView2_DoubleClick(sender As Object, e As EventArgs) Handles DataGridView2.DoubleClick
        ' Double-clicking the list switches to tab index 1.
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub RechNBonTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechNBonTextBox.TextChanged, RechDateMaskedTextBox.TextChanged
        ' Both the number box and the date box refilter on every change.
        filtre()
    End Sub

    Private Sub RechDateMaskedTextBox_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles RechDateMaskedTextBox.MaskInputRejected
        ' A rejected keystroke also refilters, using whatever the mask then holds.
        filtre()
    End Sub

    Private Sub testCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles testCheckBox.CheckedChanged
        If ok_combo = False Then Exit Sub
        ' Checking the box needs afficher_tous_bons or gerant, while unchecking is always allowed;
        ' And has higher precedence, so AndAlso skips both rights when the box is being unchecked.
        If testCheckBox.Checked AndAlso Un_utilisateurBindingSource.Current("afficher_tous_bons") = False And Un_utilisateurBindingSource.Current("gerant") = False Then
            MsgBox("Opération n'est pas autorisé ! contacter votre Gérant")
            ' Unchecking here raises CheckedChanged again; that nested call passes the check and
            ' refilters, then this call exits.
            testCheckBox.Checked = False
            Exit Sub
        End If
        filtre()
    End Sub

    ''' <summary>
    ''' An empty DataError handler keeps the grid from showing its default error dialog, so the
    ''' error is not reported.
    ''' </summary>
    Private Sub DataGridView2_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView2.DataError

    End Sub

    ''' <summary>
    ''' The same applies to the ticket list grid.
    ''' </summary>
    Private Sub MouvementsDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles MouvementsDataGridView.DataError

    End Sub

End Class
