Partial Public Class Provisoire_Facture_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the new invoice header and reloads the invoices; the new one, added last, stays
    ''' current.
    ''' </summary>
    Private Sub sauv_ligne()
        ' Validate pushes any pending control edit into its binding, EndEdit commits the current
        ' header row, and Update writes it to the database. The Nouveau and load paths both rely
        ' on this before they read the new row's mvt_idf.
        Try
            Me.Validate()
            MouvementsBindingSource.EndEdit()
            MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
            ' On a failed save the reload and MoveLast are skipped, so the binding stays where it
            ' was and the unsaved row remains in the table.
            Exit Sub
        End Try
        ' Same filter as Load: exercise Demmarage_Form.ex first, then document code pdoc. The list
        ' is rebuilt from the database, so MoveLast below lands on the last row it returns.
        MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
        MouvementsBindingSource.MoveLast()
    End Sub

    ''' <summary>
    ''' Another invoice is shown read-only with its lines, totals and client; Modifier opens it again.
    ''' </summary>
    Private Sub MouvementsBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles MouvementsBindingSource.PositionChanged
        ' ok_combo is False from FormClosed until Load finishes the test branch, so the AddNew and
        ' MoveLast calls made there do not run this reload. Load sets it before its main Fill, so
        ' Load's own MoveLast does run it.
        If ok_combo = False Then Exit Sub
        ' Position -1 means the list is empty or filtered to nothing, and Current could not be
        ' read.
        If MouvementsBindingSource.Position = -1 Then Exit Sub
        ' Moving to any invoice leaves edit mode. This is the same button set as after Valider.
        ' Lines are saved as they are entered, so no pending line edit depends on these buttons.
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
        choix_bl_Button.Enabled = False
        mp_ComboBox.Enabled = False
        cheque_TextBox.Enabled = False
        Imp_feuille_invButton.Enabled = True
        ' The lines and the totals row are both keyed on mvt_idf. They are refilled together, so
        ' the grid and the footer always show the same invoice.
        Dim idmvt As Integer = MouvementsBindingSource.Current("mvt_idf")
        Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, idmvt)
        Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, idmvt)
        ' A header with a null idf_client skips the client fill, and the client panel keeps the
        ' previous client.
        If Not IsDBNull(MouvementsBindingSource.Current("idf_client")) Then
            Un_clientTableAdapter.Fill(Me.DataSet_tiers.Un_client, MouvementsBindingSource.Current("idf_client"))
        End If
    End Sub

    Private Sub MouvementsDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles MouvementsDataGridView.DataError

    End Sub

    Private Sub MouvementsDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles MouvementsDataGridView.DoubleClick
        ' Tab index 1 is the tab Load opens after building an invoice from a delivery note.
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub RechNBonTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechNBonTextBox.TextChanged
        ' The search text goes through EchapperLike, and then its single quotes are doubled, as in
        ' RechTextBox_TextChanged. This replaces whatever filter is set, so a date filter typed
        ' earlier is dropped.
        MouvementsBindingSource.Filter = "num_Bon like '%" & EchapperLike(RechNBonTextBox.Text).Replace("'", "''") & "%'"
    End Sub

    Private Sub RechDateMaskedTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechDateMaskedTextBox.TextChanged
        ' A full date keeps the invoices of that day; an incomplete one shows them all.
        If IsDate(RechDateMaskedTextBox.Text) Then
            ' Date literals between # in a DataView filter are read in month/day/year order, so
            ' the typed date is rewritten in that order with invariant culture, whatever the
            ' user's locale is.
            MouvementsBindingSource.Filter = "date_bon = #" & CDate(RechDateMaskedTextBox.Text).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
        Else
            ' RemoveFilter also clears a num_Bon filter set by RechNBonTextBox.
            MouvementsBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub Button_Inserer_Click(sender As Object, e As EventArgs) Handles Button_Inserer.Click, ProduitDataGridView.DoubleClick
        ' A line needs the header's mvt_idf, so no line can be inserted until a header exists.
        If MouvementsBindingSource.Count = 0 Then
            MsgBox("Vouliez créer le bon avant de saisie les articles.")
            Exit Sub
        End If
        ' A search that matches no product leaves no current product, and the insert is skipped.
        If Etat_Stock_PFBindingSource.Position = -1 Then Exit Sub
        With Me.Renvora2017DataSet.Mouvements_Detail
            ' The new line takes these column defaults when AddNew creates it. The quantities
            ' start at 0, so sous_total is 0 until the user types a quantity in the grid. Unlike
            ' lines copied from a BL, the VAT rate comes from the product itself and the purchase
            ' cost from cout_revient.
            .mvt_idfColumn.DefaultValue = MouvementsBindingSource.Current("mvt_idf")
            .prix_achatColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("cout_revient")
            .idf_prodColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("idf_prod")
            .libelle_prodColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("libelle_prod")
            .taux_tvaColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("taux_tva")
            .taux_remiseColumn.DefaultValue = 0
            .nbr_cartonColumn.DefaultValue = 0
            .nbr_uniteColumn.DefaultValue = 0
            .montantColumn.DefaultValue = 0
            .colisageColumn.DefaultValue = 1
            .exColumn.DefaultValue = Demmarage_Form.ex
            .code_docColumn.DefaultValue = pdoc
            ' Category 2 (détail) takes the retail price, the others the wholesale price.
            If Un_clientBindingSource.Count > 0 AndAlso Not IsDBNull(Un_clientBindingSource.Current("idf_cat")) AndAlso Un_clientBindingSource.Current("idf_cat") = 2 Then
                .prix_venteColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("pu_ht_detail")
            Else
                .prix_venteColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("pu_ht_gros")
            End If
        End With
        Try
            ' EndEdit on the DataRowView commits the new row into the table at once, so the Update
            ' below sees it as an added row.
            CType(Me.Mouvements_DetailBindingSource.AddNew(), DataRowView).EndEdit()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' AddNew appends, so the new line is at the last index before saving. The same index is
        ' selected again after the refill.
        Dim pos As Integer = Mouvements_DetailBindingSource.Count - 1
        Try
            Me.Validate()
            Me.Mouvements_DetailBindingSource.EndEdit()
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
            ' On failure the refill is skipped and the unsaved line stays in the grid.
            Exit Sub
        End Try
        ' The saved line is read back with the number the database gave it, so later edits update it.
        Mouvements_DetailTableAdapter.Fill(Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
        Mouvements_DetailBindingSource.Position = pos
        ' The totals row is refilled after the line, so the footer includes the new line.
        Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
        If Mouvements_DetailDataGridView.CurrentRow IsNot Nothing Then
            ' The new line's third column becomes the current cell, and focus moves to the grid,
            ' so the user can type straight into it.
            Mouvements_DetailDataGridView.CurrentCell = Mouvements_DetailDataGridView.CurrentRow.Cells(2)
            Mouvements_DetailDataGridView.Select()
        End If
    End Sub

    ''' <summary>
    ''' Sends every pending line change (edits, inserted rows, rows marked deleted) to the database
    ''' in one Update, then reloads the totals and the lines. Deleting a line, editing a cell and
    ''' copying BL lines all save through this method.
    ''' </summary>
    Private Sub sauv_lignes_Button_Click(sender As Object, e As EventArgs) Handles sauv_lignes_Button.Click
        Try
            Me.Validate()
            Me.Mouvements_DetailBindingSource.EndEdit()
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' The reload needs the current header's mvt_idf, so it stops here when no header is
        ' current.
        If MouvementsBindingSource.Position = -1 Then Exit Sub
        Dim pos As Integer = Mouvements_DetailBindingSource.Position
        Try
            Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
            ' A failure during the reload is not reported, and the position is restored anyway.
            Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
        Catch ex As Exception
        End Try
        ' Position is read before the fills and set again after them, so the selection stays on
        ' the same row index.
        Mouvements_DetailBindingSource.Position = pos
    End Sub

    Private Sub supp_lignes_Button_Click(sender As Object, e As EventArgs) Handles supp_lignes_Button.Click
        If Mouvements_DetailBindingSource.Count = 0 Then Exit Sub
        If MsgBox("voulez vous supprimer ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            ' RemoveCurrent only marks the row deleted in the table. The database delete happens
            ' through the Update in sauv_lignes_Button_Click below.
            Mouvements_DetailBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        sauv_lignes_Button_Click(sender, e)
    End Sub

    Private Sub Mouvements_DetailDataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles Mouvements_DetailDataGridView.CellValueChanged
        ' Cell changes are ignored during loading and while the screen is read-only (Valider
        ' disabled), so refilling the grid does not trigger saves.
        If ok_combo = False Or Valider_Button.Enabled = False Then Exit Sub
        ' The product list position is read now and set back after the posted save.
        Dim pos As Integer = Etat_Stock_PFBindingSource.Position
        ' Posted, so that the grid ends its edit before the lines are saved and reloaded.
        Me.BeginInvoke(New MethodInvoker(Sub()
                                            sauv_lignes_Button_Click(sender, e)
                                            Etat_Stock_PFBindingSource.Position = pos
                                        End Sub))
    End Sub

    Private Sub Mouvements_DetailDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles Mouvements_DetailDataGridView.KeyUp
        ' Enter in the line grid sends focus back to the product search with its text selected.
        ' The typing cycle is: search, Enter on a product to insert it, type the quantity, then
        ' Enter to search again.
        If e.KeyCode = Keys.Enter Then
            RechTextBox.Select()
            RechTextBox.SelectAll()
        End If
    End Sub

    Private Sub RechTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles RechTextBox.KeyUp
        If ok_combo = False Then Exit Sub
        ' When the filter leaves exactly one product, focus jumps to the product grid so that
        ' Enter inserts it.
        If Etat_Stock_PFBindingSource.Count = 1 Then ProduitDataGridView.Select()
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then ProduitDataGridView.Select()
    End Sub

    Private Sub ProduitDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles ProduitDataGridView.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Enter has already moved the grid one row down.
            Etat_Stock_PFBindingSource.MovePrevious()
            Button_Inserer_Click(sender, e)
        End If
    End Sub

    Private Sub Valider_Button_Click(sender As Object, e As EventArgs) Handles Valider_Button.Click
        ' Or evaluates both tests. Either an empty list or no current row stops validation.
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        Dim pos As Integer = MouvementsBindingSource.Position
        ' An invoice with no lines cannot be validated. Button2_Click then offers to delete it,
        ' and the user may still answer No.
        If Mouvements_DetailBindingSource.Count = 0 Then
            MsgBox("Attention, Impossible de valider une Facture vide !")
            Button2_Click(sender, e)
            Exit Sub
        End If
        If mp_ComboBox.SelectedIndex = -1 Then
            MsgBox("Attention ! Veuillez renseigner le champ << Mode de Paiement >>")
            mp_ComboBox.Select()
            Exit Sub
        End If
        ' Totals are read again from the saved lines before they are copied into the header, so
        ' the header matches the database lines.
        Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
        If Mouvement_toatl_busBindingSource.Count > 0 Then
            MouvementsBindingSource.Current("total_Bon") = Mouvement_toatl_busBindingSource.Current("net_vente")
            MouvementsBindingSource.Current("total_ht") = Mouvement_toatl_busBindingSource.Current("tot_vente")
            MouvementsBindingSource.Current("total_tva") = Mouvement_toatl_busBindingSource.Current("total_tva_vente")
            ' Stamp duty only on payment mode 1: 1 % of the total with VAT less the discount,
            ' at most 2500.
            Dim ttc As Decimal = Mouvement_toatl_busBindingSource.Current("tot_vente") + Mouvement_toatl_busBindingSource.Current("total_tva_vente") - CDec(Remise_bonTextBox.Text)
            ' The stamp applies only when the selected payment mode's value is 1. Any other mode
            ' sets it to 0, even if a stamp was stored before.
            If mp_ComboBox.SelectedValue = 1 Then
                If ttc / 100 < 2500 Then
                    MouvementsBindingSource.Current("montant_timbre") = CDbl(ttc) * 0.01
                Else
                    MouvementsBindingSource.Current("montant_timbre") = 2500
                End If
            Else
                MouvementsBindingSource.Current("montant_timbre") = 0
            End If
        End If
        ' Totals and stamp are saved in one header update. A failed save is reported, but the
        ' screen still returns to read-only below.
        Try
            Me.Validate()
            MouvementsBindingSource.EndEdit()
            MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The footer is refilled and the position restored, so the validated invoice stays on
        ' screen.
        Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
        MouvementsBindingSource.Position = pos
        ' Printing becomes available only here and on PositionChanged, once the invoice is out of
        ' edit mode.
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
        choix_bl_Button.Enabled = False
        mp_ComboBox.Enabled = False
        cheque_TextBox.Enabled = False
        Imp_feuille_invButton.Enabled = True
    End Sub

    ''' <summary>
    ''' Reopens the current invoice for editing without creating a header. This is the same control
    ''' state Nouveau_Button_Click sets after creating one, and focus goes to the product search.
    ''' </summary>
    Private Sub Modifier_Button_Click(sender As Object, e As EventArgs) Handles Modifier_Button.Click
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
        choix_bl_Button.Enabled = True
        mp_ComboBox.Enabled = True
        cheque_TextBox.Enabled = True
        sauv_lignes_Button.Enabled = True
        supp_lignes_Button.Enabled = True
        Imp_feuille_invButton.Enabled = False
    End Sub

    ''' <summary>
    ''' Deletes the current invoice header after confirmation. RemoveCurrent moves the position,
    ''' which fires PositionChanged and puts the screen back into read-only for the invoice that
    ''' becomes current.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        If MsgBox("voulez vous supprimer cette Facture ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            MouvementsBindingSource.RemoveCurrent()
            Me.Validate()
            MouvementsBindingSource.EndEdit()
            MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Valider_Button.Enabled = False
        Modifier_Button.Enabled = True
        Nouveau_Button.Enabled = True
    End Sub

    ''' <summary>
    ''' Remise_Bon receives the current total and the previous discount. On OK its TextBox2 value
    ''' becomes the header's montant_remise and the header is saved.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        With Remise_Bon
            .net_payer = total_ventetextbox.Text
            .anc_remise = Remise_bonTextBox.Text
            If .ShowDialog() = DialogResult.OK Then
                MouvementsBindingSource.Current("montant_remise") = CDec(.TextBox2.Text)
                Try
                    Me.Validate()
                    MouvementsBindingSource.EndEdit()
                    MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
                Catch ex As Exception
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
            End If
        End With
        ' The totals are refreshed whether the dialog returned OK or not.
        Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
    End Sub

    ''' <summary>
    ''' Opens the product form modally on the product selected in the stock list, at its tab 1.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Etat_Stock_PFBindingSource.Count = 0 Then Exit Sub
        With Produit_Form
            .pprd_idf = Etat_Stock_PFBindingSource.Current("idf_prod")
            .TabControl1.SelectedIndex = 1
            .ShowDialog()
        End With
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        Dim id_client As Integer = MouvementsBindingSource.Current("idf_client")
        Fiche_credir_client_Form.Show()
        ' Find returns the index of the client row whose idf_client equals the invoice's client,
        ' and that row becomes current on the account form.
        Fiche_credir_client_Form.ClientBindingSource.Position = Fiche_credir_client_Form.ClientBindingSource.Find("idf_client", id_client)
    End Sub

    Private Sub Imp_feuille_invButton_Click(sender As Object, e As EventArgs) Handles Imp_feuille_invButton.Click, ToolStripButton5.Click
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        ' Closing an open print form first means Show opens it again with the new pmov and par2,
        ' rather than bringing back the old one.
        If Facture_Form.Visible Then Facture_Form.Close()
        Facture_Form.pmov = MouvementsBindingSource.Current("mvt_idf")
        Facture_Form.par2 = "FACTURE PROVISOIRE"
        Facture_Form.Show()
    End Sub

    ''' <summary>
    ''' Changes the client of the invoice being entered.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' The client can be changed only while the invoice is being edited (Valider enabled).
        If MouvementsBindingSource.Count = 0 Or Valider_Button.Enabled = False Then Exit Sub
        ' The header changes only when OK is pressed with a client selected. Cancelling keeps the
        ' current client.
        If Liste_des_clients_Form.ShowDialog() = DialogResult.OK AndAlso Liste_des_clients_Form.Liste_des_clientsBindingSource.Position <> -1 Then
            MouvementsBindingSource.Current("idf_client") = Liste_des_clients_Form.Liste_des_clientsBindingSource.Current("idf_client")
            Try
                Me.Validate()
                MouvementsBindingSource.EndEdit()
                MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' The client panel is refilled from the saved header value, so it shows the new
            ' client.
            Un_clientTableAdapter.Fill(Me.DataSet_tiers.Un_client, MouvementsBindingSource.Current("idf_client"))
        End If
    End Sub

    ''' <summary>
    ''' Copies the lines of the delivery notes ticked in Liste_Bl_Form into this invoice, priced as
    ''' the invoice built from a BL at load (format_deux: as is at VAT 0, else VAT tva_max removed).
    ''' </summary>
    Private Sub choix_bl_Button_Click(sender As Object, e As EventArgs) Handles choix_bl_Button.Click
        ' Nouveau_Button_Click calls this handler even when its client dialog was cancelled. In
        ' that case the screen is normally read-only, and the Valider test below stops it.
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        If Valider_Button.Enabled = False Then Exit Sub
        ' The invoice's client is passed to the BL list form as pcli_idf before the form is shown.
        Liste_Bl_Form.pcli_idf = MouvementsBindingSource.Current("idf_client")
        If Liste_Bl_Form.ShowDialog() = DialogResult.OK Then
            Dim choisis As New List(Of Integer)
            ' Every row with choix ticked is collected. A null choix counts as not ticked.
            For Each r As DataRowView In Liste_Bl_Form.Liste_BLBindingSource.List
                If Not IsDBNull(r("choix")) AndAlso r("choix") = True Then choisis.Add(r("mvt_idf"))
            Next
            ' When nothing is ticked, the BL current in the list is used on its own.
            If choisis.Count = 0 And Liste_Bl_Form.Liste_BLBindingSource.Position <> -1 Then choisis.Add(Liste_Bl_Form.Liste_BLBindingSource.Current("mvt_idf"))
            Dim idmvt As Integer = MouvementsBindingSource.Current("mvt_idf")
            ' format_deux is read once, so every copied line in this run is priced the same way.
            Dim format_deux As Boolean = PreferencesBindingSource.Current("format_deux") = True
            Detail_BLTableAdapter.Connection = Demmarage_Form.con
            For Each idbl As Integer In choisis
                ' Each chosen BL's lines are filled in turn, and Detail_BLBindingSource then walks
                ' them row by row.
                Detail_BLTableAdapter.Fill(DataSet_Divers.Detail_BL, idbl)
                For i As Integer = 0 To Detail_BLBindingSource.Count - 1
                    Detail_BLBindingSource.Position = i
                    With Renvora2017DataSet.Mouvements_Detail
                        .mvt_idfColumn.DefaultValue = idmvt
                        .prix_achatColumn.DefaultValue = 0
                        .idf_prodColumn.DefaultValue = Detail_BLBindingSource.Current("idf_prod")
                        .libelle_prodColumn.DefaultValue = Detail_BLBindingSource.Current("libelle_prod")
                        If format_deux Then
                            .taux_tvaColumn.DefaultValue = 0
                            .prix_venteColumn.DefaultValue = Detail_BLBindingSource.Current("prix_vente")
                        Else
                            .taux_tvaColumn.DefaultValue = PreferencesBindingSource.Current("tva_max")
                            .prix_venteColumn.DefaultValue = Detail_BLBindingSource.Current("prix_vente") / tot_div
                        End If
                        .taux_remiseColumn.DefaultValue = Detail_BLBindingSource.Current("taux_remise")
                        .nbr_cartonColumn.DefaultValue = Detail_BLBindingSource.Current("Qtite")
                        .nbr_uniteColumn.DefaultValue = 0
                        .montantColumn.DefaultValue = 0
                        .colisageColumn.DefaultValue = 1
                        .exColumn.DefaultValue = Demmarage_Form.ex
                        .code_docColumn.DefaultValue = pdoc
                        ' NewRow builds a row from the column defaults set just above. The rows
                        ' are added straight to the table and stay unsaved until the single save
                        ' below, which covers all chosen BLs.
                        .Rows.Add(.NewRow())
                    End With
                Next
            Next
            ' One save writes the lines of every chosen BL, then reloads the lines and totals of
            ' this invoice.
            sauv_lignes_Button_Click(sender, e)
        End If
        ' The BL list form is disposed whether OK was pressed or not, so its next use starts from
        ' a new instance with no ticks left over.
        Liste_Bl_Form.Dispose()
    End Sub

End Class
