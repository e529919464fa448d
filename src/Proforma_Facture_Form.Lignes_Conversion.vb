Partial Public Class Proforma_Facture_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the new proforma header and reloads the proformas; the new one, added last, stays
    ''' current.
    ''' </summary>
    Private Sub sauv_ligne()
        ' Nouveau calls this right after adding the header row. Validate and EndEdit commit
        ' pending edits so that Update inserts the row. If the save fails, the message is shown
        ' and the reload is skipped, so the unsaved row stays in the table.
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' The refill replaces the in-memory rows, so mvt_idf now holds the value stored by the
        ' database. Button_Inserer uses that value as the mvt_idf default of every new line.
        Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
        MouvementsBindingSource.MoveLast()
    End Sub

    ''' <summary>
    ''' Another proforma is shown read-only with its lines, totals and client; Modifier opens it again.
    ''' </summary>
    Private Sub MouvementsBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles MouvementsBindingSource.PositionChanged
        ' While ok_combo is False the handler does nothing. Load sets it to True just before
        ' filling Mouvements, so that fill already loads lines, totals and client. Position -1
        ' means no row is current, for example when a filter leaves the list empty.
        If ok_combo = False Then Exit Sub
        If MouvementsBindingSource.Position = -1 Then Exit Sub
        ' Moving to another proforma ends any edit mode. The buttons return to the read-only state
        ' that Valider also sets, so a row can be changed again only after Modifier.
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
        Imp_feuille_invButton.Enabled = True
        ' Lines and totals are reloaded by the header key. The client fill is skipped when
        ' idf_client is DBNull, which leaves the previous client shown.
        Dim idmvt As Integer = MouvementsBindingSource.Current("mvt_idf")
        Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, idmvt)
        Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, idmvt)
        If Not IsDBNull(MouvementsBindingSource.Current("idf_client")) Then
            Un_clientTableAdapter.Fill(Me.DataSet_tiers.Un_client, MouvementsBindingSource.Current("idf_client"))
        End If
    End Sub

    Private Sub MouvementsDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles MouvementsDataGridView.DoubleClick
        ' The position change has already loaded this proforma's lines, so only the second tab
        ' needs to be shown.
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub RechNBonTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechNBonTextBox.TextChanged
        ' Escaping works as in the product search: EchapperLike runs first, then quotes are
        ' doubled, and % goes on both sides, so typing 12 matches num_Bon 000123. This filter
        ' replaces a date filter, because both set the same Filter property.
        MouvementsBindingSource.Filter = "num_Bon like '%" & EchapperLike(RechNBonTextBox.Text).Replace("'", "''") & "%'"
    End Sub

    Private Sub RechDateMaskedTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechDateMaskedTextBox.TextChanged
        ' A full date keeps the proformas of that day; an incomplete one shows them all.
        If IsDate(RechDateMaskedTextBox.Text) Then
            ' CDate parses the typed text with the current culture, and the literal between #
            ' signs is then rebuilt month first with the invariant culture, whatever order the
            ' mask shows. This replaces any number filter.
            MouvementsBindingSource.Filter = "date_bon = #" & CDate(RechDateMaskedTextBox.Text).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
        Else
            ' RemoveFilter also clears a number filter set from RechNBonTextBox.
            MouvementsBindingSource.RemoveFilter()
        End If
    End Sub

    ''' <summary>
    ''' Search of the products on their reference.
    ''' </summary>
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        ' This uses the same escaping as the label search and replaces that filter, because both
        ' set Etat_Stock_PFBindingSource.Filter.
        Etat_Stock_PFBindingSource.Filter = "ref_prod like '%" & EchapperLike(TextBox2.Text).Replace("'", "''") & "%'"
    End Sub

    Private Sub sauv_lignes_Button_Click(sender As Object, e As EventArgs) Handles sauv_lignes_Button.Click
        ' Update writes every pending change in the detail table: inserted, edited and deleted
        ' rows. If it fails, the message is shown and nothing is reloaded.
        Try
            Me.Validate()
            Me.Mouvements_DetailBindingSource.EndEdit()
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Without a current proforma there is no key to reload by. Errors from the two refills are
        ' ignored, and the saved detail position is put back so the edited line stays selected.
        If MouvementsBindingSource.Position = -1 Then Exit Sub
        Dim pos As Integer = Mouvements_DetailBindingSource.Position
        Try
            Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
            Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
        Catch ex As Exception
        End Try
        Mouvements_DetailBindingSource.Position = pos
    End Sub

    Private Sub supp_lignes_Button_Click(sender As Object, e As EventArgs) Handles supp_lignes_Button.Click
        ' RemoveCurrent only marks the row as deleted in the table. The call to
        ' sauv_lignes_Button_Click below writes the delete and refreshes the totals.
        If Mouvements_DetailBindingSource.Count = 0 Then Exit Sub
        If MsgBox("voulez vous supprimer ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            Mouvements_DetailBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        sauv_lignes_Button_Click(sender, e)
    End Sub

    Private Sub Mouvements_DetailDataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles Mouvements_DetailDataGridView.CellValueChanged
        ' Saving happens only after load and while a proforma is open for editing. Otherwise the
        ' refills, which also raise CellValueChanged, would trigger saves. The product grid
        ' position is kept and restored after the save.
        If ok_combo = False Or Valider_Button.Enabled = False Then Exit Sub
        Dim pos As Integer = Etat_Stock_PFBindingSource.Position
        ' Posted, so that the grid ends its edit before the lines are saved and reloaded.
        Me.BeginInvoke(New MethodInvoker(Sub()
                                            sauv_lignes_Button_Click(sender, e)
                                            Etat_Stock_PFBindingSource.Position = pos
                                        End Sub))
    End Sub

    Private Sub Mouvements_DetailDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles Mouvements_DetailDataGridView.KeyUp
        ' Enter in the detail grid, typically after a quantity, sends focus back to the product
        ' search with its text selected, so the next search replaces it.
        If e.KeyCode = Keys.Enter Then
            RechTextBox.Select()
            RechTextBox.SelectAll()
        End If
    End Sub

    Private Sub RechTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles RechTextBox.KeyUp
        If ok_combo = False Then Exit Sub
        ' Focus moves to the product grid when the search leaves exactly one product or an arrow
        ' key is pressed. There, Enter inserts the current product.
        If Etat_Stock_PFBindingSource.Count = 1 Then ProduitDataGridView.Select()
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then ProduitDataGridView.Select()
    End Sub

    Private Sub ProduitDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles ProduitDataGridView.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Enter has already moved the grid one row down.
            Etat_Stock_PFBindingSource.MovePrevious()
            ' This runs the same insert as the Insérer button and a double-click in the grid.
            Button_Inserer_Click(sender, e)
        End If
    End Sub

    Private Sub Modifier_Button_Click(sender As Object, e As EventArgs) Handles Modifier_Button.Click
        ' Modifier sets the same enabled state as Nouveau but creates no header. An existing
        ' proforma's lines, client, discount and payment mode can then be changed until Valider.
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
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
        sauv_lignes_Button.Enabled = True
        supp_lignes_Button.Enabled = True
        Imp_feuille_invButton.Enabled = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Valider also calls this when the proforma has no lines, so the user is asked whether to
        ' delete the empty header. The delete is written at once by Update.
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        If MsgBox("voulez vous supprimer cette Facture ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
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
        ' Remise_Bon receives the displayed total and the current discount. On OK, its TextBox2
        ' value becomes montant_remise and is saved at once, and CDec throws on text that is not a
        ' number. The totals are refilled after Cancel or a successful save, not after a failed
        ' save.
        With Remise_Bon
            .net_payer = total_ventetextbox.Text
            .anc_remise = remise_bontextbox.Text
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
        End With
        Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Opens the product form on its second tab for the product of the selected stock row.
        If Etat_Stock_PFBindingSource.Count = 0 Then Exit Sub
        With Produit_Form
            .pprd_idf = Etat_Stock_PFBindingSource.Current("idf_prod")
            .TabControl1.SelectedIndex = 1
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Facture de vente built from this proforma (Facture_de_Vente_Form copies its lines when test
    ''' is set).
    ''' </summary>
    Private Sub Button3_Facture_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Closing a form that is already open makes Show open a new one whose load sees test =
        ' True and reads this proforma.
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        If Facture_de_Vente_Form.Visible Then Facture_de_Vente_Form.Close()
        Facture_de_Vente_Form.test = True
        Facture_de_Vente_Form.Show()
    End Sub

    ''' <summary>
    ''' Bon de livraison built from this proforma.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' This works as the invoice button does, with the delivery note form.
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        If Bon_de_Livraison_Form.Visible Then Bon_de_Livraison_Form.Close()
        Bon_de_Livraison_Form.test = True
        Bon_de_Livraison_Form.Show()
    End Sub

    ''' <summary>
    ''' Bon de caisse built from this proforma.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' This works as the invoice button does, with the cash voucher form.
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        If Bon_de_Caisse_Form.Visible Then Bon_de_Caisse_Form.Close()
        Bon_de_Caisse_Form.test = True
        Bon_de_Caisse_Form.Show()
    End Sub

    Private Sub Imp_feuille_invButton_Click(sender As Object, e As EventArgs) Handles Imp_feuille_invButton.Click, ToolStripButton5.Click
        ' The print form receives the header key in pmov before Show. Closing it first makes it
        ' open again for this key.
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        If Proforma_Form.Visible Then Proforma_Form.Close()
        Proforma_Form.pmov = MouvementsBindingSource.Current("mvt_idf")
        Proforma_Form.Show()
    End Sub

    ''' <summary>
    ''' Changes the client of the proforma being entered.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' The client can change only while a proforma is being edited. The change is saved at
        ' once, and Un_client is refilled, so the client category picks the price of lines
        ' inserted from now on. Lines already inserted keep their prices.
        If MouvementsBindingSource.Count = 0 Or Valider_Button.Enabled = False Then Exit Sub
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

End Class
