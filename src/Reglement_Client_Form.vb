''' <summary>
''' Records a client payment against a sale, prefilled from the public fields the caller sets before
''' showing the form. Load attaches every table adapter to the shared connection in Demmarage_Form,
''' fills the lookup and payment tables, and starts a new payment row. On validation, the form
''' checks the amount and works out which open form it was called from: a delivery-note list, an
''' invoice list or the client ledger. It copies the payment mode and piece number onto that sale's
''' movement row. It then saves the payment, reloads the caller's list and restores the caller's
''' position. Finally it selects the newest payment so a receipt can be printed for it.
''' </summary>
Public Class Reglement_Client_Form
    Public pcli_idf As Integer = -1
    Public pdoc_val As String = ""
    Public pmontant As Decimal = 0.0
    Public pmov_idf As Integer = -1
    Public ptimbre As Decimal = 0.0
    Public pn_piece As String = ""

    Private Sub Reglement_Client_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Payments are filtered by exercise Demmarage_Form.ex, and movements by that exercise and
        ' the document code "FC". The delivery-note list adapter only gets its connection here and
        ' is not filled.
        Max_reg_idfTableAdapter.Connection = Demmarage_Form.con
        Me.Max_reg_idfTableAdapter.Fill(Me.DataSet_Divers.Max_reg_idf)
        Reglement_clTableAdapter.Connection = Demmarage_Form.con
        Reglement_clTableAdapter.Fill(Me.Renvora2017DataSet.reglement_cl, Demmarage_Form.ex)
        Caisses_entrepriseTableAdapter.Connection = Demmarage_Form.con
        Caisses_entrepriseTableAdapter.Fill(Me.Renvora2017DataSet.caisses_entreprise)
        MouvementsTableAdapter.Connection = Demmarage_Form.con
        MouvementsTableAdapter.Fill(DataSet_Divers.Mouvements, Demmarage_Form.ex, "FC")
        Mode_pmtTableAdapter.Connection = Demmarage_Form.con
        Mode_pmtTableAdapter.Fill(Me.Renvora2017DataSet.mode_pmt)
        Liste_BL_1TableAdapter.Connection = Demmarage_Form.con
        Nouveau_bon()

        Me.Reglement_clBindingSource.MoveLast()
    End Sub
    Private Sub Nouveau_bon()
        ' The defaults must be in place before AddNew, because the table copies DefaultValue into
        ' each new row when it is created. The pcli_idf, pdoc_val and similar fields must
        ' therefore be assigned before the form loads. The cash box and payment mode both start at
        ' id 1.
        With Me.Renvora2017DataSet.reglement_cl
            .montantColumn.DefaultValue = pmontant
            .date_regColumn.DefaultValue = Date.Today
            .idf_clientColumn.DefaultValue = pcli_idf
            .code_docColumn.DefaultValue = pdoc_val
            .exColumn.DefaultValue = Demmarage_Form.ex
            .caisse_idfColumn.DefaultValue = 1
            .idf_mpColumn.DefaultValue = 1
            .mvt_idfColumn.DefaultValue = pmov_idf
            .mt_timbreColumn.DefaultValue = ptimbre
            .n_pieceColumn.DefaultValue = pn_piece
        End With
        ' If AddNew fails, the message is shown and the form stays open with no new row.
        Try
            Me.Reglement_clBindingSource.AddNew()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        MontantTextBox.Select()
        MontantTextBox.SelectAll()
    End Sub

    Private Sub enregistrer_btn_Click(sender As Object, e As EventArgs)
        Dim position As Integer
        ' The saved position is reapplied after Fill, because the refill rebuilds the bound rows.
        position = Me.Reglement_clBindingSource.Position
        Try
            Me.ValidateChildren()
            Me.Reglement_clBindingSource.EndEdit()
            Me.Reglement_clTableAdapter.Update(Me.Renvora2017DataSet.reglement_cl)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Me.Reglement_clTableAdapter.Fill(Me.Renvora2017DataSet.reglement_cl, Demmarage_Form.ex)
        Me.Reglement_clBindingSource.Position = position
        Me.Close()
    End Sub
    Private Sub supprimer_btn_Click(sender As Object, e As EventArgs)
        Dim suprimer As DialogResult

        suprimer = MsgBox("voulez vous supprimer cette enregistrement ! ATTENTION", MsgBoxStyle.YesNo)
        If suprimer = vbNo Then Exit Sub
        Try
            Me.Reglement_clBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The removal is pushed to the database by reusing the save routine, which also refills
        ' the table and closes the form.
        Call enregistrer_btn_Click(sender, e)
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub valider_Button_Click(sender As Object, e As EventArgs) Handles valider_Button.Click
        Dim pos As Integer
        Dim pos1, pos2 As Integer
        Dim pos3 As Integer
        Dim pos4 As Integer
        Dim mt As Decimal
        Dim ty As Integer

        ' IsNumeric is tested first, and OrElse short-circuits, so CDec only ever sees convertible
        ' text. Both empty or non-numeric text and zero are rejected.
        If Not IsNumeric(MontantTextBox.Text) OrElse CDec(MontantTextBox.Text) = 0 Then
            MsgBox("Opération impossible ! Montant Null !")
            MontantTextBox.Select()
            Exit Sub
        End If
        '=======================================================
        If Bon_de_Livraison_Form.Liste_BL_1BindingSource.Position <> -1 Then
            pos4 = Bon_de_Livraison_Form.Liste_BL_1BindingSource.Position

        ElseIf Facture_de_Vente_Form.Liste_FCBindingSource.Position <> -1 Then

            pos4 = Facture_de_Vente_Form.Liste_FCBindingSource.Position
            '=========================================================
            If Facture_de_Vente_Form.mp_ComboBox.SelectedIndex <> -1 Then
                Facture_de_Vente_Form.MouvementsBindingSource.Current("idf_mp") = Me.Reglement_clBindingSource.Current("idf_mp")
                Facture_de_Vente_Form.MouvementsBindingSource.Current("N_cheque") = Me.Reglement_clBindingSource.Current("n_piece")
                Try
                    ' The stamp is 1% of sales plus VAT minus the discount, truncated and capped
                    ' at 2500, and applies only when payment mode value 1 is selected. Example:
                    ' 120000 + 0 - 0 gives mt/100 = 1200 < 2500, so the stamp is Int(1200) = 1200.
                    ' With mt = 300000, mt/100 = 3000, so the cap of 2500 applies.
                    mt = CDec(Facture_de_Vente_Form.Mouvement_toatl_busBindingSource.Current("tot_vente") + Facture_de_Vente_Form.Mouvement_toatl_busBindingSource.Current("total_tva_vente") - CDec(Facture_de_Vente_Form.remise_bontextbox.Text))
                    If Facture_de_Vente_Form.mp_ComboBox.SelectedValue = 1 Then
                        If mt / 100 < 2500 Then
                            Facture_de_Vente_Form.MouvementsBindingSource.Current("montant_timbre") = Int(mt * 0.01)
                        Else
                            Facture_de_Vente_Form.MouvementsBindingSource.Current("montant_timbre") = 2500
                        End If
                    Else
                        Facture_de_Vente_Form.MouvementsBindingSource.Current("montant_timbre") = 0
                    End If
                    Facture_de_Vente_Form.ValidateChildren()
                    Facture_de_Vente_Form.MouvementsBindingSource.EndEdit()
                    Facture_de_Vente_Form.MouvementsTableAdapter.Update(Facture_de_Vente_Form.Renvora2017DataSet.Mouvements)
                Catch ex As Exception
                    ' On a failed save the invoice form's movements and totals are reloaded. The
                    ' position is then stepped back and forth so its bound views refresh, and the
                    ' payment is not recorded.
                    Facture_de_Vente_Form.MouvementsTableAdapter.Fill(Facture_de_Vente_Form.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, "FC")
                    Facture_de_Vente_Form.Mouvement_toatl_busTableAdapter.Fill(Facture_de_Vente_Form.DataSet_tiers.Mouvement_toatl_bus, Facture_de_Vente_Form.MouvementsBindingSource.Current("mvt_idf"))
                    Facture_de_Vente_Form.MouvementsBindingSource.MovePrevious()
                    Facture_de_Vente_Form.MouvementsBindingSource.MoveNext()
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
            End If
        Else
            ' In the ledger case, the sale's movement is looked up in this form's own Mouvements
            ' table, which Load filled, by matching mvt_idf.
            If Fiche_credir_client_Form.Ventes_par_clientBindingSource.Position <> -1 Then
                pos4 = Fiche_credir_client_Form.Ventes_par_clientBindingSource.Position

                Fiche_credir_client_Form.Ventes_par_clientBindingSource.Position = Fiche_credir_client_Form.pos4
                pos1 = CInt(Fiche_credir_client_Form.Ventes_par_clientBindingSource.Current("mvt_idf"))
                pos2 = MouvementsBindingSource.Find("mvt_idf", pos1)
                MouvementsBindingSource.Position = pos2
                ' Find returns -1 when the movement is not in the loaded set. In that case no
                ' movement fields are changed.
                If pos2 <> -1 Then
                    MouvementsBindingSource.Current("idf_mp") = Me.Reglement_clBindingSource.Current("idf_mp")
                    MouvementsBindingSource.Current("N_cheque") = Trim(Me.Reglement_clBindingSource.Current("n_piece"))
                    Me.ValidateChildren()
                    Me.MouvementsBindingSource.EndEdit()
                    Me.MouvementsTableAdapter.Update(Me.DataSet_Divers.Mouvements)
                    ' The refill followed by a back-and-forth step makes the bound controls show
                    ' the saved values.
                    Me.MouvementsTableAdapter.Fill(Me.DataSet_Divers.Mouvements, Demmarage_Form.ex, "FC")
                    MouvementsBindingSource.MovePrevious()
                    MouvementsBindingSource.MoveNext()
                End If
            End If
        End If

        ' The payment position is kept so it can be restored after the table is refilled below.
        pos = Me.Reglement_clBindingSource.Position()
        If mode_pmt_ComboBox.SelectedIndex = -1 Then
            MsgBox("le Mode de PMT est Obligatoire")
            mode_pmt_ComboBox.Select()
            Exit Sub
        End If
        ' Payment mode value 2 additionally requires a piece number.
        If mode_pmt_ComboBox.SelectedValue = 2 And N_pieceTextBox.Text.ToString = "" Then
            MsgBox("le Numéro de Chéque est Obligatoire")
            N_pieceTextBox.Select()
            Exit Sub
        End If

        ' On a failed save the method exits, leaving the form open with the entered row. The
        ' caller lists are then not refreshed.
        Try
            Me.ValidateChildren()
            Me.Reglement_clBindingSource.EndEdit()
            Me.Reglement_clTableAdapter.Update(Me.Renvora2017DataSet.reglement_cl)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ty = Fiche_credir_client_Form.ClientBindingSource.Position
        ' The payment table and the caller's list are reloaded so both include the newly saved
        ' payment.
        Me.Reglement_clTableAdapter.Fill(Me.Renvora2017DataSet.reglement_cl, Demmarage_Form.ex)
        If Bon_de_Livraison_Form.Liste_BL_1BindingSource.Position <> -1 Then
            Bon_de_Livraison_Form.Liste_BL_1TableAdapter.Fill(Bon_de_Livraison_Form.DataSet_Divers.liste_BL_1, Demmarage_Form.ex)
        ElseIf Facture_de_Vente_Form.Liste_FCBindingSource.Position <> -1 Then
            Facture_de_Vente_Form.Liste_FCTableAdapter.Fill(Facture_de_Vente_Form.DataSet_Divers.liste_FC, Demmarage_Form.ex)
        ElseIf Fiche_credir_client_Form.Ventes_par_clientBindingSource.Position <> -1 Then
            Fiche_credir_client_Form.Ventes_par_clientTableAdapter.Fill(Fiche_credir_client_Form.DataSet_Divers.ventes_par_client, Fiche_credir_client_Form.Ventes_par_clientBindingSource.Current("idf_client"))
        End If
        ' The open client ledger recomputes its balance and keeps its client (a MoveNext/MovePrevious
        ' nudge raised nothing with a single client and left the last one for the one before).
        If Fiche_credir_client_Form.Visible Then Fiche_credir_client_Form.Actualiser.PerformClick()

        ' Each Fill rebuilds the bound rows, so the positions captured before the save are put
        ' back here.
        Me.Reglement_clBindingSource.Position = pos
        If Bon_de_Livraison_Form.Liste_BL_1BindingSource.Position <> -1 Then
            Bon_de_Livraison_Form.Liste_BL_1BindingSource.Position = pos4

        ElseIf Facture_de_Vente_Form.Liste_FCBindingSource.Position <> -1 Then
            Facture_de_Vente_Form.Liste_FCBindingSource.Position = pos4
        Else
            If Fiche_credir_client_Form.Ventes_par_clientBindingSource.Position <> -1 Then
                Fiche_credir_client_Form.Ventes_par_clientBindingSource.Position = pos4
            End If
        End If
        ' After the save, Max_reg_idf is queried again and its current row gives the highest
        ' idf_reg_cl. The payment with that id is then made current. Example: if that query
        ' returns 57, Find locates the row whose idf_reg_cl is 57.
        If Me.Reglement_clBindingSource.Count > 0 Then
            Me.Max_reg_idfTableAdapter.Fill(Me.DataSet_Divers.Max_reg_idf)
            pos3 = CInt(Me.Max_reg_idfBindingSource.Current("idf_reg_cl"))
            pos = Me.Reglement_clBindingSource.Find("idf_reg_cl", pos3)
            Me.Reglement_clBindingSource.Position = pos
        End If
        If MsgBox("voulez vous Imprimer le Bon de Reçu ?", MsgBoxStyle.YesNo) = vbNo Then
            Me.Close()
        Else
            With Bon_de_Recu_Form
                ' The receipt form receives the payment id before Show, so it can load that
                ' payment.
                .p_reg_idf = Me.Reglement_clBindingSource.Current("idf_reg_cl")
                .Show()
            End With
            Me.Close()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' CancelEdit drops the uncommitted new payment row before the form closes, so nothing is
        ' saved.
        Me.Reglement_clBindingSource.CancelEdit()
        Me.Close()
    End Sub
End Class
