Partial Public Class Avoir_client_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the new return header and reloads the returns; the new one, added last, stays current.
    ''' </summary>
    Private Sub sauv_ligne()
        ' Validate ends any pending control edit, EndEdit commits the current row, and Update
        ' writes it. All three run before the reload, so the new header comes back with its stored
        ' values.
        Try
            Me.Validate()
            MouvementsBindingSource.EndEdit()
            MouvementsTableAdapter.Update(DataSet_Divers.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
            ' A failed save skips the reload, so the unsaved header stays in the dataset.
            Exit Sub
        End Try
        ' Only the returns of year ex that carry document code pdoc are reloaded.
        MouvementsTableAdapter.Fill(DataSet_Divers.Mouvements, Demmarage_Form.ex, pdoc)
        ' When MoveLast changes the position, MouvementsBindingSource_PositionChanged runs. It
        ' reloads that return's lines, totals and client and puts the buttons back in their
        ' read-only state.
        MouvementsBindingSource.MoveLast()
    End Sub

    ''' <summary>
    ''' Moves to the working year ex and reads its cloture flag. When the flag is set, it warns and
    ''' returns True, so Modifier, the delete button and the discount button stop before changing
    ''' anything.
    ''' </summary>
    Private Function exercice_clos() As Boolean
        ExerciceBindingSource.Position = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Another return is shown read-only with its lines, totals and client; Modifier opens it again.
    ''' </summary>
    Private Sub MouvementsBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles MouvementsBindingSource.PositionChanged
        ' While ok_combo is False, no query runs and no button changes.
        If ok_combo = False Then Exit Sub
        ' Position is -1 on an empty or fully filtered list, where Current has no row to read.
        If MouvementsBindingSource.Position = -1 Then Exit Sub
        ' Each change of return locks entry. Only Modifier, Nouveau and printing stay usable until
        ' Modifier_Button_Click opens the return again.
        Modifier_Button.Enabled = True
        Valider_Button.Enabled = False
        Button_Inserer.Enabled = False
        Choix_BL_Boutton.Enabled = False
        Mouvements_DetailDataGridView.Enabled = False
        ProduitDataGridView.Enabled = False
        sauv_lignes_Button.Enabled = False
        supp_lignes_Button.Enabled = False
        Nouveau_Button.Enabled = True
        Button2.Enabled = False
        Button5.Enabled = False
        Imp_RC.Enabled = True
        Dim idmvt As Integer = MouvementsBindingSource.Current("mvt_idf")
        ' Lines and totals are both refilled by the same mvt_idf, so both grids describe the
        ' return that is now current.
        Mouvements_DetailTableAdapter.Fill(Renvora2017DataSet.Mouvements_Detail, idmvt)
        Mouvement_toatl_busTableAdapter.Fill(DataSet_tiers.Mouvement_toatl_bus, idmvt)
        ' A return without a client leaves Un_client as it was, rather than filling it with a null
        ' id.
        If Not IsDBNull(MouvementsBindingSource.Current("idf_client")) Then
            Un_clientTableAdapter.Fill(DataSet_tiers.Un_client, MouvementsBindingSource.Current("idf_client"))
        End If
    End Sub

    ''' <summary>
    ''' The products and their stock are loaded the first time the entry tab is shown.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Only the tab at index 1 triggers loading.
        If TabControl1.SelectedIndex <> 1 Then Exit Sub
        ' An empty produit table is taken to mean the data is not loaded yet. Once it is filled,
        ' later visits skip both queries, so switching tabs does not refresh the stock figures.
        If Renvora2017DataSet.produit.Rows.Count = 0 Then
            ProduitTableAdapter.Fill(Renvora2017DataSet.produit)
            Etat_Stock_PFTableAdapter.Fill(DataSet_tiers.Etat_Stock_PF)
        End If
    End Sub

    ''' <summary>
    ''' The empty handler still stops the grid's default error dialog, and bad values are not
    ''' reported.
    ''' </summary>
    Private Sub MouvementsDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles MouvementsDataGridView.DataError

    End Sub

    Private Sub MouvementsDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles MouvementsDataGridView.DoubleClick
        ' Selecting index 1 raises SelectedIndexChanged, which loads the products and stock the
        ' first time.
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub RechNBonTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechNBonTextBox.TextChanged
        ' For example, typing 12 filters on num_Bon like '%12%'. Assigning Filter replaces any
        ' date filter set from the box below.
        MouvementsBindingSource.Filter = "num_Bon like '%" & EchapperLike(RechNBonTextBox.Text).Replace("'", "''") & "%'"
    End Sub

    Private Sub RechDateMaskedTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechDateMaskedTextBox.TextChanged
        ' A full date keeps the returns of that day; an incomplete one shows them all.
        If IsDate(RechDateMaskedTextBox.Text) Then
            ' Dates between # in a DataView filter are parsed month first, so the invariant
            ' MM/dd/yyyy form is used regardless of the regional format.
            MouvementsBindingSource.Filter = "date_bon = #" & CDate(RechDateMaskedTextBox.Text).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
        Else
            ' Removing the filter also clears one set from the number box.
            MouvementsBindingSource.RemoveFilter()
        End If
    End Sub

    ''' <summary>
    ''' Unlike the supplier return form, Enter here inserts nothing; only focus moves to the product
    ''' grid.
    ''' </summary>
    Private Sub RechTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles RechTextBox.KeyUp
        If ok_combo = False Then Exit Sub
        If Etat_Stock_PFBindingSource.Count = 1 Then ProduitDataGridView.Select()
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then ProduitDataGridView.Select()
    End Sub

    Private Sub supp_lignes_Button_Click(sender As Object, e As EventArgs) Handles supp_lignes_Button.Click
        ' With no lines there is nothing to remove, so the confirmation is not asked.
        If Mouvements_DetailBindingSource.Count = 0 Then Exit Sub
        If MsgBox("voulez vous supprimer ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            ' RemoveCurrent only marks the line deleted in the dataset. sauv_lignes_Button_Click
            ' is called right after, even when the removal failed.
            Mouvements_DetailBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        sauv_lignes_Button_Click(sender, e)
    End Sub

    Private Sub Mouvements_DetailDataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles Mouvements_DetailDataGridView.CellValueChanged
        ' Only edits made while the return is open for entry are saved; Valider_Button being
        ' enabled marks that state. Changes on a locked return, or before ok_combo is set, start
        ' no save.
        If ok_combo = False Or Valider_Button.Enabled = False Then Exit Sub
        ' The stock grid position is taken now and restored inside the posted call, after the save
        ' has run.
        Dim pos As Integer = Etat_Stock_PFBindingSource.Position
        ' Posted, so that the grid ends its edit before the lines are saved and reloaded.
        Me.BeginInvoke(New MethodInvoker(Sub()
                                            sauv_lignes_Button_Click(sender, e)
                                            Etat_Stock_PFBindingSource.Position = pos
                                        End Sub))
    End Sub

    Private Sub Modifier_Button_Click(sender As Object, e As EventArgs) Handles Modifier_Button.Click
        ' Or evaluates both tests, and either an empty list or no current row stops here.
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        If exercice_clos() Then Exit Sub
        ' Focus goes to the product search so typing can start at once. While the return is open,
        ' the entry controls are enabled and printing is disabled.
        RechTextBox.Select()
        Modifier_Button.Enabled = False
        Valider_Button.Enabled = True
        Button_Inserer.Enabled = True
        Choix_BL_Boutton.Enabled = True
        Mouvements_DetailDataGridView.Enabled = True
        ProduitDataGridView.Enabled = True
        Nouveau_Button.Enabled = False
        Button2.Enabled = True
        Button5.Enabled = True
        sauv_lignes_Button.Enabled = True
        supp_lignes_Button.Enabled = True
        Imp_RC.Enabled = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click, ToolStripButton6.Click
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        If exercice_clos() Then Exit Sub
        If MsgBox("voulez vous supprimer ce Bon ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            ' RemoveCurrent marks the header deleted, and the Update call after it sends the
            ' deletion to the database.
            MouvementsBindingSource.RemoveCurrent()
            Me.Validate()
            MouvementsBindingSource.EndEdit()
            MouvementsTableAdapter.Update(DataSet_Divers.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The buttons go back to the browsing state whether or not the deletion was saved.
        Valider_Button.Enabled = False
        Modifier_Button.Enabled = True
        Nouveau_Button.Enabled = True
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        If exercice_clos() Then Exit Sub
        With Remise_Bon
            ' Remise_Bon receives the displayed net total and the current discount as text.
            .net_payer = total_ventetextbox.Text
            .anc_remise = remise_bontextbox.Text
            If .ShowDialog() = DialogResult.OK Then
                ' The amount from the dialog's TextBox2 becomes the return's montant_remise and is
                ' saved at once.
                MouvementsBindingSource.Current("montant_remise") = CDec(.TextBox2.Text)
                Try
                    Me.Validate()
                    MouvementsBindingSource.EndEdit()
                    MouvementsTableAdapter.Update(DataSet_Divers.Mouvements)
                Catch ex As Exception
                    MsgBox(ex.Message)
                    ' A failed save returns before the totals are refilled.
                    Exit Sub
                End Try
            End If
        End With
        ' The totals are refilled from the database even when the dialog was cancelled, so they
        ' show the stored discount.
        Mouvement_toatl_busTableAdapter.Fill(DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Etat_Stock_PFBindingSource.Count = 0 Then Exit Sub
        With Produit_Form
            ' The selected stock product opens in Produit_Form on its tab at index 1, as a modal
            ' dialog.
            .pprd_idf = Etat_Stock_PFBindingSource.Current("idf_prod")
            .TabControl1.SelectedIndex = 1
            .ShowDialog()
        End With
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        ' The credit sheet is shown first, then moved with Find to the return's client. Find gives
        ' -1 when that client is not in its list.
        Dim id_client As Integer = MouvementsBindingSource.Current("idf_client")
        Fiche_credir_client_Form.Show()
        Fiche_credir_client_Form.ClientBindingSource.Position = Fiche_credir_client_Form.ClientBindingSource.Find("idf_client", id_client)
    End Sub

    Private Sub Imp_RC_Click(sender As Object, e As EventArgs) Handles Imp_RC.Click, ToolStripButton5.Click
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        ' Closing an open default instance makes the next access create a new one, so the report
        ' form opens afresh with the new pmov.
        If Bon_Retour_client_Form.Visible Then Bon_Retour_client_Form.Close()
        Bon_Retour_client_Form.pmov = MouvementsBindingSource.Current("mvt_idf")
        Bon_Retour_client_Form.Show()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Only a user whose gerant flag is set on the current Un_utilisateur row may unlock the
        ' return's date for editing.
        If Un_utilisateurBindingSource.Current("gerant") = False Then
            MsgBox("Opération n'est pas autorisé ! contacter votre Gérant")
            Exit Sub
        End If
        Date_BonMaskedTextBox1.Enabled = True
        Date_BonMaskedTextBox1.ReadOnly = False
        Date_BonMaskedTextBox1.Select()
    End Sub

    ''' <summary>
    ''' Changes the client of the return being entered.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' The client can only be changed while the return is open for entry, that is, while
        ' Valider_Button is enabled.
        If MouvementsBindingSource.Count = 0 Or Valider_Button.Enabled = False Then Exit Sub
        If Liste_des_clients_Form.ShowDialog() = DialogResult.OK AndAlso Liste_des_clients_Form.Liste_des_clientsBindingSource.Position <> -1 Then
            ' The chosen client is written to the header and saved straight away, and then
            ' Un_client is refilled to show it.
            MouvementsBindingSource.Current("idf_client") = Liste_des_clients_Form.Liste_des_clientsBindingSource.Current("idf_client")
            Try
                Me.Validate()
                MouvementsBindingSource.EndEdit()
                MouvementsTableAdapter.Update(DataSet_Divers.Mouvements)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Un_clientTableAdapter.Fill(DataSet_tiers.Un_client, MouvementsBindingSource.Current("idf_client"))
        End If
    End Sub

    ''' <summary>
    ''' Lists in DataGridView1 the lines of a delivery note of the client; a double click on one
    ''' takes the article back.
    ''' </summary>
    Private Sub Choix_BL_Boutton_Click(sender As Object, e As EventArgs) Handles Choix_BL_Boutton.Click
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        If Valider_Button.Enabled = False Then Exit Sub
        ' pcli_idf receives the return's client before the delivery note list is shown.
        Liste_Bl_Form.pcli_idf = MouvementsBindingSource.Current("idf_client")
        If Liste_Bl_Form.ShowDialog() = DialogResult.OK AndAlso Liste_Bl_Form.Liste_BLBindingSource.Position <> -1 Then
            Dim idbl As Integer = Liste_Bl_Form.Liste_BLBindingSource.Current("mvt_idf")
            ' The highlighted row is only a fallback: the first row whose choix box is ticked
            ' wins. For example, with mvt_idf 7 highlighted and choix ticked on 3, note 3 is
            ' loaded. Rows with a null choix are skipped.
            For Each r As DataRowView In Liste_Bl_Form.Liste_BLBindingSource.List
                If Not IsDBNull(r("choix")) AndAlso r("choix") = True Then
                    idbl = r("mvt_idf")
                    Exit For
                End If
            Next
            Detail_BLTableAdapter.Connection = Demmarage_Form.con
            ' Detail_BL gets the shared connection before each fill, then holds the chosen note's
            ' lines for DataGridView1.
            Detail_BLTableAdapter.Fill(DataSet_Divers.Detail_BL, idbl)
        End If
        ' The list form is disposed even on Cancel, so the next access builds a fresh one.
        Liste_Bl_Form.Dispose()
    End Sub

    ''' <summary>
    ''' Shows the stock of the article of the delivery note line clicked.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If Detail_BLBindingSource.Position = -1 Then Exit Sub
        ' Find returns -1 when the article is not in the stock list, for example before the entry
        ' tab has loaded it. In that case the stock position is left alone.
        Dim p As Integer = Etat_Stock_PFBindingSource.Find("idf_prod", Detail_BLBindingSource.Current("idf_prod"))
        If p <> -1 Then Etat_Stock_PFBindingSource.Position = p
    End Sub

    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError

    End Sub

    ''' <summary>
    ''' Takes back the article of the delivery note line at its delivered quantity and price; the
    ''' quantity can then be corrected in the lines.
    ''' </summary>
    Private Sub DataGridView1_DoubleClick(sender As Object, e As EventArgs) Handles DataGridView1.DoubleClick
        If Detail_BLBindingSource.Position = -1 Then Exit Sub
        ' Lines can only be taken back into a return that is open for entry.
        If MouvementsBindingSource.Count = 0 Or Valider_Button.Enabled = False Then Exit Sub
        With Renvora2017DataSet.Mouvements_Detail
            ' NewRow copies these column defaults. They stay set afterwards, so later new rows in
            ' this table start with them until they are assigned again.
            .mvt_idfColumn.DefaultValue = MouvementsBindingSource.Current("mvt_idf")
            .prix_achatColumn.DefaultValue = Detail_BLBindingSource.Current("prix_achat")
            .idf_prodColumn.DefaultValue = Detail_BLBindingSource.Current("idf_prod")
            .libelle_prodColumn.DefaultValue = Detail_BLBindingSource.Current("libelle_prod")
            .taux_tvaColumn.DefaultValue = Detail_BLBindingSource.Current("taux_tva")
            .taux_remiseColumn.DefaultValue = Detail_BLBindingSource.Current("taux_remise")
            ' The delivered quantity Qtite becomes nbr_carton, with colisage 1 and nbr_unite 0,
            ' and it can then be lowered to the quantity actually returned.
            .nbr_cartonColumn.DefaultValue = Detail_BLBindingSource.Current("Qtite")
            .nbr_uniteColumn.DefaultValue = 0
            .montantColumn.DefaultValue = 0
            .colisageColumn.DefaultValue = 1
            .exColumn.DefaultValue = Demmarage_Form.ex
            .code_docColumn.DefaultValue = pdoc
            .prix_venteColumn.DefaultValue = Detail_BLBindingSource.Current("prix_vente")
            ' The row is added straight to the table rather than through the binding source, so it
            ' is already in the dataset when sauv_lignes_Button_Click is called.
            .Rows.Add(.NewRow())
        End With
        sauv_lignes_Button_Click(sender, e)
        ' After the save, the lines grid moves to its last row.
        Mouvements_DetailBindingSource.MoveLast()
    End Sub

End Class
