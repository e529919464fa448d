' Runs line entry for a goods receipt: the receipt header is the current row of
' MouvementsBindingSource, and its lines are Mouvements_Detail rows keyed by that header's
' mvt_idf. Inserting a product sets the detail table's column defaults from the selected product
' and the header, then adds, saves and reloads the lines and totals. Grid edits, line deletions
' and the save button all go through sauv_lignes_Button_Click, which saves, reloads and restores
' the position. Moving to another receipt locks the editing controls and reloads that receipt's
' data; Modifier_Button unlocks them once the exercice is open and the user is allowed to change
' the receipt.
Partial Public Class Bon_de_Réception1_Form
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Opens Reglement_Fournisseur_Form for the current receipt, passing the document code, its
    ''' supplier, its mvt_idf and a pmontant of 0. It does this only when a receipt exists and the
    ''' current exercice is not closed.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        Dim x As Integer
        ' Find returns the index of the exercice row whose ex equals Demmarage_Form.ex, and moving
        ' to that index makes it Current so its cloture flag can be read.
        x = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = x
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If
        If MouvementsBindingSource.Count <= 0 Then Exit Sub
        With Reglement_Fournisseur_Form
            .pdoc_val = pdoc
            .pfour_idf = MouvementsBindingSource.Current("idf_four")
            .pmov_idf = MouvementsBindingSource.Current("mvt_idf")

            .pmontant = 0
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Double-clicking the product grid runs the same insert as the button.
    ''' </summary>
    Private Sub Button_Inserer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProduitDataGridView.DoubleClick, Button_Inserer.Click
        If MouvementsBindingSource.Count = 0 Then
            MsgBox("Vouliez créer le bon avant de saisie les articles.")
            Exit Sub
        End If
        If Produit_matiereBindingSource.Current Is Nothing Then Exit Sub
        If bis = True Then Me.ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)
        ' AddNew below builds its row from these DefaultValue settings. The new line therefore
        ' gets the header's mvt_idf, the product's id, label and purchase price (used for both
        ' prix_achat and PMP), zero quantities and amounts, and a colisage of 1.
        With Renvora2017DataSet.Mouvements_Detail
            .mvt_idfColumn.DefaultValue = MouvementsBindingSource.Current("mvt_idf")
            .prix_achatColumn.DefaultValue = Produit_matiereBindingSource.Current("pu_achat")
            .idf_prodColumn.DefaultValue = Produit_matiereBindingSource.Current("idf_prod")
            .libelle_prodColumn.DefaultValue = Produit_matiereBindingSource.Current("libelle_prod")

            ' When the format_deux preference is on, every inserted line gets a taux_tva of 0
            ' whatever rate the product has.
            If PreferencesBindingSource.Current("format_deux") = True Then
                .taux_tvaColumn.DefaultValue = 0
            Else
                .taux_tvaColumn.DefaultValue = Produit_matiereBindingSource.Current("taux_tva")
            End If
            .taux_remiseColumn.DefaultValue = 0
            .nbr_cartonColumn.DefaultValue = 0
            .nbr_uniteColumn.DefaultValue = 0
            .montantColumn.DefaultValue = 0
            .colisageColumn.DefaultValue = 1
            .prix_venteColumn.DefaultValue = 0
            .exColumn.DefaultValue = Demmarage_Form.ex
            .code_docColumn.DefaultValue = pdoc
            .PMPColumn.DefaultValue = Produit_matiereBindingSource.Current("pu_achat")
        End With
        With Me
            Try
                .Mouvements_DetailBindingSource.AddNew()
                ' The new line is made current so that EndEdit below commits it.
                .Mouvements_DetailBindingSource.MoveLast()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' The position is kept because the Fill below rebuilds the table, and the new line
            ' must be found again afterwards.
            Dim position As Integer = .Mouvements_DetailBindingSource.Position
            Try
                ' Validate pushes any pending control edit, EndEdit commits the row and Update
                ' writes it. If any of these fails, the method stops before the reload.
                .Validate()
                .Mouvements_DetailBindingSource.EndEdit()
                .Mouvements_DetailTableAdapter.Update(.Renvora2017DataSet.Mouvements_Detail)
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
            ' Reloaded so the new line carries the nl the database gave it before it is edited.
            .Mouvements_DetailTableAdapter.Fill(.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
            .Mouvements_DetailBindingSource.Position = position
            ' The totals are refilled so they include the new line.
            .Mouvement_toatl_busTableAdapter.Fill(.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
        End With
        ' The current cell is set to the third column of the new line, so the user can type into
        ' it straight away.
        Me.MVT_detailDataGridView.CurrentCell = MVT_detailDataGridView.Rows(Mouvements_DetailBindingSource.Position).Cells(2)
        Me.MVT_detailDataGridView.Select()
    End Sub

    ''' <summary>
    ''' Saves all pending line changes, then reloads the lines, the receipt totals and the stock of
    ''' the selected product.
    ''' </summary>
    Private Sub sauv_lignes_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sauv_lignes_Button.Click

        Try
            Me.Validate()
            Me.Mouvements_DetailBindingSource.EndEdit()
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' The position is read after the save and put back after the reloads, because Fill resets
        ' it.
        Dim position As Integer = Mouvements_DetailBindingSource.Position
        Try
            mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
            Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
            ' The stock shown is for the product currently selected in the product list. Any
            ' failure in these reloads is ignored, and the position is still restored.
            Etat_Stock_MFTableAdapter.Fill(DataSet_Divers.Etat_Stock_MF, Produit_matiereBindingSource.Current("idf_prod"))
            Qtite_Stock.Text = "Qtité en Stock :  " & Etat_Stock_MFBindingSource.Current("Quantite_en_stock").ToString
        Catch ex As Exception
        End Try

        Mouvements_DetailBindingSource.Position = position

    End Sub


    Private Sub supp_lignes_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles supp_lignes_Button.Click
        If MsgBox("voulez vous supprimer  ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            Mouvements_DetailBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' RemoveCurrent only marks the row in the dataset. The save routine sends the deletion to
        ' the database and reloads the lines and totals.
        Call sauv_lignes_Button_Click(sender, e)
    End Sub


    Private Sub DataGridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MVT_detailDataGridView.CellValueChanged
        ' The product position is captured now and set back after the posted save, so the selected
        ' product is kept after the reloads.
        Dim m As Integer = Produit_matiereBindingSource.Position
        ' Posted, so that the grid ends its edit before the lines are saved and reloaded.
        Me.BeginInvoke(New MethodInvoker(Sub()
                                            Call sauv_lignes_Button_Click(sender, e)
                                            Produit_matiereBindingSource.Position = m
                                        End Sub))

    End Sub

    ''' <summary>
    ''' Acts only when ok_combo is set. Each move to another receipt returns the form to read-only
    ''' mode, and Modifier_Button is the way back into editing.
    ''' </summary>
    Private Sub MouvementsBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MouvementsBindingSource.PositionChanged
        If ok_combo = True Then
            Modifier_Button.Enabled = True

            Button_Inserer.Enabled = False
            N_fact_AchatTextBox.Enabled = False
            date_fact_MaskedTextBox.Enabled = False
            MVT_detailDataGridView.Enabled = False
            ProduitDataGridView.Enabled = False
            Valider_Button.Enabled = False
            sauv_lignes_Button.Enabled = False
            supp_lignes_Button.Enabled = False
            Nouveau_Button.Enabled = True
            Button2.Enabled = False
            Button5.Enabled = False
            Date_BonMaskedTextBox1.Enabled = False
            n_cmd.Enabled = False
            date_cmd.Enabled = False

            ' Position is -1 when the list is empty, and then nothing is reloaded.
            If MouvementsBindingSource.Position <> -1 Then

                Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
                Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
                Me.Un_fournisseurTableAdapter.Fill(Me.DataSet_tiers.un_fournisseur, MouvementsBindingSource.Current("idf_four"))
                ' The product list is narrowed to the current receipt's supplier, with the value
                ' written as a quoted literal. For example, an idf_four of 12 gives idf_four
                ' ='12'.
                Produit_matiereBindingSource.Filter = "idf_four ='" & MouvementsBindingSource.Current("idf_four").ToString & "'"
            End If
        End If
    End Sub

    Private Sub RechTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RechTextBox.KeyUp
        If ok_combo = True Then
            ' Focus moves to the product grid when the search leaves exactly one product, or when
            ' Up or Down is pressed.
            If Produit_matiereBindingSource.Count = 1 Then
                ProduitDataGridView.Select()
            End If
            'select Data
            If e.KeyValue = Keys.Up Or e.KeyValue = Keys.Down Then
                ProduitDataGridView.Select()
            End If
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Produit_matiereBindingSource.Count = 0 Then Exit Sub
        ' Opens Produit_Form modally on its second tab for the selected product.
        With Produit_Form
            .pprd_idf = Produit_matiereBindingSource.Current("idf_prod")
            .TabControl1.SelectedIndex = 1
            .ShowDialog()
        End With

    End Sub

    ''' <summary>
    ''' Unlocks editing of the current receipt, after checking that the exercice is open and that
    ''' the user has the right.
    ''' </summary>
    Private Sub Modifier_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Modifier_Button.Click
        Dim x As Integer = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = x
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If

        ' When youba is set, the product list is refilled once and the flag is cleared, so later
        ' clicks skip the reload.
        If youba = True Then
            Me.Produit_matiereTableAdapter.Fill(Me.DataSet_Divers.produit_matiere)
            youba = False
        End If
        If MouvementsBindingSource.Count = 0 Then Exit Sub

        ' Editing is refused only when all three hold: no modifier_Bon right, not gerant, and the
        ' receipt not dated dj. For example, a user without the right can still edit a receipt
        ' dated dj.
        If Un_utilisateurBindingSource.Current("modifier_Bon") = False And Un_utilisateurBindingSource.Current("gerant") = False _
                    And MouvementsBindingSource.Current("date_bon") <> Demmarage_Form.dj Then
            MsgBox("Opération n'est pas autoriser ! contacter votre Gérant")
            Exit Sub
        End If
        ' A receipt dated dj sets nouveau_bon and resets compt to 1.
        If MouvementsBindingSource.Current("date_bon") = Demmarage_Form.dj Then
            nouveau_bon = True
            compt = 1
        End If
        ' The search box gets focus with its text selected, so the next keystrokes replace the old
        ' search.
        RechTextBox.Select()
        RechTextBox.SelectAll()
        Valider_Button.Enabled = True
        Button_Inserer.Enabled = True
        N_fact_AchatTextBox.Enabled = True
        date_fact_MaskedTextBox.Enabled = True
        MVT_detailDataGridView.Enabled = True
        ProduitDataGridView.Enabled = True
        sauv_lignes_Button.Enabled = True
        supp_lignes_Button.Enabled = True
        Modifier_Button.Enabled = False
        Button2.Enabled = True
        Button5.Enabled = True
        n_cmd.Enabled = True
        date_cmd.Enabled = True
        Imp_BR.Enabled = False
    End Sub


    ''' <summary>
    ''' Deletes the current receipt under the same closed-exercice check and the same permission
    ''' rule as Modifier_Button, but with the supprimer_Bon right.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub

        Dim x As Integer
        x = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = x
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If
        If Un_utilisateurBindingSource.Current("supprimer_Bon") = False And Un_utilisateurBindingSource.Current("gerant") = False _
                       And MouvementsBindingSource.Current("date_bon") <> Demmarage_Form.dj Then
            MsgBox("Opération n'est pas autoriser ! contacter votre Gérant")
            Exit Sub
        End If

        If MsgBox("voulez vous supprimer cet enregistrement ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            MouvementsBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The save runs even when RemoveCurrent failed. Either way the buttons end up back in
        ' read-only mode.
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
        Valider_Button.Enabled = False
        Modifier_Button.Enabled = True
    End Sub

    ''' <summary>
    ''' Opens Remise_Bon with the current total and discount, and stores the confirmed discount in
    ''' montant_remise on the receipt.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub

        Dim x As Integer = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = x
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If
        With Remise_Bon
            .net_payer = total_ventetextbox.Text
            .anc_remise = remise_bontextbox.Text
            ' The totals are refilled after the dialog closes, even when it was cancelled, but not
            ' when the save fails.
            If .ShowDialog() = DialogResult.OK Then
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
            Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
        End With

    End Sub

    Private Sub RechNBonTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechNBonTextBox.TextChanged

        Dim recherche As String
        ' After EchapperLike, single quotes are doubled so the text stays inside the filter's
        ' string literal. For example, d'or becomes d''or.
        recherche = EchapperLike(RechNBonTextBox.Text).Replace("'", "''")
        ' The % on both sides makes the filter match the text anywhere in the supplier name, the
        ' invoice number or the receipt number.
        recherche = ("%") & recherche & ("%")
        Liste_BRBindingSource.Filter = "nom_Four like'" & recherche & _
                                                    "'or Num_Fact_Achat like'" & recherche & _
                                                    "'or num_bon like '" & recherche & "'"

    End Sub
    ''' <summary>
    ''' Saves the receipt header, then reloads the receipts of the current exercice for pdoc and
    ''' returns to the same position.
    ''' </summary>
    Private Sub sauv_ligne()
        Dim position As Integer = MouvementsBindingSource.Position
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
        Me.MouvementsBindingSource.Position = position
    End Sub

    Private Sub Imp_BR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Imp_BR.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        ' Prints through Bon_reception_Form, using the mvt_idf of the current receipt.
        With Bon_reception_Form
            .pmov = MouvementsBindingSource.Current("mvt_idf")
            .Show()
        End With
    End Sub

    Private Sub MouvementsDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)

    End Sub


    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        If Liste_BRBindingSource.Current Is Nothing Then Exit Sub

        ' Uses the receipt selected in the Liste_BR search list, not the current header.
        With Bon_reception_Form
            .pmov = Liste_BRBindingSource.Current("mvt_idf")

            .Show()
        End With
    End Sub
End Class
