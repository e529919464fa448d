Partial Public Class Facture_avoir_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the new credit note header and reloads the notes; the new one, added last, stays
    ''' current.
    ''' </summary>
    Private Sub sauv_ligne()
        ' Validate pushes any pending edit from the bound controls into the header row and EndEdit
        ' commits it, so Update sends the new note to the database. On failure the message is
        ' shown and the reload below is skipped.
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' The list is refilled for Demmarage_Form.ex and pdoc, so the saved header comes back with
        ' the values stored in the database, including its mvt_idf.
        Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
        MouvementsBindingSource.MoveLast()
    End Sub

    ''' <summary>
    ''' Moves ExerciceBindingSource to the row whose ex matches Demmarage_Form.ex, as a side effect.
    ''' Returns True after a message when that row's cloture flag is set. Callers stop on True.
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
    ''' Another note is shown read-only with its lines, totals and client; Modifier opens it again.
    ''' </summary>
    Private Sub MouvementsBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles MouvementsBindingSource.PositionChanged
        ' Nothing happens while ok_combo is False, or when no note is current, because Current
        ' would have no row to read.
        If ok_combo = False Then Exit Sub
        If MouvementsBindingSource.Position = -1 Then Exit Sub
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
        mp_ComboBox.Enabled = False
        cheque_TextBox.Enabled = False
        choix_BL.Enabled = False
        Date_BonMaskedTextBox1.Enabled = False
        ' Printing is offered only in this read-only state. Modifier_Button_Click turns it off
        ' again.
        Imp_feuille_invButton.Enabled = True
        ' The lines and totals of the newly current note are loaded by its mvt_idf. When
        ' idf_client is DBNull, Un_client is not refilled and keeps whatever it held before.
        Dim idmvt As Integer = MouvementsBindingSource.Current("mvt_idf")
        Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, idmvt)
        Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, idmvt)
        If Not IsDBNull(MouvementsBindingSource.Current("idf_client")) Then
            Un_clientTableAdapter.Fill(Me.DataSet_tiers.Un_client, MouvementsBindingSource.Current("idf_client"))
        End If
    End Sub

    Private Sub MouvementsDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles MouvementsDataGridView.DoubleClick
        TabControl1.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' The typed text passes through EchapperLike, and each quote is doubled so it cannot close the
    ''' string literal. The % on both sides match it anywhere in num_Bon. Setting Filter replaces
    ''' any date filter set from RechDateMaskedTextBox.
    ''' </summary>
    Private Sub RechNBonTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechNBonTextBox.TextChanged
        MouvementsBindingSource.Filter = "num_Bon like '%" & EchapperLike(RechNBonTextBox.Text).Replace("'", "''") & "%'"
    End Sub

    Private Sub RechDateMaskedTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechDateMaskedTextBox.TextChanged
        ' A full date keeps the notes of that day; an incomplete one shows them all.
        If IsDate(RechDateMaskedTextBox.Text) Then
            ' DataView expressions read dates between # signs in month/day/year order, so the
            ' typed date is written with the invariant culture whatever the user's locale. For
            ' example, 5 March 2017 becomes #03/05/2017#.
            MouvementsBindingSource.Filter = "date_bon = #" & CDate(RechDateMaskedTextBox.Text).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
        Else
            MouvementsBindingSource.RemoveFilter()
        End If
    End Sub

    ''' <summary>
    ''' Adds the current product of Etat_Stock_PFBindingSource as a line of the current note. Column
    ''' defaults are set first so AddNew creates a row already filled. The line is then saved at
    ''' once and read back.
    ''' </summary>
    Private Sub Button_Inserer_Click(sender As Object, e As EventArgs) Handles Button_Inserer.Click, ProduitDataGridView.DoubleClick
        ' A line needs a header to take its mvt_idf from.
        If MouvementsBindingSource.Count = 0 Then
            MsgBox("Vouliez créer le bon avant de saisie les articles.")
            Exit Sub
        End If
        If Etat_Stock_PFBindingSource.Position = -1 Then Exit Sub
        With Me.Renvora2017DataSet.Mouvements_Detail
            ' AddNew copies DefaultValue from the table's columns into the new row. These defaults
            ' remain set after this method, so choix_BL_Click overwrites every one of them before
            ' adding its own rows.
            .mvt_idfColumn.DefaultValue = MouvementsBindingSource.Current("mvt_idf")
            .prix_achatColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("cout_revient")
            .idf_prodColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("idf_prod")
            .libelle_prodColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("libelle_prod")
            .taux_tvaColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("taux_tva")
            ' Discount, quantities and montant start at 0 and colisage at 1. The quantity is typed
            ' in the line grid afterwards.
            .taux_remiseColumn.DefaultValue = 0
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
            ' EndEdit commits the new DataRowView to the table so Update sees it. If this fails,
            ' the message is shown and the save below still runs.
            CType(Me.Mouvements_DetailBindingSource.AddNew(), DataRowView).EndEdit()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' This is the index of the new row, which is last before the refill. With 3 earlier lines,
        ' Count is 4 and pos is 3.
        Dim pos As Integer = Mouvements_DetailBindingSource.Count - 1
        Try
            Me.Validate()
            Me.Mouvements_DetailBindingSource.EndEdit()
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' The saved line is read back with the number the database gave it, so later edits update it.
        Mouvements_DetailTableAdapter.Fill(Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
        Mouvements_DetailBindingSource.Position = pos
        ' The totals depend on the lines, so they are reloaded after every insertion.
        Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
        ' CurrentRow is Nothing when the grid has no rows. Otherwise focus goes to the third cell
        ' of that row, ready for typing.
        If Mouvements_DetailDataGridView.CurrentRow IsNot Nothing Then
            Mouvements_DetailDataGridView.CurrentCell = Mouvements_DetailDataGridView.CurrentRow.Cells(2)
            Mouvements_DetailDataGridView.Select()
        End If
    End Sub

    ''' <summary>
    ''' Commits and saves every pending line change, deletions included. It then reloads totals,
    ''' lines and stock for the current note, keeping the grid on the same line index. The delete,
    ''' cell-change and invoice-copy handlers all end here.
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
        ' The reload needs the current note's mvt_idf. Without a current note, the save above
        ' stands and nothing is refreshed.
        If MouvementsBindingSource.Position = -1 Then Exit Sub
        Dim pos As Integer = Mouvements_DetailBindingSource.Position
        ' Errors during the reload are ignored, so the position below is restored either way.
        Try
            Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
            Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
            Etat_Stock_PFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_PF)
        Catch ex As Exception
        End Try
        ' If pos is past the end after a deletion, the currency manager clamps it to the last
        ' line.
        Mouvements_DetailBindingSource.Position = pos
    End Sub

    Private Sub supp_lignes_Button_Click(sender As Object, e As EventArgs) Handles supp_lignes_Button.Click
        If Mouvements_DetailBindingSource.Count = 0 Then Exit Sub
        ' A YesNo box has only these two answers, so anything but No goes ahead.
        If MsgBox("voulez vous supprimer ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            ' If the removal fails, the message is shown and the save below still runs.
            Mouvements_DetailBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        sauv_lignes_Button_Click(sender, e)
    End Sub

    Private Sub Mouvements_DetailDataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles Mouvements_DetailDataGridView.CellValueChanged
        ' Valider_Button.Enabled serves as the editing-mode flag throughout this form. Cell
        ' changes made while the note is read-only are therefore never saved from here.
        If ok_combo = False Or Valider_Button.Enabled = False Then Exit Sub
        ' sauv_lignes_Button_Click refills Etat_Stock_PF, which moves the product selection, so
        ' its position is kept here and put back afterwards.
        Dim pos As Integer = Etat_Stock_PFBindingSource.Position
        ' Posted, so that the grid ends its edit before the lines are saved and reloaded.
        Me.BeginInvoke(New MethodInvoker(Sub()
                                            sauv_lignes_Button_Click(sender, e)
                                            Etat_Stock_PFBindingSource.Position = pos
                                        End Sub))
    End Sub

    Private Sub Mouvements_DetailDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles Mouvements_DetailDataGridView.KeyUp
        ' Enter on a line sends focus back to the product search box with its text selected, so
        ' the next product can be typed straight away.
        If e.KeyCode = Keys.Enter Then
            RechTextBox.Select()
            RechTextBox.SelectAll()
        End If
    End Sub

    Private Sub RechTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles RechTextBox.KeyUp
        If ok_combo = False Then Exit Sub
        ' When the search leaves a single product, focus jumps to the product grid at once. Up and
        ' Down also hand focus over to it.
        If Etat_Stock_PFBindingSource.Count = 1 Then ProduitDataGridView.Select()
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then ProduitDataGridView.Select()
    End Sub

    Private Sub ProduitDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles ProduitDataGridView.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Enter has already moved the grid one row down.
            Etat_Stock_PFBindingSource.MovePrevious()
            ' Button_Inserer_Click does not read sender or e, so passing the key event through is
            ' harmless.
            Button_Inserer_Click(sender, e)
        End If
    End Sub

    Private Sub Modifier_Button_Click(sender As Object, e As EventArgs) Handles Modifier_Button.Click
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        If exercice_clos() Then Exit Sub
        ' Editing is refused only when all three conditions hold: modifier_Bon is False, gerant is
        ' False, and the note's date_bon differs from Demmarage_Form.dj. VB's And evaluates all
        ' three operands, so Un_utilisateurBindingSource must have a current row.
        If Un_utilisateurBindingSource.Current("modifier_Bon") = False And Un_utilisateurBindingSource.Current("gerant") = False _
                    And MouvementsBindingSource.Current("date_bon") <> Demmarage_Form.dj Then
            MsgBox("Opération n'est pas autoriser ! contacter votre Gérant")
            Exit Sub
        End If
        ' Focus goes to the product search so that entry can resume at once.
        RechTextBox.Select()
        Modifier_Button.Enabled = False
        Valider_Button.Enabled = True
        Button_Inserer.Enabled = True
        Mouvements_DetailDataGridView.Enabled = True
        ProduitDataGridView.Enabled = True
        Nouveau_Button.Enabled = False
        Button2.Enabled = True
        Button5.Enabled = True
        mp_ComboBox.Enabled = True
        cheque_TextBox.Enabled = True
        choix_BL.Enabled = True
        sauv_lignes_Button.Enabled = True
        supp_lignes_Button.Enabled = True
        Imp_feuille_invButton.Enabled = False
    End Sub

    ''' <summary>
    ''' Deletes the whole current note after the year check, a rights check on supprimer_Bon and a
    ''' confirmation. Valider_Button_Click also comes here for a note with no lines.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click, ToolStripButton6.Click
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        If exercice_clos() Then Exit Sub
        If Un_utilisateurBindingSource.Current("supprimer_Bon") = False And Un_utilisateurBindingSource.Current("gerant") = False _
                    And MouvementsBindingSource.Current("date_bon") <> Demmarage_Form.dj Then
            MsgBox("Opération n'est pas autoriser ! contacter votre Gérant")
            Exit Sub
        End If
        ' When Valider_Button_Click calls this for an empty note, answering No keeps that empty
        ' note.
        If MsgBox("voulez vous supprimer cette Facture ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            ' The row is removed from the binding first, and Update then sends the deletion. On
            ' failure the message appears, but the buttons below are still reset to browsing.
            MouvementsBindingSource.RemoveCurrent()
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Valider_Button.Enabled = False
        Modifier_Button.Enabled = True
        Nouveau_Button.Enabled = True
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        If exercice_clos() Then Exit Sub
        ' Remise_Bon opens seeded with the current net total and the previous discount. On OK, its
        ' TextBox2 holds the new discount.
        With Remise_Bon
            .net_payer = total_ventetextbox.Text
            .anc_remise = remise_bontextbox.Text
            If .ShowDialog() = DialogResult.OK Then
                ' CDec throws if TextBox2 does not hold a number, and this line is outside the
                ' Try.
                MouvementsBindingSource.Current("montant_remise") = CDec(.TextBox2.Text)
                Try
                    Me.Validate()
                    Me.MouvementsBindingSource.EndEdit()
                    Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
                Catch ex As Exception
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
            End If
        End With
        ' The totals are reloaded even when the dialog is cancelled.
        Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Etat_Stock_PFBindingSource.Count = 0 Then Exit Sub
        ' Produit_Form opens modally on the current product, at its second tab.
        With Produit_Form
            .pprd_idf = Etat_Stock_PFBindingSource.Current("idf_prod")
            .TabControl1.SelectedIndex = 1
            .ShowDialog()
        End With
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        With Reglement_Client_Form
            .pdoc_val = pdoc
            .pcli_idf = MouvementsBindingSource.Current("idf_client")
            .pmov_idf = MouvementsBindingSource.Current("mvt_idf")
            ' FormatNumber rounds to two decimals and adds group separators, which CDec reads back
            ' in the current culture. With comma grouping and point decimals, 1234.567 becomes
            ' "1,234.57", then 1234.57.
            .pmontant = CDec(FormatNumber(TextBox7.Text, 2))
            .Show()
        End With
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        Dim id_client As Integer = MouvementsBindingSource.Current("idf_client")
        ' Show comes first, so the form's Load handler has run before Find searches its
        ' ClientBindingSource. Find returns -1 for a client it does not hold.
        Fiche_credir_client_Form.Show()
        Fiche_credir_client_Form.ClientBindingSource.Position = Fiche_credir_client_Form.ClientBindingSource.Find("idf_client", id_client)
    End Sub

    Private Sub Imp_feuille_invButton_Click(sender As Object, e As EventArgs) Handles Imp_feuille_invButton.Click, ToolStripButton5.Click
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        ' Closing an open Facture_Form first makes Show open it again with the new pmov and par2,
        ' instead of bringing the old one forward.
        If Facture_Form.Visible Then Facture_Form.Close()
        Facture_Form.pmov = MouvementsBindingSource.Current("mvt_idf")
        Facture_Form.par2 = "FACTURE D'AVOIR"
        Facture_Form.Show()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Only a gerant user may unlock the date field.
        If Un_utilisateurBindingSource.Current("gerant") = False Then
            MsgBox("Opération n'est pas autorisé ! contacter votre Gérant")
            Exit Sub
        End If
        Date_BonMaskedTextBox1.Enabled = True
        Date_BonMaskedTextBox1.ReadOnly = False
        Date_BonMaskedTextBox1.Select()
    End Sub

    ''' <summary>
    ''' Changes the client of the note being entered.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        If MouvementsBindingSource.Count = 0 Or Valider_Button.Enabled = False Then Exit Sub
        ' Cancelling the dialog, or confirming with no client selected, leaves the note unchanged.
        ' Un_client is reloaded from the row's new idf_client even if the save fails.
        If Liste_des_clients_Form.ShowDialog() = DialogResult.OK AndAlso Liste_des_clients_Form.Liste_des_clientsBindingSource.Position <> -1 Then
            MouvementsBindingSource.Current("idf_client") = Liste_des_clients_Form.Liste_des_clientsBindingSource.Current("idf_client")
            Try
                Me.Validate()
                Me.MouvementsBindingSource.EndEdit()
                Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Un_clientTableAdapter.Fill(Me.DataSet_tiers.Un_client, MouvementsBindingSource.Current("idf_client"))
        End If
    End Sub

    ''' <summary>
    ''' Credit note against an invoice of the client (Liste_Factures_Form): its lines are copied at
    ''' their invoiced quantity and price, and can then be corrected.
    ''' </summary>
    Private Sub choix_BL_Click(sender As Object, e As EventArgs) Handles choix_BL.Click
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        If Liste_Factures_Form.ShowDialog() = DialogResult.OK AndAlso Liste_Factures_Form.Liste_FacturesBindingSource.Position <> -1 Then
            ' idfc is the chosen invoice's mvt_idf. Its N_FACT is written into this note's
            ' Observation.
            Dim idfc As Integer = Liste_Factures_Form.Liste_FacturesBindingSource.Current("mvt_idf")
            MouvementsBindingSource.Current("Observation") = "Avoir sur Facture N° " & Liste_Factures_Form.Liste_FacturesBindingSource.Current("N_FACT").ToString
            Dim idmvt As Integer = MouvementsBindingSource.Current("mvt_idf")
            ' The Detail_BL lines of the chosen invoice are loaded as the source of the copy.
            Detail_BLTableAdapter.Connection = Demmarage_Form.con
            Detail_BLTableAdapter.Fill(Me.DataSet_Divers.Detail_BL, idfc)
            ' Each pass moves Detail_BLBindingSource to row i so that Current reads that line.
            ' With no lines, the loop is skipped and only the save runs.
            For i As Integer = 0 To Detail_BLBindingSource.Count - 1
                Detail_BLBindingSource.Position = i
                With Me.Renvora2017DataSet.Mouvements_Detail
                    .mvt_idfColumn.DefaultValue = idmvt
                    .prix_achatColumn.DefaultValue = Detail_BLBindingSource.Current("prix_achat")
                    .idf_prodColumn.DefaultValue = Detail_BLBindingSource.Current("idf_prod")
                    .libelle_prodColumn.DefaultValue = Detail_BLBindingSource.Current("libelle_prod")
                    .taux_tvaColumn.DefaultValue = Detail_BLBindingSource.Current("taux_tva")
                    .taux_remiseColumn.DefaultValue = Detail_BLBindingSource.Current("taux_remise")
                    ' The invoiced Qtite becomes nbr_carton, and nbr_unite starts at 0. For
                    ' example, an invoice line of 5 at prix_vente 100 gives a credit line of 5
                    ' cartons at 100.
                    .nbr_cartonColumn.DefaultValue = Detail_BLBindingSource.Current("Qtite")
                    .nbr_uniteColumn.DefaultValue = 0
                    .montantColumn.DefaultValue = 0
                    .colisageColumn.DefaultValue = 1
                    .exColumn.DefaultValue = Demmarage_Form.ex
                    .code_docColumn.DefaultValue = pdoc
                    .prix_venteColumn.DefaultValue = Detail_BLBindingSource.Current("prix_vente")
                    ' NewRow takes the column defaults just set, and Rows.Add puts the row
                    ' straight into the table, with no AddNew or EndEdit.
                    .Rows.Add(.NewRow())
                End With
            Next
            ' sauv_lignes_Button_Click updates Mouvements_Detail only. The Observation set above
            ' stays pending in the header row until the next update of Mouvements.
            sauv_lignes_Button_Click(sender, e)
        End If
        ' Disposing the form means the next use of Liste_Factures_Form creates a new instance,
        ' with a freshly loaded list.
        Liste_Factures_Form.Dispose()
    End Sub

End Class
