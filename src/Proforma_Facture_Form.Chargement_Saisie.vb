' Runs the proforma invoice screen, whose document code is "FP": headers, detail lines and totals
' come from table adapters that all share Demmarage_Form.con. Load fills the lookup tables and the
' headers for the current exercise, then leaves the form in browsing state. Nouveau_Button_Click
' adds a header row with defaults and the next bon number. Button_Inserer_Click adds lines from
' the stock grid, saving each one at once and reloading the totals query. Valider_Button_Click
' copies those totals into the header, computes the stamp amount, saves and returns to browsing
' state.
Imports System.Data.SqlClient
Partial Public Class Proforma_Facture_Form
    Inherits System.Windows.Forms.Form

    Private Sub Proforma_Facture_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each adapter is given the shared connection before its first Fill, so every query in
        ' this form runs on Demmarage_Form.con.
        Me.ProduitTableAdapter.Connection = Demmarage_Form.con : Me.ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)

        Me.ClientTableAdapter.Connection = Demmarage_Form.con : Me.ClientTableAdapter.Fill(Me.Renvora2017DataSet.client)
        Me.MagasinsTableAdapter.Connection = Demmarage_Form.con : Me.MagasinsTableAdapter.Fill(Me.Renvora2017DataSet.magasins)
        Me.Famille_produitTableAdapter.Connection = Demmarage_Form.con : Me.Famille_produitTableAdapter.Fill(Me.Renvora2017DataSet.famille_produit)
        Me.MouvementsTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_DetailTableAdapter.Connection = Demmarage_Form.con
        Me.Un_clientTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_Stock_PFTableAdapter.Connection = Demmarage_Form.con
        ' The stock view fills the product grid that RechTextBox filters and Button_Inserer_Click
        ' reads prices from.
        Me.Etat_Stock_PFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_PF)
        Me.Dernier_bonTableAdapter.Connection = Demmarage_Form.con
        ' The last bon number is read again in Nouveau_Button_Click just before it is used.
        Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
        Me.Mode_pmtTableAdapter.Connection = Demmarage_Form.con : Me.Mode_pmtTableAdapter.Fill(Me.Renvora2017DataSet.mode_pmt)


        ' pdoc is the document code used to filter headers, to look up the last number and as
        ' code_doc on new headers and lines.
        pdoc = "FP"
        ok_combo = True

        Me.MouvementsTableAdapter.Connection = Demmarage_Form.con
        ' Only headers of the current exercise ex and of type pdoc are loaded.
        Me.MouvementsTableAdapter.Fill(Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)


        ' Detail lines, client and totals are loaded only when at least one header exists, keyed
        ' on the current header's mvt_idf and idf_client.
        If Me.MouvementsBindingSource.Count > 0 Then

            Dim iii As Integer = Me.MouvementsBindingSource.Current("mvt_idf")
            Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, iii)

            Me.Un_clientTableAdapter.Fill(Me.DataSet_tiers.Un_client, Me.MouvementsBindingSource.Current("idf_client"))
            Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, iii)
        End If

        ''''''''''''''''''''''''''''''''''
        ''' COLONNES CALCULEES
        ''''''''''''''''''''''''''''''''''
        Me.Renvora2017DataSet.Mouvements_Detail.sous_totalColumn.Expression = "nbr_carton  * (Prix_Vente * (1 + taux_tva / 100) * (1-Taux_Remise / 100))"
        ' Both are DataColumn expressions, so they recompute whenever a line changes. For example,
        ' 10 cartons at 100 with 19% VAT and 5% discount give montant_ht 1000 and sous_total 10 ×
        ' 100 × 1.19 × 0.95 = 1130.5.
        Me.Renvora2017DataSet.Mouvements_Detail.montant_htColumn.Expression = "nbr_carton  * Prix_Vente "

        If Me.MouvementsBindingSource.Count > 0 Then
            Me.MouvementsBindingSource.MoveLast()
        End If

        ' Browsing state: only Nouveau is usable until a bon is created.
        Nouveau_Button.Enabled = True
        Valider_Button.Enabled = False
        Button_Inserer.Enabled = False
        Mouvements_DetailDataGridView.Enabled = False
        ProduitDataGridView.Enabled = False
        sauv_lignes_Button.Enabled = False
        supp_lignes_Button.Enabled = False
        Button2.Enabled = False
        Button5.Enabled = False
        mp_ComboBox.Enabled = False
        cheque_TextBox.Enabled = False
    End Sub


    ''' <summary>
    ''' Having a handler attached stops the grid from showing its default error dialog for bad cell
    ''' values.
    ''' </summary>
    Private Sub ProduitDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ProduitDataGridView.DataError
    End Sub

    Private Sub Mouvements_DetailDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Mouvements_DetailDataGridView.DataError

    End Sub

    Private Sub RechTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechTextBox.TextChanged

        Dim chaine As String = EchapperLike(RechTextBox.Text)
        ' Single quotes are doubled so the typed text stays inside the quoted filter literal, and
        ' % on both sides matches labels containing the text anywhere.
        chaine = "%" & chaine.Replace("'", "''") & "%"
        Me.Etat_Stock_PFBindingSource.Filter = "libelle_prod like'" & chaine & "'"

    End Sub

    ''' <summary>
    ''' Needs at least one client. It opens the client list as a dialog and creates the header only
    ''' when the user confirms with OK.
    ''' </summary>
    Private Sub Nouveau_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nouveau_Button.Click
        Dim lname As Integer
        Dim num_bon As String
        If Me.ClientBindingSource.Count = 0 Then
            MsgBox("Ajouter au moin un Client !")
            Exit Sub
        End If
        If Liste_des_clients_Form.ShowDialog = Windows.Forms.DialogResult.OK Then

            lname = Liste_des_clients_Form.Liste_des_clientsBindingSource.Current("idf_client")
            ' Used when there is no previous bon for this document code and exercise.
            num_bon = "000001"
            Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
            If Me.DataSet_tiers.dernier_bon(0).Isnum_bonNull = False Then

                ' For example, a last number "000041" gives Val 41, plus 1, padded to "000042".
                ' PadLeft only adds zeros, so a number past 999999 keeps all its digits.
                num_bon = Int(Val(Me.DataSet_tiers.dernier_bon(0).num_bon) + 1).ToString.PadLeft(6, "0"c)

            End If
            ' Column defaults are what AddNew copies into the new row, so they must be set before
            ' the row is added.
            With Me.Renvora2017DataSet.Mouvements
                .num_BonColumn.DefaultValue = num_bon.ToString
                .idf_clientColumn.DefaultValue = lname
                .exColumn.DefaultValue = Demmarage_Form.ex
                .date_bonColumn.DefaultValue = Demmarage_Form.dj
                .idf_userColumn.DefaultValue = Demmarage_Form.pidf_user
                .code_docColumn.DefaultValue = pdoc
                .montant_remiseColumn.DefaultValue = 0
                .montant_timbreColumn.DefaultValue = 0
                .Total_HTColumn.DefaultValue = 0
                .Total_TVAColumn.DefaultValue = 0
                .idf_mpColumn.DefaultValue = 3
            End With
            Try
                ' EndEdit commits the row to the in-memory table only; no Update is called here.
                CType(Me.MouvementsBindingSource.AddNew(), DataRowView).EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            sauv_ligne()

            total_ventetextbox.Text = FormatNumber(0, 2)


            Timbre_bontextbox.Text = FormatNumber(0, 2)
            remise_produitTextBox.Text = FormatNumber(0, 2)
            TextBox7.Text = FormatNumber(0, 2)
            ' The chosen client's row is loaded here because Button_Inserer_Click reads its
            ' idf_cat to pick the price.
            Me.Un_clientTableAdapter.Fill(Me.DataSet_tiers.Un_client, Me.MouvementsBindingSource.Current("idf_client"))
            RechTextBox.Select()

            ' Editing state: lines, payment mode and Valider are enabled, and Nouveau and Modifier
            ' are disabled.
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
            sauv_lignes_Button.Enabled = True
            supp_lignes_Button.Enabled = True
            Imp_feuille_invButton.Enabled = False
        End If
    End Sub

    Private Sub Valider_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Valider_Button.Click

        ' Buttons switch to browsing state first. The payment-mode check below turns the needed
        ' ones back on before leaving.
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
        mp_ComboBox.Enabled = False
        cheque_TextBox.Enabled = False
        Date_BonMaskedTextBox1.Enabled = False
        Imp_feuille_invButton.Enabled = True

        Dim net_a_payer As Decimal
        Dim pos As Integer = Me.MouvementsBindingSource.Position

        ' An empty invoice is not saved; Button2_Click is called instead and the method stops.
        If Mouvements_DetailBindingSource.Count = 0 Then
            MsgBox("Attention, Impossible de valider une Facture vide !")

            Button2_Click(sender, e)

            Exit Sub
        End If
        ' Header totals are copied from the totals query, which was refreshed after each inserted
        ' line.
        If Me.Mouvement_toatl_busBindingSource.Count > 0 Then
            Me.MouvementsBindingSource.Current("total_Bon") = Me.Mouvement_toatl_busBindingSource.Current("net_vente")
            Me.MouvementsBindingSource.Current("total_ht") = Me.Mouvement_toatl_busBindingSource.Current("tot_vente")
            Me.MouvementsBindingSource.Current("total_tva") = Me.Mouvement_toatl_busBindingSource.Current("total_tva_vente")
        End If


        ' Without a payment mode nothing is saved, and the user is sent back to the combo with
        ' Valider re-enabled.
        If mp_ComboBox.SelectedIndex = -1 Then
            MsgBox("Attention ! Veuillez renseigner le champ << Mode de Paiement >>")
            Modifier_Button.Enabled = False
            Valider_Button.Enabled = True
            mp_ComboBox.Enabled = True
            cheque_TextBox.Enabled = True
            mp_ComboBox.Select()
            Exit Sub
        End If
        ' Net to pay is HT plus TVA minus the bon discount typed in remise_bontextbox. CDec on
        ' that text throws if it is not numeric.
        net_a_payer = CDec(Me.Mouvement_toatl_busBindingSource.Current("tot_vente") + Me.Mouvement_toatl_busBindingSource.Current("total_tva_vente") - CDec(Me.remise_bontextbox.Text))
        If Me.mp_ComboBox.SelectedValue = 1 Then
            ' Only payment mode 1 carries a stamp. Since net/100 < 2500 means net below 250000, a
            ' net of 120000 gives a stamp of 1200, while 300000 gives the cap of 2500.
            If net_a_payer / 100 < 2500 Then
                Me.MouvementsBindingSource.Current("montant_timbre") = CDbl(net_a_payer) * 0.01
            Else
                Me.MouvementsBindingSource.Current("montant_timbre") = 2500
            End If
        Else
            Me.MouvementsBindingSource.Current("montant_timbre") = 0


        End If

        ' Validate pushes pending control edits into the bindings, and EndEdit commits the row
        ' before Update writes the header. Errors are only shown.
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Totals are reloaded and the saved position restored so the same bon stays displayed.
        Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, Me.MouvementsBindingSource.Current("mvt_idf"))
        Me.MouvementsBindingSource.Position = pos

    End Sub

    ''' <summary>
    ''' Has no Handles clause. It opens the client payment form with the document code, the current
    ''' client and the amount from TextBox7, rounded to two decimals.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.MouvementsBindingSource.Count <= 0 Then

        Else

            With Reglement_Client_Form
                .pdoc_val = pdoc
                .pcli_idf = Me.MouvementsBindingSource.Current("idf_client")
                .pmontant = CDec(FormatNumber(TextBox7.Text, 2))
                .Show()
            End With

        End If
    End Sub
    '=============== INSERER LIGNE ==================='
    Private Sub Button_Inserer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Inserer.Click, ProduitDataGridView.DoubleClick

        ' Runs from the button or a double-click on the product grid. It needs an existing header
        ' and a selected stock row.
        Dim donne_client As Object
        Dim position As Integer

        If Me.MouvementsBindingSource.Count = 0 Then
            MsgBox("Vouliez créer le bon avant de saisie les articles.")
            Exit Sub
        End If

        If Me.Etat_Stock_PFBindingSource.Current Is Nothing Then Exit Sub
        ' New-line defaults come from the selected stock row, with quantities at zero so they are
        ' entered afterwards in the grid.
        With Me.Renvora2017DataSet.Mouvements_Detail

            .mvt_idfColumn.DefaultValue = Me.MouvementsBindingSource.Current("mvt_idf")
            .prix_achatColumn.DefaultValue = Me.Etat_Stock_PFBindingSource.Current("cout_revient")
            .idf_prodColumn.DefaultValue = Me.Etat_Stock_PFBindingSource.Current("idf_prod")
            .libelle_prodColumn.DefaultValue = Me.Etat_Stock_PFBindingSource.Current("libelle_prod")
            .taux_remiseColumn.DefaultValue = 0
            .nbr_cartonColumn.DefaultValue = 0
            .nbr_uniteColumn.DefaultValue = 0
            .montantColumn.DefaultValue = 0
            .colisageColumn.DefaultValue = 1
            .exColumn.DefaultValue = Demmarage_Form.ex
            .code_docColumn.DefaultValue = pdoc

            .taux_tvaColumn.DefaultValue = Me.Etat_Stock_PFBindingSource.Current("taux_tva")

            ' The client category picks the price: 1 uses the wholesale price pu_ht_gros, 2 uses
            ' pu_ht_detail. Any other value leaves prix_vente at whatever default the column
            ' already holds.
            donne_client = Me.Un_clientBindingSource.Current("idf_cat")


            If donne_client = 1 Then

                .prix_venteColumn.DefaultValue = Me.Etat_Stock_PFBindingSource.Current("pu_ht_gros")

            ElseIf donne_client = 2 Then

                .prix_venteColumn.DefaultValue = Me.Etat_Stock_PFBindingSource.Current("pu_ht_detail")


            End If
        End With

        Try
            CType(Me.Mouvements_DetailBindingSource.AddNew(), DataRowView).EndEdit()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
        ' The new line is the last row, so its index is remembered for after the reload.
        position = Me.Mouvements_DetailBindingSource.Count - 1
        Try
            Me.Validate()
            Me.Mouvements_DetailBindingSource.EndEdit()
            ' Each line is written to the database at once; on failure the method stops before
            ' reloading.
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)


        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' The saved line is read back with the number the database gave it, so later edits update it.
        Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, Me.MouvementsBindingSource.Current("mvt_idf"))
        ' Fill resets the binding position, so the new line is reselected by its remembered index.
        Me.Mouvements_DetailBindingSource.Position = position
        ' Totals are refreshed so Valider_Button_Click copies current values into the header.
        Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, Me.MouvementsBindingSource.Current("mvt_idf"))
        ' Puts the cell cursor on the third column of the current line so the user can type
        ' straight into it.
        If Mouvements_DetailDataGridView.CurrentRow IsNot Nothing Then Mouvements_DetailDataGridView.CurrentCell = Mouvements_DetailDataGridView.CurrentRow.Cells(2)

        Mouvements_DetailDataGridView.Select()
    End Sub
End Class
