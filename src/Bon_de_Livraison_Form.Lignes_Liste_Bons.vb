Partial Public Class Bon_de_Livraison_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load only fills the list (leger): the notes of the exercise and the products come the first
    ''' time a note is opened.
    ''' </summary>
    Private Sub charger_bons()
        ' leger set to True means the products and notes are not loaded yet. It is cleared before
        ' the fills, so later calls return at once until leger is set back to True. Repeated list
        ' clicks and tab switches then do not fetch the data again.
        If leger = False Then Exit Sub
        leger = False
        ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)
        ' The notes are fetched with Demmarage_Form.ex and pdoc as query parameters, so this table
        ' holds only the rows those two values select.
        MouvementsTableAdapter.Fill(Me.DataSet_Divers.Mouvements, Demmarage_Form.ex, pdoc)
    End Sub

    ''' <summary>
    ''' Puts the document tab on the note selected in the list.
    ''' </summary>
    Private Sub choisir_bon()
        ' Position is -1 when the list is empty or its filter hides every row.
        If Liste_BL_1BindingSource.Position = -1 Then Exit Sub
        ' The notes must be loaded before Find. On an empty Mouvements table, Find returns -1 and
        ' the document tab would not move.
        charger_bons()
        ' Find gives the index of the row whose mvt_idf matches the list's current row, or -1 if
        ' the loaded notes do not contain it.
        Dim p As Integer = MouvementsBindingSource.Find("mvt_idf", Liste_BL_1BindingSource.Current("mvt_idf"))
        ' Setting Position runs MouvementsBindingSource_PositionChanged, which loads the lines,
        ' totals and client of the note. When p is -1 the document tab stays on the note it had.
        If p <> -1 Then MouvementsBindingSource.Position = p
    End Sub

    Private Sub sauv_ligne()
        ' The current index is taken before the loop because the loop may replace it with the
        ' index of a pending new row.
        Dim pos As Integer = MouvementsBindingSource.Position
        ' A note just added (AddNew) is committed and kept as the current one, even if the list's
        ' grid has moved the current row meanwhile.
        For i As Integer = 0 To MouvementsBindingSource.Count - 1
            ' IsNew is true only for a row from AddNew that has not been ended. If several such
            ' rows exist, the last one found sets pos.
            If CType(MouvementsBindingSource(i), DataRowView).IsNew Then
                CType(MouvementsBindingSource(i), DataRowView).EndEdit()
                pos = i
            End If
        Next
        Try
            ' Validate pushes the value still being typed in a bound control into its row before
            ' the table is saved.
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.DataSet_Divers.Mouvements)
        Catch ex As Exception
            ' On a failed save, the routine returns before the refill. The unsaved changes stay in
            ' the table and the user can correct them.
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' leger is cleared so that a later charger_bons does not refill the table that is about to
        ' be reloaded here.
        leger = False
        ' The refill brings back the values the database assigned on insert, such as the new
        ' note's mvt_idf.
        Me.MouvementsTableAdapter.Fill(Me.DataSet_Divers.Mouvements, Demmarage_Form.ex, pdoc)
        ' The position is restored by index, not by key, because the refill has reset the binding
        ' source.
        MouvementsBindingSource.Position = pos
    End Sub

    Private Sub filtre_liste()
        ' When every box is empty and the check box is ticked, f stays empty. Assigning an empty
        ' filter shows every loaded row.
        Dim f As String = ""
        ' After EchapperLike, single quotes are doubled so that a quote typed by the user cannot
        ' end the string literal. For example, O'Neil becomes O''Neil.
        If RechNBonTextBox.Text <> "" Then f = "num_Bon like '%" & EchapperLike(RechNBonTextBox.Text).Replace("'", "''") & "%'"
        If Rech_textBox2.Text <> "" Then
            If f <> "" Then f &= " and "
            f &= "nom_client like '%" & EchapperLike(Rech_textBox2.Text).Replace("'", "''") & "%'"
        End If
        ' Without "Afficher Tous les Bons" only the notes of the day are listed.
        If testCheckBox.Checked = False Then
            If f <> "" Then f &= " and "
            ' DataView filters read #...# dates as month/day/year. Formatting with the invariant
            ' culture keeps the literal valid whatever the user's regional settings are. For
            ' example, a Demmarage_Form.dj value becomes date_bon = #MM/dd/yyyy# with its own
            ' digits.
            f &= "date_bon = #" & Demmarage_Form.dj.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
        End If
        ' Example: "12" in the number box, nothing in the client box and the box unticked give
        ' "num_Bon like '%12%' and date_bon = #…#".
        Liste_BL_1BindingSource.Filter = f
    End Sub

    Private Function exercice_clos() As Boolean
        ' The exercise rows are positioned on the row whose ex equals Demmarage_Form.ex, and its
        ' cloture flag is then read.
        ExerciceBindingSource.Position = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ' A True return makes each caller (Modifier, delete, discount) stop before touching the
        ' note.
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Return True
        End If
        Return False
    End Function

    Private Sub MouvementsBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles MouvementsBindingSource.PositionChanged
        ' While ok_combo is False, position changes neither toggle the controls nor load any
        ' lines.
        If ok_combo = False Then Exit Sub
        ' -1 means the notes table is empty, so there is no mvt_idf to load lines for.
        If MouvementsBindingSource.Position = -1 Then Exit Sub
        ' Another note is shown read-only; Modifier opens it again.
        Modifier_Button.Enabled = True
        Button_Inserer.Enabled = False
        cmd1.Enabled = False
        cmd2.Enabled = False
        Mouvements_DetailDataGridView.Enabled = False
        ProduitDataGridView.Enabled = False
        Valider_Button.Enabled = False
        sauv_lignes_Button.Enabled = False
        supp_lignes_Button.Enabled = False
        Nouveau_Button.Enabled = True
        Button2.Enabled = False
        Button5.Enabled = False
        TextBox2.Enabled = False
        choix_cc_Button.Enabled = False
        Date_BonMaskedTextBox1.Enabled = False
        Imp_BL.Enabled = True
        ' The lines, the totals and the client of the new current note are reloaded here, keyed on
        ' its mvt_idf.
        Dim idmvt As Integer = MouvementsBindingSource.Current("mvt_idf")
        Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, idmvt)
        Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, idmvt)
        ' When the note has no client, Un_client keeps the rows it held before.
        ' Button_Inserer_Click reads its category from those rows.
        If Not IsDBNull(MouvementsBindingSource.Current("idf_client")) Then
            Un_clientTableAdapter.Fill(Me.DataSet_tiers.Un_client, MouvementsBindingSource.Current("idf_client"))
        End If
    End Sub

    ''' <summary>
    ''' Each line goes in by the same steps: the table's column defaults are set from the current
    ''' product, then AddNew builds a row from them, and the row is saved and read back. This also
    ''' runs on a double click in the product grid and on Enter in that grid.
    ''' </summary>
    Private Sub Button_Inserer_Click(sender As Object, e As EventArgs) Handles Button_Inserer.Click, ProduitDataGridView.DoubleClick
        ' A line needs the mvt_idf of an existing note, so at least one note must be loaded.
        If MouvementsBindingSource.Count = 0 Then
            MsgBox("Vouliez créer le bon avant de saisie les articles.")
            Exit Sub
        End If
        If Etat_Stock_PFBindingSource.Position = -1 Then Exit Sub
        ' Only a stock of zero or less asks for confirmation. Any positive stock passes, whatever
        ' quantity is typed afterwards.
        If Etat_Stock_PFBindingSource.Current("Quantite_en_stock") <= 0 Then
            If MsgBox("Stock insuffisant voulez-vous continuer Quand même ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        End If
        ' DataColumn.DefaultValue is applied by NewRow, which AddNew uses. The defaults stay on
        ' the table afterwards, so every path that adds lines sets them all again first.
        With Me.Renvora2017DataSet.Mouvements_Detail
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
            ' Category 2 (détail) takes the retail price, the others the wholesale price.
            If Un_clientBindingSource.Count > 0 AndAlso Not IsDBNull(Un_clientBindingSource.Current("idf_cat")) AndAlso Un_clientBindingSource.Current("idf_cat") = 2 Then
                .prix_venteColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("pu_ht_detail")
            Else
                .prix_venteColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("pu_ht_gros")
            End If
        End With
        Try
            ' EndEdit commits the new row into the DataTable at once. An error is only shown, and
            ' the save below is still tried.
            CType(Me.Mouvements_DetailBindingSource.AddNew(), DataRowView).EndEdit()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            Me.Validate()
            Me.Mouvements_DetailBindingSource.EndEdit()
            ' Update sends the insert to the database. On failure, the routine returns before the
            ' refill, so the row stays pending in the table.
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Read back so the new line has its number (nl) for the next saves.
        Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
        ' After the refill, the last row of the list is made current and the totals are refreshed.
        Mouvements_DetailBindingSource.MoveLast()
        Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
        If Mouvements_DetailDataGridView.CurrentRow IsNot Nothing Then
            ' The third cell of that row gets the focus, so the user can type into it straight
            ' away.
            Mouvements_DetailDataGridView.CurrentCell = Mouvements_DetailDataGridView.CurrentRow.Cells(2)
            Mouvements_DetailDataGridView.Select()
        End If
    End Sub

    ''' <summary>
    ''' Sends every pending change of the lines (edits, inserts, deletes) to the database, then
    ''' reloads the totals and the lines. It also serves the delete button and the cell-change
    ''' handler.
    ''' </summary>
    Private Sub sauv_lignes_Button_Click(sender As Object, e As EventArgs) Handles sauv_lignes_Button.Click
        Try
            Me.Validate()
            Me.Mouvements_DetailBindingSource.EndEdit()
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Without a current note there is no mvt_idf to reload with, so only the save is done.
        If MouvementsBindingSource.Position = -1 Then Exit Sub
        Dim pos As Integer = Mouvements_DetailBindingSource.Position
        ' Errors in the reload are ignored, and the line position below is still restored.
        Try
            Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
            Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
        Catch ex As Exception
        End Try
        ' The position is restored by index. After a deleted line, the same index points to the
        ' row that followed it.
        Mouvements_DetailBindingSource.Position = pos
    End Sub

    Private Sub supp_lignes_Button_Click(sender As Object, e As EventArgs) Handles supp_lignes_Button.Click
        If Mouvements_DetailBindingSource.Count = 0 Then Exit Sub
        ' The delete is a DataTable delete only. It reaches the database through the save called
        ' at the end.
        If MsgBox("voulez vous supprimer ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            Mouvements_DetailBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The save sends the deletion and refreshes the totals. If RemoveCurrent failed, the save
        ' runs all the same.
        sauv_lignes_Button_Click(sender, e)
    End Sub

    Private Sub Mouvements_DetailDataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles Mouvements_DetailDataGridView.CellValueChanged
        ' The product list position is captured now and put back after the posted save, so the
        ' same product stays current.
        Dim pos As Integer = Etat_Stock_PFBindingSource.Position
        ' Posted, so that the grid ends its edit before the lines are saved and reloaded.
        Me.BeginInvoke(New MethodInvoker(Sub()
                                            sauv_lignes_Button_Click(sender, e)
                                            Etat_Stock_PFBindingSource.Position = pos
                                        End Sub))
    End Sub

    Private Sub Mouvements_DetailDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles Mouvements_DetailDataGridView.KeyUp
        ' Enter in the lines grid sends the focus back to the product search. The text is
        ' selected, so the next typing replaces it.
        If e.KeyCode = Keys.Enter Then
            RechTextBox.Select()
            RechTextBox.SelectAll()
        End If
    End Sub

    Private Sub RechTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles RechTextBox.KeyUp
        If ok_combo = False Then Exit Sub
        ' When the search leaves exactly one product, the focus jumps to the product grid after
        ' any key, ready for Enter to insert it.
        If Etat_Stock_PFBindingSource.Count = 1 Then ProduitDataGridView.Select()
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then ProduitDataGridView.Select()
    End Sub

    Private Sub ProduitDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles ProduitDataGridView.KeyDown
        If e.KeyCode = Keys.Enter AndAlso ProduitDataGridView.CurrentRow IsNot Nothing Then
            ' The row index is taken on KeyDown because the grid moves to the next row before
            ' KeyUp fires.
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
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        If exercice_clos() Then Exit Sub
        ' A user is refused only when all three hold: no modifier_Bon right, not gerant, and a
        ' note date other than Demmarage_Form.dj. Any user may therefore change a note dated
        ' Demmarage_Form.dj. VB's And evaluates all three operands.
        If Un_utilisateurBindingSource.Current("modifier_Bon") = False And Un_utilisateurBindingSource.Current("gerant") = False _
                    And MouvementsBindingSource.Current("date_bon") <> Demmarage_Form.dj Then
            MsgBox("Opération n'est pas autoriser ! contacter votre Gérant")
            Exit Sub
        End If
        ' youba set to True makes the first Modifier reload the stock list. The flag is then
        ' cleared, so later openings keep the loaded stock.
        If youba Then
            Etat_Stock_PFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_PF)
            youba = False
        End If
        RechTextBox.Select()
        RechTextBox.SelectAll()
        ' These switches are the reverse of MouvementsBindingSource_PositionChanged. Entry
        ' controls are switched on, and Modifier, Nouveau and the print button are switched off
        ' until another note is selected.
        Valider_Button.Enabled = True
        Button_Inserer.Enabled = True
        TextBox2.Enabled = True
        cmd1.Enabled = True
        cmd2.Enabled = True
        Mouvements_DetailDataGridView.Enabled = True
        ProduitDataGridView.Enabled = True
        sauv_lignes_Button.Enabled = True
        supp_lignes_Button.Enabled = True
        Modifier_Button.Enabled = False
        Nouveau_Button.Enabled = False
        Button2.Enabled = True
        Button5.Enabled = True
        choix_cc_Button.Enabled = True
        Imp_BL.Enabled = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        If exercice_clos() Then Exit Sub
        ' This is the same three-part rule as Modifier, with the supprimer_Bon right instead of
        ' modifier_Bon.
        If Un_utilisateurBindingSource.Current("supprimer_Bon") = False And Un_utilisateurBindingSource.Current("gerant") = False _
                    And MouvementsBindingSource.Current("date_bon") <> Demmarage_Form.dj Then
            MsgBox("Opération n'est pas autoriser ! contacter votre Gérant")
            Exit Sub
        End If
        If MsgBox("voulez vous supprimer ce Bon ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            ' RemoveCurrent marks the note deleted in the table and moves the current row. The
            ' Update below sends the delete even if this step showed an error.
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
        ' The list is refilled so the deleted note disappears. Its filter stays set on
        ' Liste_BL_1BindingSource.
        Liste_BL_1TableAdapter.Fill(Me.DataSet_Divers.liste_BL_1, Demmarage_Form.ex)
        Valider_Button.Enabled = False
        Modifier_Button.Enabled = True
        Nouveau_Button.Enabled = True
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        If exercice_clos() Then Exit Sub
        With Remise_Bon
            ' The dialog gets the net to pay and the previous discount as the texts of their
            ' boxes.
            .net_payer = total_ventetextbox.Text
            .anc_remise = remise_bontextbox.Text
            If .ShowDialog() = DialogResult.OK Then
                ' The dialog's TextBox2 is read with CDec, which parses using the current culture.
                ' The result is then saved to the note like any other edit.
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
        ' The totals are reloaded after both OK and Cancel.
        Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Etat_Stock_PFBindingSource.Count = 0 Then Exit Sub
        With Produit_Form
            ' The product form is opened modally with pprd_idf set from the current stock row and
            ' its second tab selected.
            .pprd_idf = Etat_Stock_PFBindingSource.Current("idf_prod")
            .TabControl1.SelectedIndex = 1
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Facture provisoire built from this note (Provisoire_Facture_Form copies its lines when test is set).
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        ' test must be set before Show, because the summary states the invoice form copies the
        ' lines when it is set.
        Provisoire_Facture_Form.test = True
        Provisoire_Facture_Form.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        Dim id_client As Integer = MouvementsBindingSource.Current("idf_client")
        ' Show runs first so the client form is loaded before its binding source is positioned on
        ' the note's client.
        Fiche_credir_client_Form.Show()
        Fiche_credir_client_Form.ClientBindingSource.Position = Fiche_credir_client_Form.ClientBindingSource.Find("idf_client", id_client)
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        With Client_Form
            ' The client form is opened modally on its second tab, with var set to True.
            .tabcontrol.SelectedIndex = 1
            .var = True
            .ShowDialog()
        End With
    End Sub

    Private Sub Imp_BL_Click(sender As Object, e As EventArgs) Handles Imp_BL.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        Dim pmov As Integer = MouvementsBindingSource.Current("mvt_idf")
        ' The print follows the preferences: with the driver, with the client's balance, or without it.
        If PreferencesBindingSource.Current("identif_chauff") = True Then
            ' Each print form receives the note's mvt_idf through pmov before it is shown.
            Bon_Livraison_avec_chauff_Form.pmov = pmov
            Bon_Livraison_avec_chauff_Form.Show()
        ElseIf PreferencesBindingSource.Current("format_trois") = True Then
            Bon_Livraison_Form.pmov = pmov
            Bon_Livraison_Form.Show()
        Else
            Bon_Livraison_sansSoldeForm.pmov = pmov
            Bon_Livraison_sansSoldeForm.Show()
        End If
    End Sub

    Private Sub Reglmt_cli_Button_Click(sender As Object, e As EventArgs) Handles Reglmt_cli_Button.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        With Reglement_Client_Form
            .pdoc_val = pdoc
            .pcli_idf = MouvementsBindingSource.Current("idf_client")
            .pmov_idf = MouvementsBindingSource.Current("mvt_idf")
            ' The amount to settle comes from TextBox7. FormatNumber rounds it to two decimals and
            ' CDec turns that text into a Decimal.
            .pmontant = CDec(FormatNumber(TextBox7.Text, 2))
            .Show()
        End With
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Only a gerant can unlock the note's date box.
        If Un_utilisateurBindingSource.Current("gerant") = False Then
            MsgBox("Opération n'est pas autorisé ! contacter votre Gérant")
            Exit Sub
        End If
        Date_BonMaskedTextBox1.Enabled = True
    End Sub

    ''' <summary>
    ''' Changes the client of the note being entered.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' The client can change only in entry mode. Valider_Button is enabled only by
        ' Modifier_Button_Click.
        If MouvementsBindingSource.Count = 0 Or Valider_Button.Enabled = False Then Exit Sub
        If Liste_des_clients_Form.ShowDialog() = DialogResult.OK AndAlso Liste_des_clients_Form.Liste_des_clientsBindingSource.Position <> -1 Then
            MouvementsBindingSource.Current("idf_client") = Liste_des_clients_Form.Liste_des_clientsBindingSource.Current("idf_client")
            ' sauv_ligne saves the new client and refills the notes. The refill can run
            ' PositionChanged, which locks the entry controls again.
            sauv_ligne()
            ' Un_client is refilled so the price category for the next inserted lines follows the
            ' new client.
            Un_clientTableAdapter.Fill(Me.DataSet_tiers.Un_client, MouvementsBindingSource.Current("idf_client"))
            ' The note stays open for entry and validation, as Modifier opens it.
            Modifier_Button_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Copies the lines of the chosen client orders into this note; the orders are then delivered.
    ''' </summary>
    Private Sub choix_cc_Button_Click(sender As Object, e As EventArgs) Handles choix_cc_Button.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        If Liste_CC_Form.ShowDialog() = DialogResult.OK Then
            ' Rows with a null choix count as not ticked.
            Dim choisies As New List(Of DataRowView)
            For Each r As DataRowView In Liste_CC_Form.Liste_commandesBindingSource.List
                If Not IsDBNull(r("choix")) AndAlso r("choix") = True Then choisies.Add(r)
            Next
            ' Without a ticked order, the selected one is taken.
            If choisies.Count = 0 And Liste_CC_Form.Liste_commandesBindingSource.Position <> -1 Then choisies.Add(Liste_CC_Form.Liste_commandesBindingSource.Current)
            If choisies.Count > 0 Then
                Dim idmvt As Integer = MouvementsBindingSource.Current("mvt_idf")
                ' Both adapters share Demmarage_Form.con. MouvementsTableAdapter1 fills a separate
                ' Mouvements table that is used only to mark the chosen orders delivered.
                Detail_BLTableAdapter.Connection = Demmarage_Form.con
                MouvementsTableAdapter1.Connection = Demmarage_Form.con
                MouvementsTableAdapter1.Fill(Me.DataSet_tiers.Mouvements)
                For Each cmd As DataRowView In choisies
                    ' The lines of one order are loaded, then each is read through
                    ' Detail_BLBindingSource.Current by moving its position.
                    Detail_BLTableAdapter.Fill(Me.DataSet_Divers.Detail_BL, cmd("mvt_idf"))
                    For i As Integer = 0 To Detail_BLBindingSource.Count - 1
                        Detail_BLBindingSource.Position = i
                        ' The same columns as in Button_Inserer_Click are set, but from the order
                        ' line. Qtite becomes nbr_carton, nbr_unite is set to 0, and prices and
                        ' rates are copied as they stand.
                        With Renvora2017DataSet.Mouvements_Detail
                            .mvt_idfColumn.DefaultValue = idmvt
                            .prix_achatColumn.DefaultValue = Detail_BLBindingSource.Current("prix_achat")
                            .idf_prodColumn.DefaultValue = Detail_BLBindingSource.Current("idf_prod")
                            .libelle_prodColumn.DefaultValue = Detail_BLBindingSource.Current("libelle_prod")
                            .taux_tvaColumn.DefaultValue = Detail_BLBindingSource.Current("taux_tva")
                            .taux_remiseColumn.DefaultValue = Detail_BLBindingSource.Current("taux_remise")
                            .nbr_cartonColumn.DefaultValue = Detail_BLBindingSource.Current("Qtite")
                            .nbr_uniteColumn.DefaultValue = 0
                            .montantColumn.DefaultValue = 0
                            .colisageColumn.DefaultValue = 1
                            .exColumn.DefaultValue = Demmarage_Form.ex
                            .code_docColumn.DefaultValue = pdoc
                            .prix_venteColumn.DefaultValue = Detail_BLBindingSource.Current("prix_vente")
                        End With
                        Try
                            ' A line whose row cannot be created is skipped silently, and the copy
                            ' goes on with the next one.
                            CType(Mouvements_DetailBindingSource.AddNew(), DataRowView).EndEdit()
                        Catch ex As Exception
                        End Try
                    Next
                    ' The order number and date are written once per order, so with several orders
                    ' the note keeps those of the last one in the list. For example, with A then B
                    ' ticked, B's values remain.
                    MouvementsBindingSource.Current("Num_Bon_cmd") = cmd("num_Bon")
                    MouvementsBindingSource.Current("Date_Bon_cmd") = cmd("date_bon")
                    ' An order that is not found in the separate Mouvements table is not marked
                    ' delivered.
                    Dim p As Integer = MouvementsBindingSource1.Find("mvt_idf", cmd("mvt_idf"))
                    If p <> -1 Then
                        MouvementsBindingSource1.Position = p
                        MouvementsBindingSource1.Current("livrer") = True
                    End If
                Next
                Try
                    Me.Validate()
                    Me.Mouvements_DetailBindingSource.EndEdit()
                    ' The lines are saved before the order flags in the same Try block. If the
                    ' lines fail, the flags are not saved.
                    Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
                    Me.MouvementsBindingSource1.EndEdit()
                    Me.MouvementsTableAdapter1.Update(Me.DataSet_tiers.Mouvements)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ' sauv_ligne saves the order number and date on the note. The lines save then
                ' reloads the note's lines and totals.
                sauv_ligne()
                sauv_lignes_Button_Click(sender, e)
                ' The note stays open for entry and validation, as Modifier opens it.
                Modifier_Button_Click(sender, e)
            End If
        End If
        ' The default instance is disposed so that the next use of Liste_CC_Form builds a new form
        ' with fresh choices.
        Liste_CC_Form.Dispose()
    End Sub

    ''' <summary>
    ''' The driver who takes the goods: once he is recorded the note is delivered.
    ''' </summary>
    Private Sub identif_chauffeur_Click(sender As Object, e As EventArgs) Handles identif_chauffeur.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        ' The driver form receives the note's mvt_idf before it opens.
        Identifier_Chauffeur_Form.pmov = MouvementsBindingSource.Current("mvt_idf")
        If Identifier_Chauffeur_Form.ShowDialog() = DialogResult.OK Then
            ' livrer is set only when the driver dialog returns OK, and sauv_ligne saves it at
            ' once.
            MouvementsBindingSource.Current("livrer") = True
            sauv_ligne()
        End If
        Identifier_Chauffeur_Form.Dispose()
    End Sub

    Private Sub MouvementsDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles MouvementsDataGridView.CellClick
        ' A single click only moves the document tab to the note. The double click below also
        ' switches to that tab.
        choisir_bon()
    End Sub

    Private Sub MouvementsDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles MouvementsDataGridView.DoubleClick
        choisir_bon()
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Selecting the document tab loads the notes and products on the first visit, through
        ' charger_bons.
        If ok_combo AndAlso TabControl1.SelectedIndex = 1 Then charger_bons()
    End Sub

    Private Sub RechNBonTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechNBonTextBox.TextChanged, Rech_textBox2.TextChanged
        ' Both search boxes rebuild the whole filter, so each keeps the other's condition.
        filtre_liste()
    End Sub

    Private Sub testCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles testCheckBox.CheckedChanged
        If ok_combo = False Then Exit Sub
        ' Ticking needs the afficher_tous_bons right or gerant.
        If testCheckBox.Checked AndAlso Un_utilisateurBindingSource.Current("afficher_tous_bons") = False And Un_utilisateurBindingSource.Current("gerant") = False Then
            MsgBox("Opération n'est pas autorisé ! contacter votre Gérant")
            ' Setting Checked back to False raises this handler again. That nested call passes the
            ' rights test (the box is unticked) and refilters to the notes of Demmarage_Form.dj.
            testCheckBox.Checked = False
            Exit Sub
        End If
        filtre_liste()
    End Sub

    Private Sub Rech_1_TextChanged(sender As Object, e As EventArgs) Handles Rech_1.TextChanged
        ' Empty text gives like '%%', which leaves every line with a label visible.
        Mouvements_DetailBindingSource.Filter = "libelle_prod like '%" & EchapperLike(Rech_1.Text).Replace("'", "''") & "%'"
    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        ' The note selected in the list is made current first, because printing works from
        ' MouvementsBindingSource.
        choisir_bon()
        Imp_BL_Click(sender, e)
    End Sub

    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        If Liste_BL_1BindingSource.Position = -1 Then Exit Sub
        ' Button2_Click then deletes the note, with its exercise and rights checks.
        choisir_bon()
        Button2_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Versement on the note selected in the list, for what is left to pay.
    ''' </summary>
    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click
        If Liste_BL_1BindingSource.Position = -1 Then Exit Sub
        With Reglement_Client_Form
            .pdoc_val = pdoc
            .pcli_idf = Liste_BL_1BindingSource.Current("idf_client")
            .pmov_idf = Liste_BL_1BindingSource.Current("mvt_idf")
            ' Unlike Reglmt_cli_Button, the amount comes from the list row's reste_a_regler, not
            ' from the totals box.
            .pmontant = Liste_BL_1BindingSource.Current("reste_a_regler")
            .Show()
        End With
    End Sub

    Private Sub actualiser_Click(sender As Object, e As EventArgs) Handles actualiser.Click
        ' Only the list is reloaded. The note shown on the document tab is left as it is.
        Liste_BL_1TableAdapter.Fill(Me.DataSet_Divers.liste_BL_1, Demmarage_Form.ex)
    End Sub

    ''' <summary>
    ''' An empty handler still counts as handling DataError, so the grid shows no error dialog for
    ''' values it cannot display.
    ''' </summary>
    Private Sub MouvementsDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles MouvementsDataGridView.DataError

    End Sub

    ''' <summary>A date box left blank ("  /  /") gives no date (DBNull) to its column.</summary>
    Private Sub Date_vide_Parse(sender As Object, e As ConvertEventArgs)
        ' Spaces and slashes are trimmed. For example, "  /  /" becomes "", which gives DBNull.
        ' Any text with a digit left is passed on unchanged.
        If CStr(e.Value).Trim(" "c, "/"c) = "" Then e.Value = DBNull.Value
    End Sub

End Class
