' Runs a Windows form that creates, fills and validates delivery notes (document code "BL")
' through typed table adapters that all share the connection held by Demmarage_Form. A new note's
' header and detail rows take their values from column DefaultValue settings made just before each
' AddNew, so those settings must come first. Nouveau_Button_Click opens a header after checks on
' the exercise, the client and the credit limit, and Valider_Button_Click later copies totals into
' it, marks it validated and saves. When the flag test is set on load, the form builds and saves a
' whole note from the row currently selected in Proforma_Facture_Form.
Imports System.Data.SqlClient
Partial Public Class Bon_de_Livraison_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Points every adapter at the shared connection and sets flags read by other handlers. It also
    ''' defines the computed line columns and, when test is set, performs the automatic copy from
    ''' the proforma.
    ''' </summary>
    Private Sub Bon_de_Livraison_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer
        var = True
        pdoc = "BL"
        leger = True
        youba = True
        ' The first binding of cmd2 parses its input through Date_vide_Parse.
        AddHandler cmd2.DataBindings(0).Parse, AddressOf Date_vide_Parse
        ExerciceTableAdapter.Connection = Demmarage_Form.con
        ExerciceTableAdapter.Fill(Me.Renvora2017DataSet.Exercice)

        PreferencesTableAdapter.Connection = Demmarage_Form.con
        PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)

        MouvementsTableAdapter1.Connection = Demmarage_Form.con
        MouvementsTableAdapter.Connection = Demmarage_Form.con
        ProduitTableAdapter.Connection = Demmarage_Form.con
        Mouvements_DetailTableAdapter.Connection = Demmarage_Form.con
        ClientTableAdapter.Connection = Demmarage_Form.con
        Un_clientTableAdapter.Connection = Demmarage_Form.con
        Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        Etat_Stock_PFTableAdapter.Connection = Demmarage_Form.con
        Etat_des_creancesTableAdapter.Connection = Demmarage_Form.con
        Dernier_bonTableAdapter.Connection = Demmarage_Form.con
        ' Loads the last note number for code pdoc in the current exercise, which the numbering
        ' code reads from row 0.
        Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)


        Un_utilisateurTableAdapter.Connection = Demmarage_Form.con
        Un_utilisateurTableAdapter.Fill(Me.DataSet_tiers.un_utilisateur, Demmarage_Form.pidf_user)

        Commandes_depasseesTableAdapter.Connection = Demmarage_Form.con
        ok_combo = True
        MouvementsTableAdapter.Connection = Demmarage_Form.con
        Liste_BL_1TableAdapter.Connection = Demmarage_Form.con
        Liste_BL_1TableAdapter.Fill(Me.DataSet_Divers.liste_BL_1, Demmarage_Form.ex)

        ' Moves the list to its last row.
        Liste_BL_1BindingSource.MoveLast()

        ' Computed per line, tax and discount included. Example: 2 cartons at 100 with 19 % TVA
        ' and 10 % discount give 2 * 100 * 1.19 * 0.9 = 214.2.
        Renvora2017DataSet.Mouvements_Detail.sous_totalColumn.Expression = "nbr_carton  * (Prix_Vente * (1 + taux_tva / 100) * (1-Taux_Remise / 100))"
        ' The pre-tax amount ignores TVA and discount. The same line gives 2 * 100 = 200.
        Renvora2017DataSet.Mouvements_Detail.montant_htColumn.Expression = "nbr_carton  * Prix_Vente "
        Me.Mouvements_DetailDataGridView.Refresh()
        MouvementsDataGridView.Refresh()
        ' This copy runs only while test is true, and test is reset to False at the end of the
        ' block.
        If test Then
            Dim num As String = "000001"
            Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, "BL", Demmarage_Form.ex)
            If DataSet_tiers.dernier_bon(0).Isnum_bonNull = False Then
                Dim d As Double
                ' Derives the next number from the last one. "000041" gives Val 41, plus 1, so 42,
                ' padded to "000042". When no note exists yet, the number stays "000001". Padding
                ' never shortens a number longer than six digits.
                d = Int(Val(DataSet_tiers.dernier_bon(0).num_bon) + 1)
                num = d.ToString.PadLeft(6, "0")
            End If
            With DataSet_Divers.Mouvements
                .num_BonColumn.DefaultValue = num
                ' The client comes from the proforma currently selected in the other form.
                .idf_clientColumn.DefaultValue = Proforma_Facture_Form.MouvementsBindingSource.Current("idf_client")
                .idf_fourColumn.DefaultValue = Nothing
                .exColumn.DefaultValue = Demmarage_Form.ex
                .date_bonColumn.DefaultValue = Demmarage_Form.dj
                .code_docColumn.DefaultValue = "BL"
                .montant_remiseColumn.DefaultValue = 0
                .montant_timbreColumn.DefaultValue = 0
                .Total_HTColumn.DefaultValue = 0
                .Total_TVAColumn.DefaultValue = 0
                .idf_mpColumn.DefaultValue = 3
            End With

            Try
                ' AddNew builds the header from the defaults set just above.
                Me.MouvementsBindingSource.AddNew()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            sauv_ligne()


            total_ventetextbox.Text = "0.00"
            remise_produitTextBox.Text = "0.00"
            TextBox7.Text = "0.00"
            Un_clientTableAdapter.Fill(Me.DataSet_tiers.Un_client, MouvementsBindingSource.Current("idf_client"))

            Dim idmvt As Integer
            Dim p As Integer
            p = Proforma_Facture_Form.MouvementsBindingSource.Position
            ' Keeps the proforma's mvt_idf, used below to load its lines. Its position is written
            ' back unchanged.
            idmvt = Proforma_Facture_Form.MouvementsBindingSource.Current("mvt_idf")
            Proforma_Facture_Form.MouvementsBindingSource.Position = p
            Try
                ' The header is saved before any lines are added, so that it has an mvt_idf they
                ' can reference.
                Me.Validate()
                Me.MouvementsBindingSource.EndEdit()
                Me.MouvementsTableAdapter.Update(Me.DataSet_Divers.Mouvements)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Detail_BLTableAdapter.Connection = Demmarage_Form.con
            Detail_BLTableAdapter.Fill(Me.DataSet_Divers.Detail_BL, idmvt)
            MouvementsBindingSource.MoveLast()
            Dim idmvtbl As Integer
            ' Reads the new header's mvt_idf after MoveLast, taking the new row to be the last
            ' one.
            idmvtbl = MouvementsBindingSource.Current("mvt_idf")
            i = 0
            ' Copies each proforma line. Defaults are set from the current source row, and then
            ' AddNew plus EndEdit commits one detail row built from them. Qtite becomes nbr_carton
            ' and TVA is forced to 0.
            For i = 0 To Detail_BLBindingSource.Count - 1
                Detail_BLBindingSource.Position = i

                With Renvora2017DataSet.Mouvements_Detail
                    .mvt_idfColumn.DefaultValue = idmvtbl
                    .prix_achatColumn.DefaultValue = Detail_BLBindingSource.Current("prix_achat")
                    .idf_prodColumn.DefaultValue = Detail_BLBindingSource.Current("idf_prod")
                    .libelle_prodColumn.DefaultValue = Detail_BLBindingSource.Current("libelle_prod")
                    .taux_tvaColumn.DefaultValue = 0
                    .taux_remiseColumn.DefaultValue = Detail_BLBindingSource.Current("taux_remise")
                    .nbr_cartonColumn.DefaultValue = Detail_BLBindingSource.Current("Qtite")
                    .nbr_uniteColumn.DefaultValue = 0
                    .montantColumn.DefaultValue = 0
                    .colisageColumn.DefaultValue = 1
                    .exColumn.DefaultValue = Demmarage_Form.ex
                    .code_docColumn.DefaultValue = pdoc
                    .prix_venteColumn.DefaultValue = Detail_BLBindingSource.Current("prix_vente")

                End With

                ' An error on a single line is silently ignored, so the loop goes on with the next
                ' line.
                Try
                    CType(Mouvements_DetailBindingSource.AddNew(), DataRowView).EndEdit()
                Catch ex As Exception
                End Try
            Next

            Try
                Me.Validate()
                Me.Mouvements_DetailBindingSource.EndEdit()
                ' Saves all the copied lines in one Update.
                Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                ' Reloads the totals view, the note's lines and the stock list for the new note.
                ' Failures here are ignored.
                Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, idmvtbl)
                Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, idmvtbl)
                Me.Etat_Stock_PFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_PF)
            Catch ex As Exception
            End Try
            If Mouvement_toatl_busBindingSource.Count > 0 Then
                ' The totals are written only when the totals view returns a row.
                MouvementsBindingSource.Current("total_Bon") = Mouvement_toatl_busBindingSource.Current("net_vente")
                MouvementsBindingSource.Current("total_ht") = Mouvement_toatl_busBindingSource.Current("tot_vente")
                MouvementsBindingSource.Current("total_tva") = Mouvement_toatl_busBindingSource.Current("total_tva_vente")

                Try
                    Me.Validate()
                    Me.MouvementsBindingSource.EndEdit()
                    Me.MouvementsTableAdapter.Update(Me.DataSet_Divers.Mouvements)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            End If
            ' Leaves the finished note read-only, the same state as after validation.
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
            Liste_BL_1TableAdapter.Fill(Me.DataSet_Divers.liste_BL_1, Demmarage_Form.ex)
            MouvementsBindingSource.MoveLast()
            Liste_BL_1BindingSource.MoveLast()
            ' Shows the second tab.
            TabControl1.SelectedIndex = 1
            test = False
        End If

        ' These settings run after every load, so editing is off until Nouveau is clicked.
        Nouveau_Button.Enabled = True
        Valider_Button.Enabled = False
        Button_Inserer.Enabled = False

        cmd1.Enabled = False
        cmd2.Enabled = False

        Mouvements_DetailDataGridView.Enabled = False
        ProduitDataGridView.Enabled = False
        sauv_lignes_Button.Enabled = False
        supp_lignes_Button.Enabled = False
        Nouveau_Button.Enabled = True
        Button2.Enabled = False
        Button5.Enabled = False
        TextBox2.Enabled = False
        choix_cc_Button.Enabled = False

        MouvementsBindingSource.MoveLast()

    End Sub

    Private Sub ProduitDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ProduitDataGridView.DataError
        ' Because a handler exists, the grid does not show its default error dialog. The error is
        ' simply dropped.
        Exit Sub
    End Sub

    Private Sub Mouvements_DetailDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Mouvements_DetailDataGridView.DataError
        Exit Sub
    End Sub


    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        ' The search text goes through EchapperLike, then single quotes are doubled and % is added
        ' on both sides. For example, l'eau becomes %l''eau%. The result matches product label,
        ' reference or barcode.
        Dim filter As String = EchapperLike(RechTextBox.Text)
        filter = "%" & filter.Replace("'", "''") & "%"
        Etat_Stock_PFBindingSource.Filter = "libelle_prod like'" & filter & "'Or ref_prod like'" & filter & "'or code_barre like '" & filter & "'"

    End Sub

    Private Sub Nouveau_Button_Click(sender As Object, e As EventArgs) Handles Nouveau_Button.Click

        ' Selects the current exercise row so its cloture flag can be checked.
        Dim pos As Integer = Me.ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        Me.ExerciceBindingSource.Position = pos

        If (ExerciceBindingSource.Current("cloture")) = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If
        ' The stock list is filled only on the first Nouveau after load, because youba is set True
        ' in Load.
        If youba Then
            Etat_Stock_PFTableAdapter.Connection = Demmarage_Form.con
            Me.Etat_Stock_PFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_PF)
            youba = False
        End If
        If Liste_des_clients_Form.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Position -1 means the client list is empty.
            If Liste_des_clients_Form.Liste_des_clientsBindingSource.Position = -1 Then
                MsgBox("Ajouter au moin un Client !")
                Exit Sub
            End If
            Dim id_client As Integer = Liste_des_clients_Form.Liste_des_clientsBindingSource.Current("idf_client")

            Un_clientTableAdapter.Fill(Me.DataSet_tiers.Un_client, id_client)
            Etat_des_creancesTableAdapter.Fill(Tresorerie_DataSet.Etat_des_creances, id_client)

            ' A credit_max of 0 turns the check off. Otherwise a balance equal to or above the
            ' limit asks for confirmation, and answering No cancels the new note.
            If (Un_clientBindingSource.Current("credit_max") > 0 And Etat_des_creancesBindingSource.Current("solde_final") >= Un_clientBindingSource.Current("credit_max")) Then
                Dim r As Boolean = MsgBox("ATTENTION; Le Solde de Ce Client est Supperieur au Seuil de Crédit " & _
                                          "Voulez-vous Continuer ? ", MsgBoxStyle.YesNo) = MsgBoxResult.No
                If r = True Then
                    Exit Sub
                End If
            End If
            ' Same numbering rule as in Load, but using pdoc.
            Dim num As String = "000001"
            Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
            If DataSet_tiers.dernier_bon(0).Isnum_bonNull = False Then
                Dim d As Double
                d = Int(Val(DataSet_tiers.dernier_bon(0).num_bon) + 1)
                num = d.ToString.PadLeft(6, "0")
            End If
            ' These defaults make up the new header row that AddNew creates below.
            With DataSet_Divers.Mouvements
                .num_BonColumn.DefaultValue = num.ToString
                .idf_clientColumn.DefaultValue = id_client
                .exColumn.DefaultValue = Demmarage_Form.ex
                .date_bonColumn.DefaultValue = Demmarage_Form.dj
                .idf_userColumn.DefaultValue = Demmarage_Form.pidf_user
                .code_docColumn.DefaultValue = pdoc
                .montant_remiseColumn.DefaultValue = 0
                .Total_BonColumn.DefaultValue = 0
                .montant_timbreColumn.DefaultValue = 0
                .Total_HTColumn.DefaultValue = 0
                .Total_TVAColumn.DefaultValue = 0
                .validerColumn.DefaultValue = False
                .reglerColumn.DefaultValue = False
                .Num_Bon_cmdColumn.DefaultValue = ""
            End With
            Try
                Me.MouvementsBindingSource.AddNew()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Puts focus on the product search box.
            RechTextBox.Select()

            sauv_ligne()

            total_ventetextbox.Text = FormatNumber(0, 2)
            remise_bontextbox.Text = FormatNumber(0, 2)
            remise_produitTextBox.Text = FormatNumber(0, 2)
            TextBox7.Text = FormatNumber(0, 2)
            ' Reloads the client for the row just created.
            Un_clientTableAdapter.Fill(Me.DataSet_tiers.Un_client, MouvementsBindingSource.Current("idf_client"))
            ' Unlocks line entry and locks Nouveau until the note is validated.
            Modifier_Button.Enabled = False
            Valider_Button.Enabled = True
            Button_Inserer.Enabled = True
            TextBox2.Enabled = True

            Mouvements_DetailDataGridView.Enabled = True
            ProduitDataGridView.Enabled = True

            Nouveau_Button.Enabled = False
            Button2.Enabled = True
            Button5.Enabled = True
            Reglmt_cli_Button.Enabled = True
            choix_cc_Button.Enabled = True

            sauv_lignes_Button.Enabled = True
            supp_lignes_Button.Enabled = True
            cmd1.Enabled = True
            cmd2.Enabled = True
            Imp_BL.Enabled = False

        End If


    End Sub

    Private Sub Valider_Button_Click(sender As Object, e As EventArgs) Handles Valider_Button.Click
        ' Refreshes the current client's balance before the credit check.
        Etat_des_creancesTableAdapter.Fill(Tresorerie_DataSet.Etat_des_creances, MouvementsBindingSource.Current("idf_client"))
        ' Unlike in Nouveau, only a balance strictly above credit_max asks for confirmation.
        If Un_clientBindingSource.Current("credit_max") > 0 And Etat_des_creancesBindingSource.Current("solde_final") > Un_clientBindingSource.Current("credit_max") Then
            Dim r As Boolean = MsgBox("ATTENTION ! Le Solde de ce Client est supperieur au Seuil de Crédit voulez vous Continuer ? ", MsgBoxStyle.YesNo) = MsgBoxResult.No
            If r = True Then
                Exit Sub
            End If
        End If

        ' The controls are locked before the empty-note check below, so that check runs with
        ' editing already off.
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
        ' Keeps the list position, not an id, so the same row can be selected again after the
        ' refill at the end.
        Dim idmvt As Integer = MouvementsBindingSource.Position

        ' An empty note is not saved. Button2_Click is called instead.
        If (Mouvements_DetailBindingSource.Count) = 0 Then
            MsgBox("Attention, Impossible de valider un Bon vide !")
            Button2_Click(sender, e)
            Exit Sub
        End If

        ' Totals are copied only if the totals view currently holds a row for this note.
        If Mouvement_toatl_busBindingSource.Count > 0 Then

            MouvementsBindingSource.Current("total_Bon") = Mouvement_toatl_busBindingSource.Current("net_vente")
            MouvementsBindingSource.Current("total_ht") = Mouvement_toatl_busBindingSource.Current("tot_vente")
            MouvementsBindingSource.Current("total_tva") = Mouvement_toatl_busBindingSource.Current("total_tva_vente")

        End If
        ' Reglmt_cli_Button_Click runs only the first time a note is validated.
        If MouvementsBindingSource.Current("valider") = False Then
            Reglmt_cli_Button_Click(sender, e)
        End If

        ' Marks the note validated and saves the header with its totals.
        MouvementsBindingSource.Current("valider") = True
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.DataSet_Divers.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Refreshes the note list and the list of overdue orders, then restores the saved
        ' position.
        Liste_BL_1TableAdapter.Fill(Me.DataSet_Divers.liste_BL_1, Demmarage_Form.ex)
        Commandes_depasseesTableAdapter.Fill(Me.DataSet_Divers.commandes_depassees)
        MouvementsBindingSource.Position = idmvt

    End Sub


End Class
