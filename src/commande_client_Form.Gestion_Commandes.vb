Partial Public Class commande_client_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clearing ok_combo makes PositionChanged, the search KeyUp handler and the list filters do
    ''' nothing once the form has closed.
    ''' </summary>
    Private Sub commande_client_Form_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ok_combo = False
    End Sub

    Private Sub commande_client_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Client orders: code CC, delivered (livrer) once turned into a delivery note.
        pdoc = "CC"
        ' Every adapter is given the shared connection from Demmarage_Form before it is filled.
        ' The adapters filled later, per order, only get their connection here.
        ExerciceTableAdapter.Connection = Demmarage_Form.con
        ExerciceTableAdapter.Fill(Me.Renvora2017DataSet.Exercice)
        ProduitTableAdapter.Connection = Demmarage_Form.con
        ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)
        ClientTableAdapter.Connection = Demmarage_Form.con
        ClientTableAdapter.Fill(Me.Renvora2017DataSet.client)
        Etat_Stock_PFTableAdapter.Connection = Demmarage_Form.con
        Etat_Stock_PFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_PF)
        Mouvements_DetailTableAdapter.Connection = Demmarage_Form.con
        Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        Un_clientTableAdapter.Connection = Demmarage_Form.con
        Dernier_bonTableAdapter.Connection = Demmarage_Form.con
        Commandes_activesTableAdapter.Connection = Demmarage_Form.con
        Un_utilisateurTableAdapter.Connection = Demmarage_Form.con
        ' The single user row loaded here holds the rights that Modifier and Button2 read:
        ' modifier_Bon, supprimer_Bon and gerant.
        Un_utilisateurTableAdapter.Fill(Me.DataSet_tiers.un_utilisateur, Demmarage_Form.pidf_user)
        ' sous_total is computed in the DataSet for each line, with tax added and the line
        ' discount taken off. For example, 4 cartons at 250 with 19 % VAT and 10 % discount give 4
        ' × 250 × 1.19 × 0.9 = 1071.
        Renvora2017DataSet.Mouvements_Detail.sous_totalColumn.Expression = "nbr_carton  * (Prix_Vente * (1 + taux_tva / 100) * (1-Taux_Remise / 100))"

        ' The flag is raised before the orders are filled and filtered, so the position moves
        ' those steps cause run PositionChanged.
        ok_combo = True
        MouvementsTableAdapter.Connection = Demmarage_Form.con
        MouvementsTableAdapter.Fill(Me.DataSet_tiers.Mouvements)
        ' The filter is applied before MoveLast, so the last order shown is the last one that
        ' passes the filter. PositionChanged is then called directly, because MoveLast raises no
        ' event when the position does not change.
        filtre()
        If MouvementsBindingSource.Count > 0 Then
            MouvementsBindingSource.MoveLast()
            MouvementsBindingSource_PositionChanged(sender, e)
        End If

        ' The form opens read-only. Modifier is available only when at least one order is listed.
        Nouveau_Button.Enabled = True
        Valider_Button.Enabled = False
        Modifier_Button.Enabled = MouvementsBindingSource.Count > 0
        Button_Inserer.Enabled = False
        Mouvements_DetailDataGridView.Enabled = False
        ProduitDataGridView.Enabled = False
        sauv_lignes_Button.Enabled = False
        supp_lignes_Button.Enabled = False
        Button2.Enabled = False
        Button5.Enabled = False
        TextBox9.Enabled = False
        date_Livraison_MaskedTextBox.Enabled = False
        Date_BonMaskedTextBox1.Enabled = False
    End Sub

    ''' <summary>
    ''' The list shows the orders of the exercise; without "Afficher Tous les commandes" only the
    ''' orders not delivered yet.
    ''' </summary>
    Private Sub filtre()
        ' Every filter keeps only this document code and the current exercise. The other criteria
        ' are added with "and", so each one narrows the list.
        Dim f As String = "code_doc = '" & pdoc & "' and ex = '" & Demmarage_Form.ex & "'"
        ' A null livrer counts as not delivered, the same rule PositionChanged uses for its label.
        If testCheckBox.Checked = False Then f &= " and (livrer = false or livrer is null)"
        ' The search text goes through EchapperLike and then has its quotes doubled, so it stays
        ' inside the quoted literal. Typing 12 adds " and num_Bon like '%12%'", which matches the
        ' number anywhere.
        If RechNBonTextBox.Text <> "" Then f &= " and num_Bon like '%" & EchapperLike(RechNBonTextBox.Text).Replace("'", "''") & "%'"
        Dim d As Date
        ' The date criterion is added only when the mask is full and the text parses in the
        ' current culture. A partly typed date therefore drops the criterion rather than failing.
        If RechDateMaskedTextBox.MaskCompleted AndAlso Date.TryParse(RechDateMaskedTextBox.Text, d) Then
            ' The date is written month first in the invariant culture and between # signs, the
            ' form DataView expressions read as a date, whatever the local format.
            f &= " and date_bon = #" & d.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
        End If
        ' Setting Filter can change the current row, which runs PositionChanged and locks the
        ' form.
        MouvementsBindingSource.Filter = f
    End Sub

    ''' <summary>
    ''' Saves the order headers, then refills them so rows written to the database come back with
    ''' their database values, such as mvt_idf.
    ''' </summary>
    Private Sub sauv_ligne()
        Dim pos As Integer = MouvementsBindingSource.Position
        ' A note just added (AddNew) is committed and kept as the current one, even if the list's
        ' grid has moved the current row meanwhile.
        For i As Integer = 0 To MouvementsBindingSource.Count - 1
            ' A row still pending from AddNew must be committed with EndEdit, or Update would not
            ' send it.
            If CType(MouvementsBindingSource(i), DataRowView).IsNew Then
                CType(MouvementsBindingSource(i), DataRowView).EndEdit()
                pos = i
            End If
        Next
        ' If the save fails, the method stops before the refill, so unsaved edits stay in the
        ' table.
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.DataSet_tiers.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Me.MouvementsTableAdapter.Fill(Me.DataSet_tiers.Mouvements)
        ' The position is restored by index into the refilled, filtered list.
        MouvementsBindingSource.Position = pos
    End Sub

    ''' <summary>
    ''' Returns True, after telling the user, when the current exercise is closed. Nouveau,
    ''' Modifier, Button2 and Button5 stop on True.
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
    ''' Read-only state shown for a finished or just-selected order. Only Nouveau, Modifier and
    ''' printing stay available.
    ''' </summary>
    Private Sub verrouiller()
        Modifier_Button.Enabled = True
        Valider_Button.Enabled = False
        Button_Inserer.Enabled = False
        Mouvements_DetailDataGridView.Enabled = False
        ProduitDataGridView.Enabled = False
        sauv_lignes_Button.Enabled = False
        supp_lignes_Button.Enabled = False
        Nouveau_Button.Enabled = True
        Button2.Enabled = False
        Button5.Enabled = False
        TextBox9.Enabled = False
        date_Livraison_MaskedTextBox.Enabled = False
        Date_BonMaskedTextBox1.Enabled = False
        Imp_feuille_invButton.Enabled = True
    End Sub

    ''' <summary>
    ''' Loads the lines, totals and client of the order that has become current, and shows whether
    ''' it is delivered.
    ''' </summary>
    Private Sub MouvementsBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles MouvementsBindingSource.PositionChanged
        If ok_combo = False Then Exit Sub
        If MouvementsBindingSource.Position = -1 Then Exit Sub
        ' Another order is shown read-only; Modifier opens it again.
        verrouiller()
        ' mvt_idf keys both the detail lines and the totals query.
        Dim idmvt As Integer = MouvementsBindingSource.Current("mvt_idf")
        Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, idmvt)
        Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, idmvt)
        ' The client is reloaded only when the order has one.
        If Not IsDBNull(MouvementsBindingSource.Current("idf_client")) Then
            Un_clientTableAdapter.Fill(Me.DataSet_tiers.Un_client, MouvementsBindingSource.Current("idf_client"))
        End If
        If Not IsDBNull(MouvementsBindingSource.Current("livrer")) AndAlso MouvementsBindingSource.Current("livrer") = True Then
            etat_commande.Text = "Commande Livrée"
        Else
            etat_commande.Text = "Commande non Livrée"
        End If
    End Sub

    ''' <summary>
    ''' Creates an order for a client picked in a dialog, saves it at once so it gets its mvt_idf,
    ''' and then opens it for entry.
    ''' </summary>
    Private Sub Nouveau_Button_Click(sender As Object, e As EventArgs) Handles Nouveau_Button.Click
        If exercice_clos() Then Exit Sub
        ' An order needs a client.
        If ClientBindingSource.Count = 0 Then
            MsgBox("Ajouter au moin un Client !")
            Exit Sub
        End If
        ' The dialog must return OK with a client selected; otherwise no order is created.
        If Liste_des_clients_Form.ShowDialog() <> DialogResult.OK Then Exit Sub
        If Liste_des_clients_Form.Liste_des_clientsBindingSource.Position = -1 Then
            MsgBox("Ajouter au moin un Client !")
            Exit Sub
        End If
        Dim id_client As Integer = Liste_des_clients_Form.Liste_des_clientsBindingSource.Current("idf_client")
        Dim num As String = "000001"
        ' The last number is read again for this document code and exercise, so orders saved since
        ' the form loaded are counted.
        Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
        If DataSet_tiers.dernier_bon.Count > 0 AndAlso DataSet_tiers.dernier_bon(0).Isnum_bonNull = False Then
            ' Val reads the number and 1 is added, then the result is padded to six digits:
            ' "000099" gives 100, which becomes "000100". PadLeft never shortens, so past 999999
            ' the number has seven digits.
            num = Int(Val(DataSet_tiers.dernier_bon(0).num_bon) + 1).ToString.PadLeft(6, "0")
        End If
        ' These defaults are set before AddNew so the new row takes them. They stay on the columns
        ' for any later AddNew on this table.
        With DataSet_tiers.Mouvements
            .num_BonColumn.DefaultValue = num
            .idf_clientColumn.DefaultValue = id_client
            .exColumn.DefaultValue = Demmarage_Form.ex
            .date_bonColumn.DefaultValue = Demmarage_Form.dj
            .date_liv_cmdColumn.DefaultValue = Demmarage_Form.dj
            .idf_userColumn.DefaultValue = Demmarage_Form.pidf_user
            .code_docColumn.DefaultValue = pdoc
            .montant_remiseColumn.DefaultValue = 0
            .Total_BonColumn.DefaultValue = 0
            .montant_timbreColumn.DefaultValue = 0
            .Total_HTColumn.DefaultValue = 0
            .Total_TVAColumn.DefaultValue = 0
            ' With livrer False, the new order passes the default "not delivered" filter and stays
            ' listed.
            .validerColumn.DefaultValue = False
            .reglerColumn.DefaultValue = False
            .livrerColumn.DefaultValue = False
        End With
        Try
            MouvementsBindingSource.AddNew()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The new row is committed and written here. The refill inside sauv_ligne gives it its
        ' database mvt_idf, which the lines inserted later depend on.
        sauv_ligne()
        MouvementsBindingSource.MoveLast()
        ' The client is loaded explicitly, because MoveLast may not raise PositionChanged.
        Un_clientTableAdapter.Fill(Me.DataSet_tiers.Un_client, id_client)
        total_ventetextbox.Text = FormatNumber(0, 2)
        remise_bontextbox.Text = FormatNumber(0, 2)
        remise_produitTextBox.Text = FormatNumber(0, 2)
        TextBox7.Text = FormatNumber(0, 2)
        RechTextBox.Select()
        ' The entry controls are enabled after MoveLast, since the PositionChanged it may raise
        ' calls verrouiller and would disable them.
        Modifier_Button.Enabled = False
        Valider_Button.Enabled = True
        Button_Inserer.Enabled = True
        Mouvements_DetailDataGridView.Enabled = True
        ProduitDataGridView.Enabled = True
        Nouveau_Button.Enabled = False
        Button2.Enabled = True
        Button5.Enabled = True
        TextBox9.Enabled = True
        date_Livraison_MaskedTextBox.Enabled = True
        sauv_lignes_Button.Enabled = True
        supp_lignes_Button.Enabled = True
        Imp_feuille_invButton.Enabled = False
        ' Switches to the entry tab.
        TabControl1.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Saves the lines, locks the form and copies the computed totals into the order, which is then
    ''' marked validated. An empty order is sent to deletion instead.
    ''' </summary>
    Private Sub Valider_Button_Click(sender As Object, e As EventArgs) Handles Valider_Button.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        ' The lines are saved first, so the totals query read back during the save includes the
        ' last edits.
        sauv_lignes_Button_Click(sender, e)
        verrouiller()
        Dim pos As Integer = MouvementsBindingSource.Position
        If Mouvements_DetailBindingSource.Count = 0 Then
            MsgBox("Attention, Impossible de valider un Bon vide !")
            ' An empty order goes through Button2, which still checks the rights and asks for
            ' confirmation before deleting.
            Button2_Click(sender, e)
            Exit Sub
        End If
        ' net_vente becomes total_Bon, tot_vente becomes total_ht, and total_tva_vente becomes
        ' total_tva. With no totals row, the order keeps its earlier totals.
        If Mouvement_toatl_busBindingSource.Count > 0 Then
            MouvementsBindingSource.Current("total_Bon") = Mouvement_toatl_busBindingSource.Current("net_vente")
            MouvementsBindingSource.Current("total_ht") = Mouvement_toatl_busBindingSource.Current("tot_vente")
            MouvementsBindingSource.Current("total_tva") = Mouvement_toatl_busBindingSource.Current("total_tva_vente")
        End If
        MouvementsBindingSource.Current("valider") = True
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.DataSet_tiers.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        MouvementsBindingSource.Position = pos
        ' The dashboard counts the active orders again.
        Commandes_activesTableAdapter.Fill(Me.DataSet_Divers.commandes_actives)
        If Commandes_activesBindingSource.Count > 0 Then
            Demmarage_Form.cmd_actives_Label.Text = "IL Y' a :  " + Commandes_activesBindingSource.Count.ToString + "  Commandes Active (s) "
            Demmarage_Form.cmd_actives_Label.ForeColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' Reopens the current order for entry, subject to the closed-exercise check and the user's
    ''' rights.
    ''' </summary>
    Private Sub Modifier_Button_Click(sender As Object, e As EventArgs) Handles Modifier_Button.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        If exercice_clos() Then Exit Sub
        ' Editing is refused only when all three conditions hold: no modifier_Bon right, not
        ' gerant, and an order dated other than today (dj). A user without the right can still
        ' edit orders dated today.
        If Un_utilisateurBindingSource.Current("modifier_Bon") = False And Un_utilisateurBindingSource.Current("gerant") = False _
                    And MouvementsBindingSource.Current("date_bon") <> Demmarage_Form.dj Then
            MsgBox("Opération n'est pas autoriser ! contacter votre Gérant")
            Exit Sub
        End If
        ' Focus goes to the product search with its text selected, so typing replaces the previous
        ' search.
        RechTextBox.Select()
        RechTextBox.SelectAll()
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
        TextBox9.Enabled = True
        date_Livraison_MaskedTextBox.Enabled = True
        Imp_feuille_invButton.Enabled = False
    End Sub

    ''' <summary>
    ''' Deletes the current order after the same kind of rights check as Modifier, here using
    ''' supprimer_Bon, and a confirmation.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        If exercice_clos() Then Exit Sub
        If Un_utilisateurBindingSource.Current("supprimer_Bon") = False And Un_utilisateurBindingSource.Current("gerant") = False _
                    And MouvementsBindingSource.Current("date_bon") <> Demmarage_Form.dj Then
            MsgBox("Opération n'est pas autoriser ! contacter votre Gérant")
            Exit Sub
        End If
        If MsgBox("voulez vous supprimer cette Commande ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            ' RemoveCurrent only marks the row as deleted in the DataSet. The Update below sends
            ' the delete to the database.
            MouvementsBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.DataSet_tiers.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Valider_Button.Enabled = False
        Modifier_Button.Enabled = True
        Nouveau_Button.Enabled = True
    End Sub

    ''' <summary>
    ''' Adds the product selected in the stock list as a new line of the current order, saves it and
    ''' moves the cursor to its quantity cell. A double-click on the product grid runs it too.
    ''' </summary>
    Private Sub Button_Inserer_Click(sender As Object, e As EventArgs) Handles Button_Inserer.Click, ProduitDataGridView.DoubleClick
        If MouvementsBindingSource.Count = 0 Then
            MsgBox("Vouliez créer le bon avant de saisie les articles.")
            Exit Sub
        End If
        ' A stock row must be selected; it supplies the line's product, label and cost price.
        If EtatStockPFBindingSource.Position = -1 Then Exit Sub
        With Me.Renvora2017DataSet.Mouvements_Detail
            .mvt_idfColumn.DefaultValue = MouvementsBindingSource.Current("mvt_idf")
            .prix_achatColumn.DefaultValue = EtatStockPFBindingSource.Current("cout_revient")
            .idf_prodColumn.DefaultValue = EtatStockPFBindingSource.Current("idf_prod")
            .libelle_prodColumn.DefaultValue = EtatStockPFBindingSource.Current("libelle_prod")
            .taux_remiseColumn.DefaultValue = 0
            ' A new line starts with zero cartons, so its sous_total is 0 until a quantity is
            ' typed.
            .taux_tvaColumn.DefaultValue = 0
            .nbr_cartonColumn.DefaultValue = 0
            .nbr_uniteColumn.DefaultValue = 0
            .montantColumn.DefaultValue = 0
            .colisageColumn.DefaultValue = 1
            .exColumn.DefaultValue = Demmarage_Form.ex
            .code_docColumn.DefaultValue = pdoc
            ' Category 2 (détail) takes the retail price, the others the wholesale price.
            If Un_clientBindingSource.Count > 0 AndAlso Not IsDBNull(Un_clientBindingSource.Current("idf_cat")) AndAlso Un_clientBindingSource.Current("idf_cat") = 2 Then
                .prix_venteColumn.DefaultValue = EtatStockPFBindingSource.Current("pu_ht_detail")
            Else
                .prix_venteColumn.DefaultValue = EtatStockPFBindingSource.Current("pu_ht_gros")
            End If
        End With
        Try
            ' AddNew followed by EndEdit commits the new row to the table, so Update inserts it.
            CType(Me.Mouvements_DetailBindingSource.AddNew(), DataRowView).EndEdit()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            Me.Validate()
            Me.Mouvements_DetailBindingSource.EndEdit()
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
            ' When the insert fails, the method stops before the refill and the totals refresh.
            Exit Sub
        End Try
        ' Read back so the new line has its number (nl) for the next saves.
        Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
        ' The last line is made current so the quantity cell of the new line can be selected
        ' below.
        Mouvements_DetailBindingSource.MoveLast()
        Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
        If Mouvements_DetailDataGridView.CurrentRow IsNot Nothing Then
            ' Cells(2) is the column where the quantity is typed.
            Mouvements_DetailDataGridView.CurrentCell = Mouvements_DetailDataGridView.CurrentRow.Cells(2)
            Mouvements_DetailDataGridView.Select()
        End If
    End Sub

    ''' <summary>
    ''' Writes all pending line changes, including deletions, then reloads the order's totals and
    ''' lines. Valider, supp_lignes and the client change all rely on it.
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
        ' With no current order there is nothing to refill.
        If MouvementsBindingSource.Position = -1 Then Exit Sub
        ' The selected line is kept by index across the refill.
        Dim pos As Integer = Mouvements_DetailBindingSource.Position
        ' Errors from these refills are swallowed, leaving the lines and totals as they were.
        Try
            Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
            Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
        Catch ex As Exception
        End Try
        Mouvements_DetailBindingSource.Position = pos
    End Sub

    ''' <summary>
    ''' Deletes the selected line after confirmation.
    ''' </summary>
    Private Sub supp_lignes_Button_Click(sender As Object, e As EventArgs) Handles supp_lignes_Button.Click
        If Mouvements_DetailBindingSource.Count = 0 Then Exit Sub
        If MsgBox("voulez vous supprimer ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            Mouvements_DetailBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The deletion reaches the database only through this save, which also refreshes the
        ' totals.
        sauv_lignes_Button_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Opens the Remise_Bon dialog with the order's sales total and current discount. On OK, the
    ''' amount it returns is saved as montant_remise.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        If exercice_clos() Then Exit Sub
        With Remise_Bon
            ' The text is converted to Decimal by the dialog's property, which also clears its
            ' rate field.
            .net_payer = total_ventetextbox.Text
            .anc_remise = remise_bontextbox.Text
            If .ShowDialog() = DialogResult.OK Then
                MouvementsBindingSource.Current("montant_remise") = CDec(.TextBox2.Text)
                Try
                    Me.Validate()
                    Me.MouvementsBindingSource.EndEdit()
                    Me.MouvementsTableAdapter.Update(Me.DataSet_tiers.Mouvements)
                Catch ex As Exception
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
            End If
        End With
        ' The totals are read again even when the dialog is cancelled.
        Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
    End Sub

    ''' <summary>
    ''' Opens the product form, modally, on its second tab for the selected stock product.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If EtatStockPFBindingSource.Count = 0 Then Exit Sub
        With Produit_Form
            .pprd_idf = EtatStockPFBindingSource.Current("idf_prod")
            .TabControl1.SelectedIndex = 1
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Opens the delivery notes, where "Commandes" takes the client's orders.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Bon_de_Livraison_Form.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        Dim id_client As Integer = MouvementsBindingSource.Current("idf_client")
        ' The client list is positioned after Show, once the credit form is open.
        Fiche_credir_client_Form.Show()
        Fiche_credir_client_Form.ClientBindingSource.Position = Fiche_credir_client_Form.ClientBindingSource.Find("idf_client", id_client)
    End Sub

    Private Sub Imp_feuille_invButton_Click(sender As Object, e As EventArgs) Handles Imp_feuille_invButton.Click, ToolStripButton5.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        ' pmov is set before Show so the print form knows which order to print. ToolStripButton5
        ' does the same.
        cmd_client_Form.pmov = MouvementsBindingSource.Current("mvt_idf")
        cmd_client_Form.Show()
    End Sub

    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        ' The toolbar delete reuses Button2 with its rights check and confirmation.
        Button2_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Changes the client of the order being entered.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' A client can be changed only while the order is open for entry, which is when Valider is
        ' enabled.
        If MouvementsBindingSource.Count = 0 Or Valider_Button.Enabled = False Then Exit Sub
        If Liste_des_clients_Form.ShowDialog() = DialogResult.OK AndAlso Liste_des_clients_Form.Liste_des_clientsBindingSource.Position <> -1 Then
            ' The lines typed are saved before the order is saved and refilled, as Valider does.
            sauv_lignes_Button_Click(sender, e)
            MouvementsBindingSource.Current("idf_client") = Liste_des_clients_Form.Liste_des_clientsBindingSource.Current("idf_client")
            ' The header is saved and refilled with the new client.
            sauv_ligne()
            Un_clientTableAdapter.Fill(Me.DataSet_tiers.Un_client, MouvementsBindingSource.Current("idf_client"))
            ' The order stays open for entry and validation, as Modifier opens it.
            Modifier_Button_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Products are matched on their label or their reference, anywhere in the text. Quotes are
    ''' doubled as in filtre.
    ''' </summary>
    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        Dim r As String = "%" & EchapperLike(RechTextBox.Text).Replace("'", "''") & "%"
        EtatStockPFBindingSource.Filter = "libelle_prod like '" & r & "' or ref_prod like '" & r & "'"
    End Sub

    Private Sub RechTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles RechTextBox.KeyUp
        If ok_combo = False Then Exit Sub
        ' When a single product matches, or an arrow key is pressed, focus moves to the product
        ' grid so the product can be picked with the keyboard.
        If EtatStockPFBindingSource.Count = 1 Then ProduitDataGridView.Select()
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then ProduitDataGridView.Select()
    End Sub

    Private Sub RechNBonTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechNBonTextBox.TextChanged, RechDateMaskedTextBox.TextChanged, testCheckBox.CheckedChanged
        ' A single handler serves the number box, the date box and the checkbox. The ok_combo
        ' guard keeps it from filtering during load or after close.
        If ok_combo Then filtre()
    End Sub

    Private Sub RechDateMaskedTextBox_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles RechDateMaskedTextBox.MaskInputRejected
        ' A rejected keystroke in the date mask also reapplies the filter.
        If ok_combo Then filtre()
    End Sub

    Private Sub DataGridView1_DoubleClick(sender As Object, e As EventArgs) Handles DataGridView1.DoubleClick
        ' Double-clicking an order opens the entry tab.
        TabControl1.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' These empty DataError handlers stop the grids from showing their default error dialog when a
    ''' cell value cannot be shown or parsed.
    ''' </summary>
    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError

    End Sub

    Private Sub MouvementsDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles MouvementsDataGridView.DataError

    End Sub

    Private Sub ProduitDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ProduitDataGridView.DataError

    End Sub

    Private Sub Mouvements_DetailDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Mouvements_DetailDataGridView.DataError

    End Sub

End Class
