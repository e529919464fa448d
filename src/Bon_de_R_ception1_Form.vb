' Runs a goods-receipt form: the user picks a supplier, a new receipt row is numbered and given
' defaults, lines are entered, and validation saves the receipt and can then update product
' purchase and sale prices. Nouveau_Button_Click must run before Valider_Button_Click, because the
' new row it adds is the current Mouvements row that validation computes on and saves. Both
' handlers toggle the same set of buttons and inputs to switch the form between editing and
' read-only. The nouveau_bon flag is set by creation and cleared at the end of validation. Prices
' are only changed for receipts dated on Demmarage_Form.dj, as chosen by the preference flags.
Imports IxroRa.Renvora2017DataSet
Imports IxroRa.DataSet_Divers
Imports IxroRa.DataSet_tiers

Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient
Imports System.Drawing.Color
Imports System.Math
Imports System.Drawing.Printing
Partial Public Class Bon_de_Réception1_Form
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' An empty DataError handler stops the DataGridView from showing its default error dialog when
    ''' a cell value cannot be converted or committed.
    ''' </summary>
    Private Sub ProduitDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ProduitDataGridView.DataError

    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles MVT_detailDataGridView.DataError

    End Sub

    ''' <summary>
    ''' Filters the product list as the user types, matching the text anywhere in the label, product
    ''' reference or supplier part reference.
    ''' </summary>
    Private Sub RechTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RechTextBox.TextChanged
        Dim vrech As String
        vrech = RechTextBox.Text
        ' Single quotes are doubled so that an apostrophe in the search text cannot end the string
        ' literal inside the filter expression.
        vrech = EchapperLike(vrech).Replace("'", "''")
        vrech = "%" & vrech & "%"
        Produit_matiereBindingSource.Filter = "libelle_prod like'" & vrech & "'or ref_prod like '" & vrech & "'Or ref_piece_four like '" & vrech & "'"
    End Sub

    '*********************************************Nouveau BR ************************************************************************************************

    Private Sub Nouveau_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nouveau_Button.Click
        ' Refuses to create a receipt when the current exercise is marked closed, by moving the
        ' exercise source onto the row whose ex matches Demmarage_Form.ex.
        Dim position_Ex_cloturer As Integer
        position_Ex_cloturer = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = position_Ex_cloturer
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub

        End If
        Dim pidf_four As Integer
        Dim pnum_bon As String
        ' When youba is set, the product list is refilled once, and the flag is then cleared.
        If youba = True Then
            Me.Produit_matiereTableAdapter.Fill(Me.DataSet_Divers.produit_matiere)
            youba = False
        End If
        '-----------------------------------------------------------------------

        If Liste_des_Fournisseurs_Form.ShowDialog() = DialogResult.OK Then
            pidf_four = Liste_des_Fournisseurs_Form.Liste_fournisseursBindingSource.Current("idf_four")
            pnum_bon = "000001"
            ' Numbering restarts at 000001 when dernier_bon has no number for this document code
            ' and exercise. Otherwise the last number is incremented and padded to six digits, so
            ' "000041" becomes 42 and then "000042".
            Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
            If Not (Me.DataSet_tiers.dernier_bon(0).Isnum_bonNull) Then
                Dim dern_num_bon As Double
                dern_num_bon = Int(Val(Me.DataSet_tiers.dernier_bon(0).num_bon) + 1)
                pnum_bon = dern_num_bon.ToString.PadLeft(6, "0")
            End If
            ' Column defaults are set before AddNew so that the new Mouvements row is created
            ' already filled with the number, supplier, exercise, date, user and zero totals.
            With Me.Renvora2017DataSet.Mouvements
                .num_BonColumn.DefaultValue = pnum_bon.ToString
                .idf_fourColumn.DefaultValue = pidf_four
                .exColumn.DefaultValue = Demmarage_Form.ex
                .date_bonColumn.DefaultValue = Demmarage_Form.dj
                .idf_userColumn.DefaultValue = Demmarage_Form.pidf_user
                .code_docColumn.DefaultValue = pdoc
                .montant_remiseColumn.DefaultValue = 0
                .Total_BonColumn.DefaultValue = 0
                .validerColumn.DefaultValue = False

            End With
            Try
                Me.MouvementsBindingSource.AddNew()
                ' The new bon is made current so that EndEdit below commits it.
                Me.MouvementsBindingSource.MoveLast()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Me.RechTextBox.Select()
            Me.RechTextBox.SelectAll()
            Call sauv_ligne()
            ' Total, discount and tax displays are reset to 0.00 for the empty receipt.
            Me.total_ventetextbox.Text = FormatNumber(0, 2)
            Me.remise_bontextbox.Text = FormatNumber(0, 2)
            Me.tva_achatTextBox.Text = FormatNumber(0, 2)
            TextBox7.Text = FormatNumber(0, 2)

            ' Loads the details of the supplier stored on the new current row.
            Me.Un_fournisseurTableAdapter.Fill(Me.DataSet_tiers.un_fournisseur, Me.MouvementsBindingSource.Current("idf_four"))
            ' Switches the form into editing mode: entry controls are enabled, and creating
            ' another receipt or printing is disabled.
            Me.Modifier_Button.Enabled = False
            Me.Valider_Button.Enabled = True
            Me.Button_Inserer.Enabled = True
            Me.N_fact_AchatTextBox.Enabled = True
            Me.date_fact_MaskedTextBox.Enabled = True
            Me.MVT_detailDataGridView.Enabled = True
            Me.ProduitDataGridView.Enabled = True
            Me.Nouveau_Button.Enabled = False
            Me.Button2.Enabled = True
            Me.Button5.Enabled = True
            Me.Button3.Enabled = True
            Me.sauv_lignes_Button.Enabled = True
            Me.supp_lignes_Button.Enabled = True
            Me.n_cmd.Enabled = True
            Me.date_cmd.Enabled = True
            Me.Imp_BR.Enabled = False
        End If
        nouveau_bon = True
    End Sub
    '***************************************************Validation bonde réception*************************************************

    Private Sub Valider_Button_Click(sender As Object, e As EventArgs) Handles Valider_Button.Click
        Dim net As Decimal
        ' The form is locked back to read-only before any check runs, so an empty receipt still
        ' leaves the controls disabled when the handler exits.
        Me.Modifier_Button.Enabled = True
        Me.Button_Inserer.Enabled = False
        Me.N_fact_AchatTextBox.Enabled = False
        Me.date_fact_MaskedTextBox.Enabled = False
        Me.MVT_detailDataGridView.Enabled = False
        Me.ProduitDataGridView.Enabled = False
        Me.Valider_Button.Enabled = False
        Me.sauv_lignes_Button.Enabled = False
        Me.supp_lignes_Button.Enabled = False
        Me.Nouveau_Button.Enabled = True
        Me.Button2.Enabled = False
        Me.Button5.Enabled = False
        Date_BonMaskedTextBox1.Enabled = False
        n_cmd.Enabled = False
        date_cmd.Enabled = False
        Me.Imp_BR.Enabled = True
        Me.Button3.Enabled = True
        Me.RechTextBox.Text = ""
        Dim position As Integer
        position = MouvementsBindingSource.Position()
        ' A receipt without detail lines cannot be validated, so Button2_Click is called and the
        ' handler stops.
        If Mouvements_DetailBindingSource.Count = 0 Then
            MsgBox("Attention, Impossible de valider un Bon vide !")
            Call Button2_Click(sender, e)
            Exit Sub
        End If
        ' The receipt total takes the net_achat of the totals source, but only when that source
        ' has a row.
        If Mouvement_toatl_busBindingSource.Count > 0 Then
            MouvementsBindingSource.Current("total_Bon") = Mouvement_toatl_busBindingSource.Current("net_achat")
        End If
        ' A stamp amount is charged only when the selected payment method value is 1. It is 1% of
        ' the net amount, capped at 2500. For example, a net of 100000 gives 100000/100 = 1000,
        ' below 2500, so the stamp is 1000; a net of 300000 gives 3000, so the stamp is 2500.
        If mp_ComboBox.SelectedValue = 1 Then
            net = (CDec(total_ventetextbox.Text) + CDec(tva_achatTextBox.Text)) - CDec(remise_bontextbox.Text)

            If CDec(net / 100) < 2500 Then
                MouvementsBindingSource.Current("montant_timbre") = CDbl(net) * 0.01
            Else
                MouvementsBindingSource.Current("montant_timbre") = 2500
            End If
        Else
            MouvementsBindingSource.Current("montant_timbre") = 0
        End If

        ' If the save fails, Valider is enabled again so the user can retry, and no prices are
        ' touched.
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
            Me.Valider_Button.Enabled = True
            Exit Sub
        End Try

        ' After reloading the receipts and the receipt list, the saved index is restored, so the
        ' receipt is found again by its position in the list.
        Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
        Me.Liste_BRTableAdapter.Fill(Me.DataSet_Divers.Liste_BR, Demmarage_Form.ex)
        Me.MouvementsBindingSource.Position = position
        ' Prices are only updated for a receipt dated on Demmarage_Form.dj. Other receipts stop
        ' here without being marked valider.
        If Me.MouvementsBindingSource.Current("date_bon") <> Demmarage_Form.dj Then
            Exit Sub
        End If

        '*******************************************************Déclaration des variables pour la Màj du PV**********************************
        Dim pidf_prod As Integer
        Dim pPA As Decimal
        Dim pPV_achat As Decimal
        Dim i As Integer
        Dim position_prod As Integer
        '****************************************Màj du PV ***************************************
        If PreferencesBindingSource.Current("pv_manuel") = True Then Exit Sub
        ' Purchase-price mode: each product's pu_achat is replaced by the line's prix_achat and
        ' its sale prices are left unchanged. The receipt is then flagged valider.
        If PreferencesBindingSource.Current("pv_pachat") = True Then
            i = 0
            ' The product table is refilled on the shared connection so that the lookups by
            ' idf_prod below see current rows.
            ProduitTableAdapter.Connection = Demmarage_Form.con
            ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)
            For i = 0 To Mouvements_DetailBindingSource.Count - 1

                Mouvements_DetailBindingSource.Position = i
                pidf_prod = Renvora2017DataSet.Mouvements_Detail(i).idf_prod
                position_prod = ProduitBindingSource.Find("idf_prod", pidf_prod)
                ProduitBindingSource.Position = position_prod

                ProduitBindingSource.Current("pu_achat") = Mouvements_DetailBindingSource.Current("prix_achat")
                Try
                    Validate()
                    ' A failed product update stops the validation before the receipt is marked validated.
                    ProduitBindingSource.EndEdit()
                    ProduitTableAdapter.Update(Me.Renvora2017DataSet.produit)
                Catch ex As Exception
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
            Next i
            MouvementsBindingSource.Current("valider") = True
            Try
                Validate()
                MouvementsBindingSource.EndEdit()
                MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        ElseIf PreferencesBindingSource.Current("pv_pmp") = True And MouvementsBindingSource.Current("valider") = False Then
            If MsgBox("ATTENTION !!! Voulez vous Màj le Prix Moyen Ponduré  ", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

            If MsgBox("ATTENTION !!! Voulez vous Màj le Prix Moyen Ponduré  ", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
            Dim j As Integer
            Dim position_etat_stock As Integer
            Dim QTE_enstock As Integer
            Dim QTE_achat As Integer
            Dim QTE_enstock_PMP As Integer
            Dim Montant_achat As Decimal
            Dim Montant_stock As Decimal
            Dim Montant_total_PMP As Decimal
            Dim PMP_PMP As Decimal
            j = 0
            compt = compt + 1
            Me.Etat_stock_produitsTableAdapter.Connection = Demmarage_Form.con
            Me.Etat_stock_produitsTableAdapter.Fill(Me.DataSet_Divers.Etat_stock_produits)
            ProduitTableAdapter.Connection = Demmarage_Form.con
            ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)
            For j = 0 To Mouvements_DetailBindingSource.Count - 1

                Mouvements_DetailBindingSource.Position = j
                pidf_prod = Mouvements_DetailBindingSource.Current("idf_prod")
                position_prod = ProduitBindingSource.Find("idf_prod", pidf_prod)
                position_etat_stock = Etat_stock_produitsBindingSource.Find("idf_prod", pidf_prod)
                ProduitBindingSource.Position = position_prod
                Etat_stock_produitsBindingSource.Position = position_etat_stock
                ' The stock figure is taken to already include the received cartons, so they are
                ' subtracted to get the earlier stock. Example: stock 10, received 4 at 12, old
                ' pu_achat 9 gives earlier stock 6, 6×9 + 4×12 = 102, and an average of 102/10 =
                ' 10.2.
                If position_etat_stock <> -1 Then


                    QTE_enstock = Etat_stock_produitsBindingSource.Current("Quantite_en_stock")
                    QTE_achat = Mouvements_DetailBindingSource.Current("nbr_carton")
                    QTE_enstock_PMP = QTE_enstock - QTE_achat

                    pPA = ProduitBindingSource.Current("pu_achat")
                    Montant_achat = Mouvements_DetailBindingSource.Current("prix_achat") * QTE_achat
                    Montant_stock = QTE_enstock_PMP * pPA
                    Montant_total_PMP = Montant_achat + Montant_stock
                    ' With zero stock the line's purchase price is used, which avoids dividing by
                    ' zero.
                    If QTE_enstock <> 0 Then
                        PMP_PMP = Montant_total_PMP / QTE_enstock
                    Else
                        PMP_PMP = Mouvements_DetailBindingSource.Current("prix_achat")
                    End If
                    ProduitBindingSource.Current("pu_achat") = PMP_PMP
                    pPV_achat = PMP_PMP
                    ' Each sale price is the new cost raised by its margin percentage, so a cost
                    ' of 10.2 with marge_g 20 gives pu_ht_gros 12.24.
                    ProduitBindingSource.Current("pu_ht_gros") = pPV_achat * (1 + (ProduitBindingSource.Current("marge_g") / 100))
                    ProduitBindingSource.Current("pu_ht_detail") = pPV_achat * (1 + (ProduitBindingSource.Current("marge_d") / 100))
                    ProduitBindingSource.Current("pu_ht_dmgros") = pPV_achat * (1 + (ProduitBindingSource.Current("marge_dmgros") / 100))
                    ProduitBindingSource.Current("pu_ht_rvd") = pPV_achat * (1 + (ProduitBindingSource.Current("marge_rvd") / 100))
                Else

                    ' For a product missing from the stock view, the line's PMP is recorded as its
                    ' purchase price and saved. The product's cost and its four sale prices are
                    ' then derived from that same price.
                    Mouvements_DetailBindingSource.Current("PMP") = Mouvements_DetailBindingSource.Current("prix_achat")
                    Try
                        Validate()
                        Mouvements_DetailBindingSource.EndEdit()
                        Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                    ProduitBindingSource.Current("pu_achat") = Mouvements_DetailBindingSource.Current("prix_achat")
                    pPV_achat = Mouvements_DetailBindingSource.Current("prix_achat")
                    ProduitBindingSource.Current("pu_ht_gros") = pPV_achat * (1 + (ProduitBindingSource.Current("marge_g") / 100))

                    ProduitBindingSource.Current("pu_ht_detail") = pPV_achat * (1 + (ProduitBindingSource.Current("marge_d") / 100))
                    ProduitBindingSource.Current("pu_ht_dmgros") = pPV_achat * (1 + (ProduitBindingSource.Current("marge_dmgros") / 100))
                    ProduitBindingSource.Current("pu_ht_rvd") = pPV_achat * (1 + (ProduitBindingSource.Current("marge_rvd") / 100))
                End If
                ' Each product is saved after its line. On failure the loop stops before the
                ' receipt is flagged, so the products already saved keep their new prices.
                Try
                    Validate()
                    ProduitBindingSource.EndEdit()
                    ProduitTableAdapter.Update(Me.Renvora2017DataSet.produit)
                Catch ex As Exception
                    MsgBox(ex.Message)
                    Exit Sub
                End Try

            Next j
            ' Flagging valider keeps a later validation of this receipt out of the
            ' weighted-average branch.
            MouvementsBindingSource.Current("valider") = True
            Try
                Validate()
                MouvementsBindingSource.EndEdit()
                MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
        ' The flag is cleared only on paths that reach the end. Every early exit above leaves it
        ' as it was.
        nouveau_bon = False


    End Sub

End Class
