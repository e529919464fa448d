' Drives a sales invoice screen whose document code is "FC". On load it points every table adapter
' at the shared connection held by Demmarage_Form, loads reference data and sets computed
' line-total columns. When the test flag is set, it also builds a new invoice from the current
' record of Proforma_Facture_Form and copies that record's lines. Nouveau_Button_Click opens a new
' header for a client picked in a dialog and unlocks the editing controls; Valider_Button_Click
' locks them again, copies the totals onto the header, computes the stamp amount and saves. Both
' creation paths number the invoice from the dernier_bon query and set header values as column
' DefaultValue before AddNew.
Imports Microsoft.Reporting.WinForms
Partial Public Class Facture_de_Vente_Form
    Inherits System.Windows.Forms.Form

    Private Sub Facture_de_Vente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both flags are reset on every load; youba True makes the first Nouveau click load the
        ' stock list.
        leger = True
        youba = True
        ' d1 starts at 1 January of the exercise year: with ex = 24 the text becomes "01/01/2024".
        d1.Text = "01/01/20" + Demmarage_Form.ex.ToString
        d2.Text = Date.Today.ToString
        ' Every adapter gets Demmarage_Form.con before any Fill, so all queries and updates go
        ' through that one connection.
        Me.PreferencesTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)
        Me.ExerciceTableAdapter.Connection = Demmarage_Form.con
        Me.ExerciceTableAdapter.Fill(Me.Renvora2017DataSet.Exercice)

        Me.ProduitTableAdapter.Connection = Demmarage_Form.con

        Me.ClientTableAdapter.Connection = Demmarage_Form.con

        Me.MagasinsTableAdapter.Connection = Demmarage_Form.con

        Me.Famille_produitTableAdapter.Connection = Demmarage_Form.con

        Me.MouvementsTableAdapter.Connection = Demmarage_Form.con

        Me.Mouvements_DetailTableAdapter.Connection = Demmarage_Form.con
        Me.Un_clientTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con


        Me.Etat_Stock_PFTableAdapter.Connection = Demmarage_Form.con

        Me.Dernier_bonTableAdapter.Connection = Demmarage_Form.con
        Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
        Me.Mode_pmtTableAdapter.Connection = Demmarage_Form.con
        Me.Mode_pmtTableAdapter.Fill(Me.Renvora2017DataSet.mode_pmt)
        Me.Un_utilisateurTableAdapter.Connection = Demmarage_Form.con
        Me.Un_utilisateurTableAdapter.Fill(Me.DataSet_tiers.un_utilisateur, Demmarage_Form.pidf_user)


        Me.Detail_BLTableAdapter.Connection = Demmarage_Form.con

        ' pdoc is the document code used for numbering and for the code_doc default of both header
        ' and lines.
        pdoc = "FC"
        ok_combo = True
        Me.MouvementsTableAdapter.Connection = Demmarage_Form.con
        Me.Liste_FCTableAdapter.Connection = Demmarage_Form.con
        Me.Liste_FCTableAdapter.Fill(Me.DataSet_Divers.liste_FC, Demmarage_Form.ex)
        Liste_FCBindingSource.MoveLast()
        ' Line total with tax and discount: 10 cartons at 100 with taux_tva 19 and Taux_Remise 5
        ' give 10 × 100 × 1.19 × 0.95 = 1130.5.
        Me.Renvora2017DataSet.Mouvements_Detail.sous_totalColumn.Expression = "nbr_carton  * (Prix_Vente * (1 + taux_tva / 100) * (1-Taux_Remise / 100))"
        ' The pre-tax amount ignores tax and discount, so the same line gives 10 × 100 = 1000.
        Me.Renvora2017DataSet.Mouvements_Detail.montant_htColumn.Expression = "nbr_carton  * Prix_Vente "
        If MouvementsBindingSource.Count > 0 Then
            MouvementsBindingSource.MoveLast()
        End If
        ' Copy path: turns the current Proforma_Facture_Form record and its lines into a new saved
        ' invoice, then leaves it locked.
        If test = True Then
            Dim NUM_BON As String = "000001"
            Dim pidf_mvt As Integer
            Dim deb_position As Integer
            Dim idf_mvt As Integer
            Dim i As Integer
            Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
            If Me.DataSet_tiers.dernier_bon(0).Isnum_bonNull = False Then
                Dim x As Double
                ' The next number is the last one plus one, padded to six digits: "000041" becomes
                ' "000042". A non-numeric value goes through Val as 0 and yields "000001", as does
                ' a null number_bon.
                x = Int(Val(Me.DataSet_tiers.dernier_bon(0).num_bon) + 1)
                NUM_BON = x.ToString.PadLeft(6, "0")
            End If
            ' AddNew builds the row from these DefaultValue settings, and they stay on the table
            ' for later rows until changed; the client is taken from the proforma's current
            ' record.
            With Me.Renvora2017DataSet.Mouvements
                .num_BonColumn.DefaultValue = NUM_BON
                .idf_clientColumn.DefaultValue = Proforma_Facture_Form.MouvementsBindingSource.Current("idf_client")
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
                ' EndEdit commits the new row into the Mouvements table so it becomes the current
                ' header.
                CType(MouvementsBindingSource.AddNew(), DataRowView).EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            sauv_ligne()
            total_ventetextbox.Text = "0.00"
            Timbre_bontextbox.Text = FormatNumber(0, 2)
            remise_produitTextBox.Text = "0.00"
            TextBox7.Text = "0.00"
            Me.Un_clientTableAdapter.Fill(Me.DataSet_tiers.Un_client, MouvementsBindingSource.Current("idf_client"))
            deb_position = Proforma_Facture_Form.MouvementsBindingSource.Position
            ' The proforma's mvt_idf is the key used below to load its lines into Detail_BL.
            pidf_mvt = Proforma_Facture_Form.MouvementsBindingSource.Current("mvt_idf")
            Proforma_Facture_Form.MouvementsBindingSource.Position = deb_position
            Try
                Me.Validate()
                Me.MouvementsBindingSource.EndEdit()
                ' The header is written before its lines are added, and its mvt_idf is then read
                ' from the last row to serve as the lines' key.
                Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Me.Detail_BLTableAdapter.Connection = Demmarage_Form.con
            Me.Detail_BLTableAdapter.Fill(Me.DataSet_Divers.Detail_BL, pidf_mvt)
            MouvementsBindingSource.MoveLast()
            idf_mvt = MouvementsBindingSource.Current("mvt_idf")
            i = 0
            ' Each proforma line is copied by setting its values as detail column defaults and
            ' calling AddNew. Qtite goes into nbr_carton, nbr_unite and montant start at 0,
            ' colisage at 1. A line whose AddNew fails is skipped with no message.
            For i = 0 To Detail_BLBindingSource.Count - 1
                'Remplir le dernier bon livraison
                Detail_BLBindingSource.Position = i
                With Me.Renvora2017DataSet.Mouvements_Detail
                    .mvt_idfColumn.DefaultValue = idf_mvt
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

                    CType(Me.Mouvements_DetailBindingSource.AddNew(), DataRowView).EndEdit()

                Catch ex As Exception

                End Try
            Next
            Try
                Me.Validate()
                Me.Mouvements_DetailBindingSource.EndEdit()
                ' All copied lines are sent to the database in one Update.
                Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                ' Reloads the totals, the saved lines of the new invoice and the stock list; a
                ' failure here passes silently.
                Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, idf_mvt)
                Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, idf_mvt)
                Me.Etat_Stock_PFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_PF)
            Catch ex As Exception

            End Try
            ' The totals are updated only when the totals query returns a row.
            If Me.Mouvement_toatl_busBindingSource.Count > 0 Then
                ' net_vente goes to total_Bon, tot_vente to total_ht and total_tva_vente to
                ' total_tva, and the header is saved again.
                MouvementsBindingSource.Current("total_Bon") = Me.Mouvement_toatl_busBindingSource.Current("net_vente")
                MouvementsBindingSource.Current("total_ht") = Me.Mouvement_toatl_busBindingSource.Current("tot_vente")
                MouvementsBindingSource.Current("total_tva") = Me.Mouvement_toatl_busBindingSource.Current("total_tva_vente")

                Try
                    Me.Validate()
                    Me.MouvementsBindingSource.EndEdit()
                    Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            ' The copied invoice ends in the same locked state as after Valider, with Modifier and
            ' Nouveau available.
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
            Me.Liste_FCTableAdapter.Fill(Me.DataSet_Divers.liste_FC, Demmarage_Form.ex)
            MouvementsBindingSource.MoveLast()
            Liste_FCBindingSource.MoveLast()
            TabControl1.SelectedIndex = 1
            ' Clearing test makes the copy run once per setting of the flag.
            test = False
        End If
        ' These run on every load, so the form always opens with editing locked until Nouveau is
        ' clicked.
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
    ''' Because DataError is handled, the grid shows no default error dialog for a bad cell value;
    ''' the same holds for the detail grid below.
    ''' </summary>
    Private Sub ProduitDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ProduitDataGridView.DataError
    End Sub
    Private Sub Mouvements_DetailDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Mouvements_DetailDataGridView.DataError
    End Sub
    Private Sub RechTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechTextBox.TextChanged
        ' Doubling quotes and bracketing * % [ ] keep the filter valid. The % on both sides matches
        ' the text anywhere in the label or reference.
        Dim cher As String = EchapperLike(RechTextBox.Text).Replace("'", "''")
        cher = "%" & cher & "%"
        ' Typing vis gives the filter libelle_prod like'%vis%'or ref_prod like'%vis%' on the stock
        ' list.
        Etat_Stock_PFBindingSource.Filter = "libelle_prod like'" & cher & "'or ref_prod like'" & cher & "'"
    End Sub
    Private Sub Nouveau_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nouveau_Button.Click
        Dim idf_clt As Integer
        Dim num_bon As String
        ' The exercise row matching ex is made current so its cloture flag can block new invoices
        ' in a closed year.
        ExerciceBindingSource.Position = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If
        ' The stock list is loaded only on the first new invoice after the form loads.
        If youba = True Then
            Me.Etat_Stock_PFTableAdapter.Connection = Demmarage_Form.con
            Me.Etat_Stock_PFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_PF)
            youba = False
        End If
        If ClientBindingSource.Count = 0 Then
            MsgBox("Ajouter au moin un Client !")
            Exit Sub
        End If
        ' Only an OK result creates a header; cancelling leaves the form as it was.
        If Liste_des_clients_Form.ShowDialog() = DialogResult.OK Then
            idf_clt = Liste_des_clients_Form.Liste_des_clientsBindingSource.Current("idf_client")
            ' Same numbering as the copy path, starting from "000001" when no previous number
            ' exists.
            num_bon = "000001"
            Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
            If Me.DataSet_tiers.dernier_bon(0).Isnum_bonNull = False Then
                Dim x As Double
                x = Int(Val(Me.DataSet_tiers.dernier_bon(0).num_bon) + 1)
                num_bon = x.ToString.PadLeft(6, "0")
            End If
            ' Unlike the copy path, this also records the current user as idf_user.
            With Me.Renvora2017DataSet.Mouvements
                .num_BonColumn.DefaultValue = num_bon.ToString
                .idf_clientColumn.DefaultValue = idf_clt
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
                CType(MouvementsBindingSource.AddNew(), DataRowView).EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Focus moves to the search box so products can be looked up straight away.
            RechTextBox.Select()
            RechTextBox.SelectAll()

            sauv_ligne()
            total_ventetextbox.Text = FormatNumber(0, 2)
            Timbre_bontextbox.Text = FormatNumber(0, 2)
            remise_produitTextBox.Text = FormatNumber(0, 2)
            TextBox7.Text = FormatNumber(0, 2)
            Me.Un_clientTableAdapter.Fill(Me.DataSet_tiers.Un_client, MouvementsBindingSource.Current("idf_client"))
            ' Opens the editing state: lines, payment mode and line buttons on, Nouveau and
            ' Modifier off.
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
            ' Printing stays off until the invoice is validated.
            Imp_feuille_invButton.Enabled = False
        End If

    End Sub

    Private Sub Valider_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Valider_Button.Click
        Dim TOT_VNT As Decimal
        Dim idf_mvt As Integer
        Dim pos As Integer
        ' Controls are locked first, so every exit below leaves editing closed except the missing
        ' payment mode case, which reopens some.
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
        Num_BonTextBox.Enabled = False
        Date_BonMaskedTextBox1.Enabled = False

        ' Commits any pending grid edit so the line count below sees it.
        Mouvements_DetailBindingSource.EndEdit()
        ' A date before 1 January of the exercise year only gets an error mark; execution
        ' continues and the invoice is still saved.
        If CDate(Date_BonMaskedTextBox1.Text) < CDate("01/01/20" + Demmarage_Form.ex.ToString) Then
            ErrorProvider1.SetError(Date_BonMaskedTextBox1, "Attention, date de fcature hors l'année 20" + Demmarage_Form.ex.ToString)
            Date_BonMaskedTextBox1.Select()
            Date_BonMaskedTextBox1.SelectAll()
        End If
        pos = MouvementsBindingSource.Position
        ' An invoice with no lines is not saved; the message is followed by Button2_Click with the
        ' same arguments.
        If Mouvements_DetailBindingSource.Count = 0 Then
            MsgBox("Attention, Impossible de valider une Facture vide !")
            Button2_Click(sender, e)
        Else
            If Mouvement_toatl_busBindingSource.Count > 0 Then
                MouvementsBindingSource.Current("total_Bon") = Mouvement_toatl_busBindingSource.Current("net_vente")
                MouvementsBindingSource.Current("total_ht") = Mouvement_toatl_busBindingSource.Current("tot_vente")
                MouvementsBindingSource.Current("total_tva") = Mouvement_toatl_busBindingSource.Current("total_tva_vente")
            End If
            ' Without a payment mode nothing is saved; Valider, the mode list and the cheque box
            ' are reopened for another try.
            If mp_ComboBox.SelectedIndex = -1 Then
                MsgBox("Attention ! Veuillez renseigner le champ << Mode de Paiement >>")
                Modifier_Button.Enabled = False
                Valider_Button.Enabled = True
                mp_ComboBox.Enabled = True
                cheque_TextBox.Enabled = True
                mp_ComboBox.Select()
            Else
                ' Total with tax minus the invoice discount: 150000 + 28500 - 1000 gives 177500.
                TOT_VNT = Mouvement_toatl_busBindingSource.Current("tot_vente") + Mouvement_toatl_busBindingSource.Current("total_tva_vente") - CDec(remise_bontextbox.Text)


                ' Only mode 1 carries a stamp of 1 percent capped at 2500. For 177500, 1775 is
                ' under 2500, so the stamp is 1775. For 300000 the test value is 3000, so the
                ' stamp is 2500.
                If mp_ComboBox.SelectedValue = 1 Then
                    If ((TOT_VNT) / 100) < 2500 Then

                        MouvementsBindingSource.Current("montant_timbre") = Convert.ToDouble(TOT_VNT) * (0.01)

                    Else
                        MouvementsBindingSource.Current("montant_timbre") = 2500

                    End If
                Else
                    MouvementsBindingSource.Current("montant_timbre") = 0
                End If

                Try
                    Me.Validate()
                    Me.MouvementsBindingSource.EndEdit()
                    Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ' Reloads the stamp box from the saved header so it shows the computed amount.
                Timbre_bontextbox.DataBindings(0).ReadValue()

                idf_mvt = MouvementsBindingSource.Current("mvt_idf")
                ' Refills the totals for this invoice, then the invoice list for the exercise.
                Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))

                Liste_FCTableAdapter.Fill(Me.DataSet_Divers.liste_FC, Demmarage_Form.ex)
                ' Returns to the header that was current before the save.
                MouvementsBindingSource.Position = pos
            End If
        End If
    End Sub

End Class
