' Manages the provisional invoice screen for documents coded "FR": it binds every table adapter to
' the shared connection on Demmarage_Form, loads lookups and the invoices of the current year, and
' computes the VAT factors used for pricing. When the test flag is set on load, it builds a new
' invoice from the delivery note current on Bon_de_Livraison_Form. It copies that note's lines,
' saves them, and writes the recomputed totals back to the header. Nouveau_Button starts a blank
' invoice for a client picked in a dialog. Both paths number the invoice as the last number for
' this code and year plus one.
Imports System.Data.OleDb
Imports System.ComponentModel
Partial Public Class Provisoire_Facture_Form
    Inherits System.Windows.Forms.Form

    Private Sub Provisoire_Facture_Form_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Clears the flag that Load sets to True once binding is finished.
        ok_combo = False
    End Sub
    Private Sub Provisoire_Facture_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pdoc = "FR"
        ProduitTableAdapter.Connection = Demmarage_Form.con
        ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)

        ClientTableAdapter.Connection = Demmarage_Form.con
        ClientTableAdapter.Fill(Me.Renvora2017DataSet.client)
        MagasinsTableAdapter.Connection = Demmarage_Form.con
        MagasinsTableAdapter.Fill(Me.Renvora2017DataSet.magasins)
        PreferencesTableAdapter.Connection = Demmarage_Form.con
        PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)
        ' For example, tva_max 19 gives tva_val 0.19 and tot_div 1.19, the divisor used below to
        ' take VAT out of a VAT-inclusive price.
        tva_val = PreferencesBindingSource.Current("tva_max") / 100
        tot_div = 1 + tva_val
        Famille_produitTableAdapter.Connection = Demmarage_Form.con
        Famille_produitTableAdapter.Fill(Me.Renvora2017DataSet.famille_produit)
        MouvementsTableAdapter.Connection = Demmarage_Form.con
        Mouvements_DetailTableAdapter.Connection = Demmarage_Form.con
        Un_clientTableAdapter.Connection = Demmarage_Form.con
        Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        Etat_Stock_PFTableAdapter.Connection = Demmarage_Form.con
        Etat_Stock_PFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_PF)
        Dernier_bonTableAdapter.Connection = Demmarage_Form.con
        Dernier_bonTableAdapter.Fill(DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
        Mode_pmtTableAdapter.Connection = Demmarage_Form.con
        Mode_pmtTableAdapter.Fill(Me.Renvora2017DataSet.mode_pmt)
        Detail_BLTableAdapter.Connection = Demmarage_Form.con

        ' Builds an invoice from the delivery note current on Bon_de_Livraison_Form, saves it and
        ' leaves the form locked in read-only mode.
        If test = True Then
            Dim ref As String = "000001"
            Dernier_bonTableAdapter.Fill(DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
            ' dernier_bon(0) must exist. A null num_bon means there is no earlier invoice, so
            ' numbering starts at "000001". Otherwise "000041" becomes Val 41 plus 1, which is 42,
            ' padded to "000042".
            If Me.DataSet_tiers.dernier_bon(0).Isnum_bonNull = False Then
                ref = Int(Val(Me.DataSet_tiers.dernier_bon(0).num_bon) + 1).ToString.PadLeft(6, "0")
            End If

            ' Column defaults are set before AddNew so the new header row takes the number,
            ' client, year, date, document code and zero amounts without setting each field.
            With Renvora2017DataSet.Mouvements
                .num_BonColumn.DefaultValue = ref
                .idf_clientColumn.DefaultValue = Bon_de_Livraison_Form.MouvementsBindingSource.Current("idf_client")
                .idf_fourColumn.DefaultValue = Nothing
                .exColumn.DefaultValue = Demmarage_Form.ex
                .date_bonColumn.DefaultValue = Demmarage_Form.dj
                .code_docColumn.DefaultValue = pdoc
                .montant_remiseColumn.DefaultValue = 0
                .montant_timbreColumn.DefaultValue = 0
                .Total_HTColumn.DefaultValue = 0
                .Total_TVAColumn.DefaultValue = 0
                .idf_mpColumn.DefaultValue = 3
            End With
            Try
                MouvementsBindingSource.AddNew()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            sauv_ligne()
            total_ventetextbox.Text = "0.00"
            Timbre_bontextbox.Text = "0.00"
            remise_produitTextBox.Text = "0.00"
            TextBox7.Text = "0.00"
            Un_clientTableAdapter.Fill(Me.DataSet_tiers.Un_client, CInt(MouvementsBindingSource.Current("idf_client")))
            Dim pos As Integer = Bon_de_Livraison_Form.MouvementsBindingSource.Position
            ' mvt_idf of the source delivery note, used below to load its lines into Detail_BL.
            Dim letest As Integer = Bon_de_Livraison_Form.MouvementsBindingSource.Current("mvt_idf")
            Bon_de_Livraison_Form.MouvementsBindingSource.Position = pos
            Try
                Me.Validate()
                MouvementsBindingSource.EndEdit()
                MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Detail_BLTableAdapter.Connection = Demmarage_Form.con
            Detail_BLTableAdapter.Fill(DataSet_Divers.Detail_BL, letest)

            ' Assumes the header just saved is the last row of the binding source, so its mvt_idf
            ' is the key for the copied lines.
            MouvementsBindingSource.MoveLast()
            Dim ref_bon As Integer = MouvementsBindingSource.Current("mvt_idf")

            Dim I As Integer = 0
            ' Each delivery-note line becomes one Mouvements_Detail row through column defaults.
            ' The quantity goes into nbr_carton with colisage 1 and no separate units.
            For I = 0 To Detail_BLBindingSource.Count - 1
                ' Détail du BL
                Detail_BLBindingSource.Position = I
                With Renvora2017DataSet.Mouvements_Detail
                    .mvt_idfColumn.DefaultValue = ref_bon
                    .prix_achatColumn.DefaultValue = 0
                    .idf_prodColumn.DefaultValue = Detail_BLBindingSource.Current("idf_prod")
                    .libelle_prodColumn.DefaultValue = Detail_BLBindingSource.Current("libelle_prod")
                    ' With format_deux true, the price is copied as is and VAT is 0. Otherwise VAT
                    ' is tva_max and the price is divided by tot_div, for example 119 / 1.19 =
                    ' 100.
                    If PreferencesBindingSource.Current("format_deux") = True Then

                        .taux_tvaColumn.DefaultValue = 0
                    Else
                        .taux_tvaColumn.DefaultValue = PreferencesBindingSource.Current("tva_max")
                    End If
                    .taux_remiseColumn.DefaultValue = Detail_BLBindingSource.Current("taux_remise")
                    .nbr_cartonColumn.DefaultValue = Detail_BLBindingSource.Current("Qtite")

                    .nbr_uniteColumn.DefaultValue = 0
                    .montantColumn.DefaultValue = 0
                    .colisageColumn.DefaultValue = 1
                    .exColumn.DefaultValue = Demmarage_Form.ex
                    .code_docColumn.DefaultValue = pdoc
                    If PreferencesBindingSource.Current("format_deux") = True Then
                        .prix_venteColumn.DefaultValue = Detail_BLBindingSource.Current("prix_vente")
                    Else
                        .prix_venteColumn.DefaultValue = Detail_BLBindingSource.Current("prix_vente") / tot_div
                    End If


                End With
                Try
                    ' AddNew creates the row from the defaults and EndEdit commits it to the
                    ' table. Errors are ignored so that one bad line does not stop the copy of the
                    ' others.
                    CType(Mouvements_DetailBindingSource.AddNew(), DataRowView).EndEdit()
                Catch ex As Exception
                End Try


            Next I
            Try
                Me.Validate()
                Mouvements_DetailBindingSource.EndEdit()
                ' Every copied line is sent to the database in one update after the loop.
                Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Update des quantités / Montant
            Try
                ' Reloads the aggregated totals, the saved lines and the stock state for the new
                ' invoice. Failures here are silently ignored.
                Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, ref_bon)
                Mouvements_DetailTableAdapter.Fill(Renvora2017DataSet.Mouvements_Detail, ref_bon)
                Etat_Stock_PFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_PF)
            Catch ex As Exception

            End Try
            ' Copies net, pre-tax and VAT totals from the aggregate query into the header and
            ' saves them. When the query returns no row, the header keeps its zero totals.
            If Mouvement_toatl_busBindingSource.Count > 0 Then
                MouvementsBindingSource.Current("total_Bon") = Mouvement_toatl_busBindingSource.Current("net_vente")
                MouvementsBindingSource.Current("total_ht") = Mouvement_toatl_busBindingSource.Current("tot_vente")
                MouvementsBindingSource.Current("total_tva") = Mouvement_toatl_busBindingSource.Current("total_tva_vente")
                Try
                    Me.Validate()
                    MouvementsBindingSource.EndEdit()
                    MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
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
            choix_bl_Button.Enabled = False
            mp_ComboBox.Enabled = False
            cheque_TextBox.Enabled = False
            ' Shows the second tab once the generated invoice is saved.
            TabControl1.SelectedIndex = 1

        End If
        ok_combo = True
        MouvementsTableAdapter.Connection = Demmarage_Form.con
        ' Loads only this document code for the current year. It runs after the test branch, so a
        ' generated invoice is reloaded from the database.
        MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
        If MouvementsBindingSource.Count > 0 Then
            Dim ref_bon As Integer = MouvementsBindingSource.Current("mvt_idf")
            Mouvements_DetailTableAdapter.Fill(Renvora2017DataSet.Mouvements_Detail, ref_bon)
            Un_clientTableAdapter.Fill(Me.DataSet_tiers.Un_client, MouvementsBindingSource.Current("idf_client"))
            Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, ref_bon)
        End If
        ' Set after the fill so each line shows quantity × price with VAT × (1 − discount). For
        ' example, 2 × 100 × 1.19 × 0.9 = 214.2.
        Renvora2017DataSet.Mouvements_Detail.sous_totalColumn.Expression = "nbr_carton  * (Prix_Vente * (1 + taux_tva / 100) * (1-Taux_Remise / 100))"
        If MouvementsBindingSource.Count > 0 Then
            ' Positions on the last invoice of the year. The controls below start locked until
            ' Nouveau_Button is used.
            MouvementsBindingSource.MoveLast()
        End If
        Nouveau_Button.Enabled = True
        Valider_Button.Enabled = False
        Button_Inserer.Enabled = False
        Mouvements_DetailDataGridView.Enabled = False
        ProduitDataGridView.Enabled = False
        sauv_lignes_Button.Enabled = False
        supp_lignes_Button.Enabled = False
        Button2.Enabled = False
        Button5.Enabled = False
        choix_bl_Button.Enabled = False
        mp_ComboBox.Enabled = False
        cheque_TextBox.Enabled = False

    End Sub
    ''' <summary>
    ''' Empty handler, so formatting or conversion errors in this grid produce no error dialog.
    ''' </summary>
    Private Sub ProduitDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ProduitDataGridView.DataError

    End Sub
    Private Sub Mouvements_DetailDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Mouvements_DetailDataGridView.DataError

    End Sub
    Private Sub RechTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechTextBox.TextChanged
        ' The search text is matched anywhere in libelle_prod. Single quotes are doubled so the
        ' filter string literal stays closed, for example l'eau becomes %l''eau%.
        Dim tex As String = EchapperLike(RechTextBox.Text)
        tex = "%" + tex.Replace("'", "''") + "%"
        Etat_Stock_PFBindingSource.Filter = "libelle_prod like'" + tex + "'"
    End Sub
    Private Sub Nouveau_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nouveau_Button.Click
        ' An invoice needs a client, so creation is refused when the client table is empty.
        If ClientBindingSource.Count = 0 Then
            MsgBox("Ajouter au moin un Client !")

        Else

            If Liste_des_clients_Form.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The client selected in the dialog becomes the default idf_client of the new
                ' header.
                Dim ref_client As Integer = Liste_des_clients_Form.Liste_des_clientsBindingSource.Current("idf_client")
                Dim ref As String = "000001"
                ' Same numbering rule as in Load, reread just before insertion so the next free
                ' number for this code and year is used.
                Dernier_bonTableAdapter.Fill(DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)

                If Me.DataSet_tiers.dernier_bon(0).Isnum_bonNull = False Then
                    ref = Int(Val(Me.DataSet_tiers.dernier_bon(0).num_bon) + 1).ToString.PadLeft(6, "0")
                End If

                With Renvora2017DataSet.Mouvements
                    .num_BonColumn.DefaultValue = ref
                    .idf_clientColumn.DefaultValue = ref_client
                    .idf_fourColumn.DefaultValue = Nothing
                    .exColumn.DefaultValue = Demmarage_Form.ex
                    .date_bonColumn.DefaultValue = Demmarage_Form.dj
                    ' Unlike the Load path, the new header also records the current user.
                    .idf_userColumn.DefaultValue = Demmarage_Form.pidf_user
                    .code_docColumn.DefaultValue = pdoc
                    .montant_remiseColumn.DefaultValue = 0
                    .montant_timbreColumn.DefaultValue = 0
                    .Total_HTColumn.DefaultValue = 0
                    .Total_TVAColumn.DefaultValue = 0
                    .idf_mpColumn.DefaultValue = 3

                End With
                Try
                    ' EndEdit commits the new row to the in-memory table only. No adapter update
                    ' is made here.
                    CType(MouvementsBindingSource.AddNew(), DataRowView).EndEdit()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                sauv_ligne()
                total_ventetextbox.Text = FormatNumber(0, 2)
                Timbre_bontextbox.Text = FormatNumber(0, 2)
                remise_produitTextBox.Text = FormatNumber(0, 2)
                TextBox7.Text = FormatNumber(0, 2)
                Un_clientTableAdapter.Fill(Me.DataSet_tiers.Un_client, CInt(MouvementsBindingSource.Current("idf_client")))
                ' Switches the form into editing mode: the line grids and save buttons open,
                ' Modifier and Nouveau lock, and printing is disabled.
                Modifier_Button.Enabled = False
                Valider_Button.Enabled = True
                Button_Inserer.Enabled = True
                Mouvements_DetailDataGridView.Enabled = True
                ProduitDataGridView.Enabled = True
                Nouveau_Button.Enabled = False
                Button2.Enabled = True
                Button5.Enabled = True
                choix_bl_Button.Enabled = True
                mp_ComboBox.Enabled = True
                cheque_TextBox.Enabled = True
                sauv_lignes_Button.Enabled = True
                supp_lignes_Button.Enabled = True
                Imp_feuille_invButton.Enabled = False
            End If
            ' Runs whenever clients exist, even when the client dialog was cancelled and no
            ' invoice was created.
            choix_bl_Button_Click(sender, e)
        End If
    End Sub
End Class
