' Drives entry of supplier order bons. On load it points the table adapters at Demmarage_Form.con,
' fills the lookup tables and the bons whose code is pdoc, and shows the last bon with its lines,
' totals and supplier. Nouveau_Button_Click creates a bon header, and Button_Inserer_Click adds a
' product line picked from the filtered product list. Grid edits and sauv_lignes_Button_Click
' write lines back and reload them with the totals, and Valider_Button_Click copies the computed
' net into the header and saves it. The ok_combo flag stays False until Load has filled the
' lookups and again after closing, so the position and key handlers do nothing outside that
' window. Buttons switch between a browsing state and an editing state.
Partial Public Class commande_fournisseur_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clearing ok_combo makes the position and key handlers ignore events raised while the form
    ''' closes.
    ''' </summary>
    Private Sub commande_fournisseur_Form_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ok_combo = False
    End Sub

    Private Sub commande_fournisseur_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' pdoc filters the bons and is the default code_doc of every bon and line created here, so
        ' it must be set before the fills that take it.
        pdoc = "CF"

        ' Every adapter shares Demmarage_Form.con and needs it assigned before its first Fill or
        ' Update.
        ProduitTableAdapter.Connection = Demmarage_Form.con
        ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)

        ExerciceTableAdapter.Connection = Demmarage_Form.con
        ExerciceTableAdapter.Fill(Renvora2017DataSet.Exercice)

        FournisseurTableAdapter.Connection = Demmarage_Form.con
        FournisseurTableAdapter.Fill(Renvora2017DataSet.fournisseur)

        MagasinsTableAdapter.Connection = Demmarage_Form.con
        MagasinsTableAdapter.Fill(Renvora2017DataSet.magasins)

        Famille_produitTableAdapter.Connection = Demmarage_Form.con
        Famille_produitTableAdapter.Fill(Renvora2017DataSet.famille_produit)

        MouvementsTableAdapter.Connection = Demmarage_Form.con
        Mouvements_DetailTableAdapter.Connection = Demmarage_Form.con
        Un_fournisseurTableAdapter.Connection = Demmarage_Form.con
        Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        Dernier_bonTableAdapter.Connection = Demmarage_Form.con

        ' Also reloaded just before numbering, since Nouveau_Button_Click reads the last bon
        ' number from this table.
        Dernier_bonTableAdapter.Fill(DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)

        Un_utilisateurTableAdapter.Connection = Demmarage_Form.con
        Un_utilisateurTableAdapter.Fill(DataSet_tiers.un_utilisateur, Demmarage_Form.pidf_user)

        Produit_matiereTableAdapter.Connection = Demmarage_Form.con
        Produit_matiereTableAdapter.Fill(DataSet_Divers.produit_matiere)

        ' From here on PositionChanged reloads lines, totals and supplier, so the Mouvements fill
        ' below already drives those reloads.
        ok_combo = True

        MouvementsTableAdapter.Connection = Demmarage_Form.con
        MouvementsTableAdapter.Fill(Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)

        Dim idf_mvt As Integer

        ' With no bon for this code, Current would be Nothing, so lines, totals and supplier are
        ' left unloaded.
        If MouvementsBindingSource.Count > 0 Then

            idf_mvt = MouvementsBindingSource.Current("mvt_idf")

            Mouvements_DetailTableAdapter.Fill(Renvora2017DataSet.Mouvements_Detail, idf_mvt)

            Un_fournisseurTableAdapter.Fill(DataSet_tiers.un_fournisseur, MouvementsBindingSource.Current("idf_four"))
            Mouvement_toatl_busTableAdapter.Fill(DataSet_tiers.Mouvement_toatl_bus, idf_mvt)

        End If

        'calcul prix devis
        Renvora2017DataSet.Mouvements_Detail.sous_totalColumn.Expression = "nbr_carton  * (prix_Achat * (1 + taux_tva / 100) * (1-Taux_Remise / 100))"

        ' MoveLast shows the newest bon and reloads its data through PositionChanged. The
        ' sous_total expression set just above gives, for nbr_carton 10, prix_Achat 100, taux_tva
        ' 19 and Taux_Remise 5: 100 × 1.19 = 119, × 0.95 = 113.05, × 10 = 1130.5.
        If MouvementsBindingSource.Count > 0 Then MouvementsBindingSource.MoveLast()

        ' Browsing state: only creating a bon is allowed until Nouveau_Button_Click switches to
        ' editing.
        Nouveau_Button.Enabled = True

        Valider_Button.Enabled = False
        Button_Inserer.Enabled = False
        MVT_detailDataGridView.Enabled = False

        ProduitDataGridView.Enabled = False
        sauv_lignes_Button.Enabled = False
        supp_lignes_Button.Enabled = False

        Button2.Enabled = False
        Button5.Enabled = False
    End Sub

    ''' <summary>
    ''' Handling the event, even with an empty body, stops the grid from showing its default error
    ''' dialog for a value it cannot format or parse.
    ''' </summary>
    Private Sub ProduitDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ProduitDataGridView.DataError

    End Sub
    ''' <summary>
    ''' Same as for the product grid: the default error dialog is not shown.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles MVT_detailDataGridView.DataError

    End Sub
    Private Sub RechTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechTextBox.TextChanged
        Dim rech As String
        ' Each single quote is doubled so it stays inside the quoted literal, e.g. if EchapperLike
        ' returns d'or the filter becomes libelle_prod like'%d''or%', matching it anywhere in the
        ' label.
        rech = EchapperLike(RechTextBox.Text).Replace("'", "''")
        rech = "%" & rech & "%"
        Produit_matiereBindingSource.Filter = "libelle_prod like'" & rech & "'"
    End Sub

    Private Sub Nouveau_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nouveau_Button.Click

        Dim idf_four As Integer
        Dim num_bon As String
        Dim vx As Double

        ' Find gives the index of the exercise row whose ex equals Demmarage_Form.ex, and making
        ' it current lets its cloture flag be checked; a closed exercise blocks new bons.
        Dim i As Integer = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)

        ExerciceBindingSource.Position = i

        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If

        If FournisseurBindingSource.Count = 0 Then
            MsgBox("Ajouter au moin un Fournisseur")
            Exit Sub
        End If

        ' The chosen supplier is read from the dialog's own binding source, so only an OK result
        ' goes on.
        If Liste_des_Fournisseurs_Form.ShowDialog() = Windows.Forms.DialogResult.OK Then

            idf_four = Liste_des_Fournisseurs_Form.Liste_fournisseursBindingSource.Current("idf_four")

            ' A null last number starts at 000001; otherwise e.g. 000041 gives Val 41, plus 1 is
            ' 42, padded to 000042.
            num_bon = "000001"
            Dernier_bonTableAdapter.Fill(DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
            If Not DataSet_tiers.dernier_bon(0).Isnum_bonNull Then
                vx = Int(Val(DataSet_tiers.dernier_bon(0).num_bon) + 1)
                num_bon = (vx.ToString).PadLeft(6, "0"c)
            End If

            ' Column defaults fill every new Mouvements row, so AddNew creates a header already
            ' set to this number, supplier, user and code, with zero totals.
            With Renvora2017DataSet.Mouvements

                .num_BonColumn.DefaultValue = num_bon.ToString
                .idf_fourColumn.DefaultValue = idf_four
                .exColumn.DefaultValue = Demmarage_Form.ex
                .date_bonColumn.DefaultValue = Demmarage_Form.dj
                .idf_userColumn.DefaultValue = Demmarage_Form.pidf_user
                .code_docColumn.DefaultValue = pdoc
                .montant_remiseColumn.DefaultValue = 0
                .Total_BonColumn.DefaultValue = 0

            End With

            Try

                ' A failing AddNew only shows its message; the steps below still run on whichever
                ' bon is current.
                MouvementsBindingSource.AddNew()
                ' The new bon is made current so that EndEdit below commits it.
                MouvementsBindingSource.MoveLast()

            Catch ex As Exception

                MsgBox(ex.Message)

            End Try
            sauv_ligne()

            ' Totals shown for the new bon start at zero with two decimals.
            total_ventetextbox.Text = FormatNumber(0, 2)
            remise_bontextbox.Text = FormatNumber(0, 2)
            remise_produitTextBox.Text = FormatNumber(0, 2)
            TextBox7.Text = FormatNumber(0, 2)

            Un_fournisseurTableAdapter.Fill(DataSet_tiers.un_fournisseur, MouvementsBindingSource.Current("idf_four"))

            ' Editing state: lines can be inserted, edited, saved and deleted until
            ' Valider_Button_Click returns to browsing.
            Modifier_Button.Enabled = False

            Valider_Button.Enabled = True

            Button_Inserer.Enabled = True

            MVT_detailDataGridView.Enabled = True
            ProduitDataGridView.Enabled = True

            Nouveau_Button.Enabled = False
            Button2.Enabled = True
            Button5.Enabled = True

            sauv_lignes_Button.Enabled = True
            supp_lignes_Button.Enabled = True
            Imp_BR.Enabled = False
        End If
    End Sub

    Private Sub Valider_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Valider_Button.Click

        Modifier_Button.Enabled = True
        Button_Inserer.Enabled = False
        MVT_detailDataGridView.Enabled = False

        ProduitDataGridView.Enabled = False

        Valider_Button.Enabled = False

        sauv_lignes_Button.Enabled = False
        supp_lignes_Button.Enabled = False
        Nouveau_Button.Enabled = True
        Button2.Enabled = False
        Button5.Enabled = False
        Date_BonMaskedTextBox1.Enabled = False
        Imp_BR.Enabled = True

        ' The position is put back after saving so the same bon stays current.
        Dim i As Integer = MouvementsBindingSource.Position

        ' calcul totat bon
        If Mouvement_toatl_busBindingSource.Count > 0 Then
            ' total_Bon takes net_achat from the totals reloaded after the last line save; with no
            ' totals row the header keeps its previous total.
            MouvementsBindingSource.Current("total_Bon") = Mouvement_toatl_busBindingSource.Current("net_achat")
        End If

        Try

            ' Validate pushes any pending control edit into the binding before EndEdit commits the
            ' row and Update writes it.
            Validate()

            MouvementsBindingSource.EndEdit()
            MouvementsTableAdapter.Update(Renvora2017DataSet.Mouvements)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

        MouvementsBindingSource.Position = i

    End Sub

    Private Sub Button_Inserer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Inserer.Click, ProduitDataGridView.DoubleClick


        ' Lines need a current bon, since its mvt_idf becomes their default key.
        If MouvementsBindingSource.Count = 0 Then
            MsgBox("Vouliez créer le bon avant de saisie les articles.")
            Exit Sub
        End If


        If Produit_matiereBindingSource.Current Is Nothing Then Exit Sub
        Dim num_ligne As Integer

        'remplir champ du detail bon
        With Renvora2017DataSet.Mouvements_Detail

            ' Defaults from the current bon and the selected product pre-fill the new line.
            ' Quantities start at zero, colisage at 1 and taux_tva at 19, so sous_total is zero
            ' until a quantity is typed.
            .mvt_idfColumn.DefaultValue = MouvementsBindingSource.Current("mvt_idf")

            .prix_achatColumn.DefaultValue = Produit_matiereBindingSource.Current("pu_achat")

            .idf_prodColumn.DefaultValue = Produit_matiereBindingSource.Current("idf_prod")

            .libelle_prodColumn.DefaultValue = Produit_matiereBindingSource.Current("libelle_prod")

            .taux_tvaColumn.DefaultValue = 19

            .taux_remiseColumn.DefaultValue = 0
            .nbr_cartonColumn.DefaultValue = 0 'Qte carton
            .nbr_uniteColumn.DefaultValue = 0

            .montantColumn.DefaultValue = 0
            .colisageColumn.DefaultValue = 1
            .prix_venteColumn.DefaultValue = 0
            .exColumn.DefaultValue = Demmarage_Form.ex
            .code_docColumn.DefaultValue = pdoc

        End With

        Try

            Mouvements_DetailBindingSource.AddNew()
            ' The new line is made current so that EndEdit below commits it.
            Mouvements_DetailBindingSource.MoveLast()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' The new line's position is kept to reselect it after the reload.
        num_ligne = Mouvements_DetailBindingSource.Position

        Try

            Validate()
            Mouvements_DetailBindingSource.EndEdit()
            Mouvements_DetailTableAdapter.Update(Renvora2017DataSet.Mouvements_Detail)

        Catch ex As Exception

            MsgBox(ex.Message)
            ' If the insert fails, the lines are neither reloaded nor focused.
            Exit Sub

        End Try

        ' Reloaded so the new line carries the nl the database gave it before it is edited.
        Mouvements_DetailTableAdapter.Fill(Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
        Mouvements_DetailBindingSource.Position = num_ligne


        ' Totals are reloaded so the bon's net includes the new line.
        Mouvement_toatl_busTableAdapter.Fill(DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))

        'Modification lignes
        MVT_detailDataGridView.CurrentCell = MVT_detailDataGridView.Rows(Mouvements_DetailBindingSource.Position).Cells(2)
        ' Focus goes to the third column of the new line so it can be typed in at once.
        MVT_detailDataGridView.Select()

    End Sub

    Private Sub sauv_lignes_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sauv_lignes_Button.Click
        Dim num_ligne As Integer

        Try

            ' Commits pending line edits, including removals from supp_lignes_Button_Click, to the
            ' database; on failure nothing is reloaded.
            Validate()
            Mouvements_DetailBindingSource.EndEdit()
            Mouvements_DetailTableAdapter.Update(Renvora2017DataSet.Mouvements_Detail)

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub

        End Try

        ' The Mouvements position is saved and restored around the reload of the current bon's
        ' totals and lines.
        num_ligne = MouvementsBindingSource.Position

        ' Errors while reloading are dropped without a message.
        Try
            Mouvement_toatl_busTableAdapter.Fill(DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
            Mouvements_DetailTableAdapter.Fill(Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))

        Catch ex As Exception

        End Try


        MouvementsBindingSource.Position = num_ligne

    End Sub

    Private Sub supp_lignes_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles supp_lignes_Button.Click

        Dim teste As MsgBoxResult

        ' Only an explicit No cancels. The removal is written at once through
        ' sauv_lignes_Button_Click, which also refreshes the totals.
        teste = MsgBox("voulez vous supprimer  ! ATTENTION", vbYesNo)

        If teste = MsgBoxResult.No Then
            Exit Sub
        End If

        Try
            Mouvements_DetailBindingSource.RemoveCurrent()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        sauv_lignes_Button_Click(sender, e)

    End Sub

    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MVT_detailDataGridView.CellValueChanged
        ' Every committed cell change saves all lines and reloads them with the totals. The
        ' product list position is taken first and put back after the posted save.
        Dim num_ligne_prod As Integer = Produit_matiereBindingSource.Position

        ' Posted, so that the grid ends its edit before the lines are saved and reloaded.
        Me.BeginInvoke(New MethodInvoker(Sub()
                                            sauv_lignes_Button_Click(sender, e)
                                            Produit_matiereBindingSource.Position = num_ligne_prod
                                        End Sub))

    End Sub

    Private Sub MouvementsBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MouvementsBindingSource.PositionChanged
        ' Outside the window set by Load and FormClosed, or with no bon current, nothing is
        ' reloaded.
        If ok_combo = False Then Exit Sub
        If MouvementsBindingSource.Position = -1 Then Exit Sub

        ' Each change of bon reloads its totals and lines by mvt_idf and its supplier by idf_four.
        Mouvement_toatl_busTableAdapter.Fill(DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))

        Mouvements_DetailTableAdapter.Fill(Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))

        Un_fournisseurTableAdapter.Fill(DataSet_tiers.un_fournisseur, MouvementsBindingSource.Current("idf_four"))

    End Sub

    Private Sub RechTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RechTextBox.KeyUp
        If ok_combo = False Then Exit Sub

        ' Up or Down in the search box moves focus to the product grid so results can be browsed
        ' with the keys.
        If e.KeyValue = Keys.Up Or e.KeyValue = Keys.Down Then
            ProduitDataGridView.Select()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Opens Produit_Form modally on its second tab for the selected product, passed through
        ' pprd_idf.
        If Produit_matiereBindingSource.Count = 0 Then Exit Sub

        Dim idf_prod As Integer

        idf_prod = Produit_matiereBindingSource.Current("idf_prod")

        With Produit_Form

            .pprd_idf = idf_prod
            .TabControl1.SelectedIndex = 1
            .ShowDialog()

        End With

    End Sub
End Class
