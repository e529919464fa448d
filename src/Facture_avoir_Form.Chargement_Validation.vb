' Loads the lookup tables and the credit notes with document code "FA" for the current fiscal
' year, then runs a create-then-validate cycle on them. Load fills the tables through the shared
' connection and leaves the entry controls locked. Nouveau checks that the year is open and a
' client exists, asks for a client, allocates the next number and adds a prefilled row. Valider
' checks the payment mode and the lines, copies totals from the Mouvement_toatl_bus query, sets
' the stamp, saves and reloads. The field pdoc is set at load and used by every Mouvements and
' dernier_bon fill.
Partial Public Class Facture_avoir_Form
    Inherits System.Windows.Forms.Form

    Private Sub Facture_avoir_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' pdoc must be set before the dernier_bon and Mouvements fills below, because both filter
        ' on it together with Demmarage_Form.ex.
        pdoc = "FA"
        ' Each adapter is pointed at the shared connection before any Fill. The detail,
        ' single-client and totals adapters get only a connection here and are filled later for
        ' one movement id.
        Me.ProduitTableAdapter.Connection = Demmarage_Form.con
        Me.ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)
        Me.ExerciceTableAdapter.Connection = Demmarage_Form.con
        Me.ExerciceTableAdapter.Fill(Me.Renvora2017DataSet.Exercice)
        Me.ClientTableAdapter.Connection = Demmarage_Form.con
        Me.ClientTableAdapter.Fill(Me.Renvora2017DataSet.client)
        Me.MagasinsTableAdapter.Connection = Demmarage_Form.con
        Me.MagasinsTableAdapter.Fill(Me.Renvora2017DataSet.magasins)
        Me.Famille_produitTableAdapter.Connection = Demmarage_Form.con
        Me.Famille_produitTableAdapter.Fill(Me.Renvora2017DataSet.famille_produit)
        MouvementsTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_DetailTableAdapter.Connection = Demmarage_Form.con
        Me.Un_clientTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con


        Me.Etat_Stock_PFTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_Stock_PFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_PF)


        Me.Dernier_bonTableAdapter.Connection = Demmarage_Form.con
        Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)

        Me.Mode_pmtTableAdapter.Connection = Demmarage_Form.con
        Me.Mode_pmtTableAdapter.Fill(Me.Renvora2017DataSet.mode_pmt)
        Me.Un_utilisateurTableAdapter.Connection = Demmarage_Form.con
        Me.Un_utilisateurTableAdapter.Fill(Me.DataSet_tiers.un_utilisateur, Demmarage_Form.pidf_user)
        Me.Detail_BLTableAdapter.Connection = Demmarage_Form.con
        ok_combo = True
        'Detrmination des tables clés 
        Me.MouvementsTableAdapter.Connection = Demmarage_Form.con
        Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)

        ' An empty year has no current row, so reading Current without this guard would fail.
        If MouvementsBindingSource.Count > 0 Then

            ' The detail lines, client and totals are loaded for the row that is current right
            ' after the fill.
            Dim idf_mvt As Integer = MouvementsBindingSource.Current("mvt_idf")
            Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, idf_mvt)
            Me.Un_clientTableAdapter.Fill(Me.DataSet_tiers.Un_client, MouvementsBindingSource.Current("idf_client"))

            Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, idf_mvt)

        End If
        ' Each line's net amount including tax. For 2 cartons at price 100, VAT 19 and discount
        ' 10, this gives 2 × 100 × 1.19 × 0.90 = 214.2.
        Me.Renvora2017DataSet.Mouvements_Detail.sous_totalColumn.Expression = "nbr_carton  * (Prix_Vente * (1 + taux_tva / 100) * (1-Taux_Remise / 100))"
        If MouvementsBindingSource.Count > 0 Then
            MouvementsBindingSource.MoveLast()
        End If
        ' The form starts in read-only mode. Nouveau unlocks this same set of controls and Valider
        ' locks it again, so the three lists must be kept in step.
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

        choix_BL.Enabled = False
    End Sub
    ''' <summary>
    ''' An empty DataError handler stops the grid from showing its default error dialog for bad cell
    ''' values.
    ''' </summary>
    Private Sub ProduitDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ProduitDataGridView.DataError

    End Sub
    Private Sub Mouvements_DetailDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Mouvements_DetailDataGridView.DataError

    End Sub
    Private Sub RechTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechTextBox.TextChanged
        ' Single quotes are doubled so the text can sit inside the quoted filter literal, and %
        ' wraps it for a contains-match. For example, l'eau becomes %l''eau%.
        Dim rech As String = EchapperLike(RechTextBox.Text)

        rech = "%" & rech.Replace("'", "''") & "%"
        Me.Etat_Stock_PFBindingSource.Filter = "libelle_prod like'" & rech & "'"
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so nothing in this file wires it to a control.
    ''' </summary>
    Private Sub Annul_Filtre_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        Me.Etat_Stock_PFBindingSource.RemoveFilter()

    End Sub

    Private Sub Nouveau_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nouveau_Button.Click
        ' Locates the current year's Exercice row so that its cloture flag can be checked before
        ' anything is created.
        Dim indice As Integer = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        Dim idf_cl As Integer


        ExerciceBindingSource.Position = indice
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If ClientBindingSource.Count = 0 Then

            MsgBox("Ajouter au moin un Client !", MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        ' Creation goes ahead only when the client dialog returns OK. The client is taken from
        ' that dialog's current row.
        If Liste_des_clients_Form.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            idf_cl = Liste_des_clients_Form.Liste_des_clientsBindingSource.Current("idf_client")
            Dim numbon As String = "000001"
            Dim s As Double
            ' The last number is re-queried just before allocation, so it reflects notes saved
            ' since the form loaded.
            Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)

            ' With no previous number, the default "000001" is kept. Otherwise "000041" gives Val
            ' 41 + 1 = 42, padded to "000042".
            If Not Me.DataSet_tiers.dernier_bon(0).Isnum_bonNull Then
                s = Int(Val(Me.DataSet_tiers.dernier_bon(0).num_bon) + 1)

                numbon = s.ToString.PadLeft(6, "0"c)

            End If
            ' Column defaults make AddNew create a row that is already filled with the number,
            ' client, year, date, user, document code and zero totals. idf_mp defaults to 3.
            With Renvora2017DataSet.Mouvements
                .num_BonColumn.DefaultValue = numbon.ToString
                .idf_clientColumn.DefaultValue = idf_cl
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
                ' EndEdit commits the new row into the in-memory Mouvements table at once. The
                ' database write happens in Valider through Update.
                CType(MouvementsBindingSource.AddNew(), DataRowView).EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


            sauv_ligne()

            total_ventetextbox.Text = FormatNumber(0, 2)
            timbre_bontextbox.Text = FormatNumber(0, 2)
            remise_produitTextBox.Text = FormatNumber(0, 2)
            TextBox7.Text = FormatNumber(0, 2)
            ' The client panel is refreshed from the idf_client of the newly added row.
            Me.Un_clientTableAdapter.Fill(Me.DataSet_tiers.Un_client, MouvementsBindingSource.Current("idf_client"))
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
        End If
    End Sub

    Private Sub Valider_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Valider_Button.Click
        ' Everything is locked first. Each early exit below re-enables only what the user needs to
        ' fix.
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

        choix_BL.Enabled = False
        Date_BonMaskedTextBox1.Enabled = False
        Imp_feuille_invButton.Enabled = True
        Dim ttc_bon As Decimal

        ' The index is kept because the Fill after saving rebuilds the list. It is restored at the
        ' end.
        Dim idf As Integer = MouvementsBindingSource.Position

        ' The stamp below depends on the payment mode, so validation stops until one is chosen.
        If mp_ComboBox.SelectedIndex = -1 Then
            MsgBox("Attention ! Veuillez renseigner le champ << Mode de Paiement >>", MsgBoxStyle.OkOnly)
            Modifier_Button.Enabled = False
            Valider_Button.Enabled = True
            mp_ComboBox.Enabled = True
            cheque_TextBox.Enabled = True
            mp_ComboBox.Select()
            Exit Sub
        End If
        ' A note with no lines is not saved. Control passes to Button2's click handler instead.
        If Mouvements_DetailBindingSource.Count = 0 Then
            MsgBox("Attention, Impossible de valider une Facture vide !", MsgBoxStyle.OkOnly)

            Button2_Click(sender, e)
            Exit Sub
        End If
        ' Totals are re-queried for this movement so that the header matches its saved detail
        ' lines.
        Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))

        If MouvementtoatlbusBindingSource.Count > 0 Then

            MouvementsBindingSource.Current("total_Bon") = MouvementtoatlbusBindingSource.Current("net_vente")
            MouvementsBindingSource.Current("total_ht") = MouvementtoatlbusBindingSource.Current("tot_vente")
            MouvementsBindingSource.Current("total_tva") = MouvementtoatlbusBindingSource.Current("total_tva_vente")
        End If
        ' ttc_bon stays 0 when the totals query returns no row.
        If MouvementtoatlbusBindingSource.Count > 0 Then ttc_bon = MouvementtoatlbusBindingSource.Current("tot_vente") + MouvementtoatlbusBindingSource.Current("total_tva_vente")
        ' A stamp applies only for payment mode value 1. It is 1% of the total including tax,
        ' capped at 2500. For example, 100000 gives 1000, while 300000 gives 3000, which is capped
        ' to 2500.
        If mp_ComboBox.SelectedValue = 1 Then
            If ttc_bon / 100 < 2500 Then
                MouvementsBindingSource.Current("montant_timbre") = Convert.ToDouble(ttc_bon) * 0.01
            Else
                MouvementsBindingSource.Current("montant_timbre") = 2500
            End If
        Else
            MouvementsBindingSource.Current("montant_timbre") = 0
        End If
        Try

            ' Validate pushes pending control edits and EndEdit commits the current row, so that
            ' Update writes the totals and stamp set above.
            Me.Validate()

            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)


        Catch ex As Exception
            MsgBox(ex.Message)
            ' Nothing was saved: the note is opened again for entry, as Modifier does.
            Modifier_Button_Click(sender, e)
            Exit Sub

        End Try
        MouvementsDataGridView.Refresh()
        ' The list is reloaded from the database and the saved index is applied again. The totals
        ' are then reloaded for the row at that index.
        Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
        MouvementsBindingSource.Position = idf
        Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
    End Sub

End Class
