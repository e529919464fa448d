Partial Public Class Facture_de_Vente_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load only fills the invoice list (leger): the invoices of the exercise, the products and the
    ''' clients come the first time an invoice is opened.
    ''' </summary>
    Private Sub charger_factures()
        ' Does its work only while leger is True, and clears the flag before filling. Later calls
        ' from choisir_facture and sauv_ligne therefore return at once, until something sets leger
        ' back to True.
        If leger = False Then Exit Sub
        leger = False
        ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)
        ClientTableAdapter.Fill(Me.Renvora2017DataSet.client)
        MagasinsTableAdapter.Fill(Me.Renvora2017DataSet.magasins)
        ' The produit table filled here is the one choix_BL_Click reads through FindByidf_prod to
        ' get an article's VAT rate, so that lookup depends on this fill having run.
        Famille_produitTableAdapter.Fill(Me.Renvora2017DataSet.famille_produit)
        ' Mouvements is filled last, with the same two arguments sauv_ligne uses when it reloads,
        ' so both paths load the same set of invoices.
        MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
    End Sub

    ''' <summary>
    ''' Puts the invoice tab on the invoice selected in the list.
    ''' </summary>
    Private Sub choisir_facture()
        charger_factures()
        ' Position is -1 when the list is empty or the filter hides every row.
        If Liste_FCBindingSource.Position = -1 Then Exit Sub
        ' The list and the invoices are separate tables, so the invoice is matched by mvt_idf;
        ' Find returns -1 when that invoice is not among the loaded Mouvements rows.
        Dim p As Integer = MouvementsBindingSource.Find("mvt_idf", Liste_FCBindingSource.Current("mvt_idf"))
        If p = -1 Then Exit Sub
        ' Setting Position to the value it already has raises no PositionChanged, so
        ' afficher_facture is called directly in that case. A real move goes through
        ' MouvementsBindingSource_PositionChanged instead.
        If MouvementsBindingSource.Position = p Then
            afficher_facture()
        Else
            MouvementsBindingSource.Position = p
        End If
    End Sub

    ''' <summary>
    ''' Saves the new invoice header and reloads the invoices; the new one, added last, stays current.
    ''' </summary>
    Private Sub sauv_ligne()
        Try
            ' Validate pushes a pending control edit into the binding, EndEdit commits the current
            ' row, and only then does Update write it.
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            ' On failure the method returns before reloading, so the unsaved row stays in the
            ' table as the user left it.
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' On the first save charger_factures fills Mouvements together with the lookup tables;
        ' afterwards only Mouvements is refilled, which brings back the row as the database stored
        ' it.
        If leger Then
            charger_factures()
        Else
            Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
        End If
        ' Moving to a different row raises PositionChanged, which shows the invoice when ok_combo
        ' is True.
        MouvementsBindingSource.MoveLast()
    End Sub

    ''' <summary>
    ''' Moves ExerciceBindingSource to the row whose ex equals Demmarage_Form.ex and returns True,
    ''' after a message, when that row's cloture flag is set. Modifier, delete and discount all stop
    ''' when it returns True.
    ''' </summary>
    Private Function exercice_clos() As Boolean
        ExerciceBindingSource.Position = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Filters the invoice list on the number, the client and, when ticked, the period d1-d2.
    ''' </summary>
    Private Sub filtre_liste()
        Dim f As String = ""
        ' Each condition is a DataView row-filter expression. Quotes are doubled after
        ' EchapperLike so that typed text stays inside the quoted literal.
        If RechNBonTextBox.Text <> "" Then f = "num_Bon like '%" & EchapperLike(RechNBonTextBox.Text).Replace("'", "''") & "%'"
        If TextBox6.Text <> "" Then
            ' " and " is added only when an earlier condition exists, so any combination of the
            ' three inputs gives a valid expression.
            If f <> "" Then f &= " and "
            f &= "nom_client like '%" & EchapperLike(TextBox6.Text).Replace("'", "''") & "%'"
        End If
        ' The period counts only when the box is ticked and both texts parse as dates; otherwise
        ' it is dropped without a message. Both bounds are inclusive.
        If testCheckBox.Checked And IsDate(d1.Text) And IsDate(d2.Text) Then
            If f <> "" Then f &= " and "
            ' Dates are written as #MM/dd/yyyy# with the invariant culture, the form a DataColumn
            ' expression reads whatever the user's regional settings.
            f &= "date_bon >= #" & CDate(d1.Text).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "# and date_bon <= #" & CDate(d2.Text).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
        End If
        ' An empty string clears the filter and shows every invoice. Setting Filter raises
        ' ListChanged, so the totals below follow at once.
        Liste_FCBindingSource.Filter = f
    End Sub

    ''' <summary>
    ''' Totals of the invoices the list shows (after every fill or filter).
    ''' </summary>
    Private Sub Liste_FCBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles Liste_FCBindingSource.ListChanged
        Dim ttc As Decimal = 0
        Dim reste As Decimal = 0
        ' List holds only the rows passing the filter, so both totals cover what the grid shows.
        ' The whole list is walked again on every change.
        For Each r As DataRowView In Liste_FCBindingSource.List
            ' Null amounts are skipped, so they count as zero: rows of 100.00, null and 50.50 give
            ' 150.50.
            If Not IsDBNull(r("total_vente")) Then ttc += r("total_vente")
            If Not IsDBNull(r("reste_a_regler")) Then reste += r("reste_a_regler")
        Next
        TextBox5.Text = FormatNumber(ttc, 2)
        TextBox8.Text = FormatNumber(reste, 2)
    End Sub

    ''' <summary>
    ''' Shows the lines, totals and client of the current invoice, read-only until Modifier.
    ''' </summary>
    Private Sub afficher_facture()
        If MouvementsBindingSource.Position = -1 Then Exit Sub
        ' Puts the tab in view mode; these switches are the reverse of those in
        ' Modifier_Button_Click, and a control added to one list needs its counterpart in the
        ' other. Valider_Button.Enabled is the flag other handlers test for an invoice being
        ' entered.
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
        ' Lines and totals are reloaded for this invoice alone, keyed by its mvt_idf.
        Dim idmvt As Integer = MouvementsBindingSource.Current("mvt_idf")
        Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, idmvt)
        Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, idmvt)
        ' Without a client, Un_client is not refilled and keeps what it last held.
        ' Button_Inserer_Click reads its category to choose the price.
        If Not IsDBNull(MouvementsBindingSource.Current("idf_client")) Then
            Un_clientTableAdapter.Fill(Me.DataSet_tiers.Un_client, MouvementsBindingSource.Current("idf_client"))
        End If
    End Sub

    ''' <summary>
    ''' Opens one of the three invoice prints (1 French, 2 second layout, 3 Arabic) on invoice pmov;
    ''' a print already open is closed first so it is filled again.
    ''' </summary>
    Private Sub imprimer(modele As Integer, pmov As Integer)
        ' A model other than 1, 2 or 3 opens nothing.
        Select Case modele
            Case 1
                If Facture_Form.Visible Then Facture_Form.Close()
                ' pmov and par2 are set on the form before Show, so they are in place when it
                ' opens.
                Facture_Form.pmov = pmov
                Facture_Form.par2 = "FACTURE"
                Facture_Form.Show()
            Case 2
                If Facture2_Form.Visible Then Facture2_Form.Close()
                Facture2_Form.pmov = pmov
                Facture2_Form.par2 = "FACTURE"
                Facture2_Form.Show()
            Case 3
                If Facture_arabe.Visible Then Facture_arabe.Close()
                Facture_arabe.pmov = pmov
                Facture_arabe.par2 = "FACTURE"
                Facture_arabe.Show()
        End Select
    End Sub

    Private Sub imprimer_courante(modele As Integer)
        ' imprimer_courante prints the invoice open on the invoice tab; imprimer_liste below
        ' prints the row selected in the list without opening it.
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        imprimer(modele, MouvementsBindingSource.Current("mvt_idf"))
    End Sub

    Private Sub imprimer_liste(modele As Integer)
        If Liste_FCBindingSource.Position = -1 Then Exit Sub
        imprimer(modele, Liste_FCBindingSource.Current("mvt_idf"))
    End Sub

    Private Sub MouvementsBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles MouvementsBindingSource.PositionChanged
        ' While ok_combo is False, position moves do not refresh the tab, and the previous
        ' invoice's details stay on screen.
        If ok_combo = False Then Exit Sub
        afficher_facture()
    End Sub

    Private Sub Liste_FCDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Liste_FCDataGridView.CellClick
        ' While an invoice is being entered, clicks in the list do not switch to another invoice.
        If Valider_Button.Enabled Then Exit Sub
        choisir_facture()
    End Sub

    Private Sub Liste_FCDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles Liste_FCDataGridView.DoubleClick
        ' Switching to tab 1 raises SelectedIndexChanged, which opens the selected invoice through
        ' choisir_facture.
        TabControl1.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Windows Forms shows its own error dialog for a DataError only when no handler is attached;
    ''' this empty handler keeps that dialog from appearing.
    ''' </summary>
    Private Sub Liste_FCDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Liste_FCDataGridView.DataError

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedIndex <> 1 Then Exit Sub
        ' An invoice being entered stays on screen.
        If Valider_Button.Enabled Then Exit Sub
        choisir_facture()
    End Sub

    ''' <summary>
    ''' Each of the three filter inputs rebuilds the whole expression, so the conditions always
    ''' combine.
    ''' </summary>
    Private Sub RechNBonTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechNBonTextBox.TextChanged
        filtre_liste()
    End Sub

    Private Sub TextBox6_TextChanged(sender As Object, e As EventArgs) Handles TextBox6.TextChanged
        filtre_liste()
    End Sub

    Private Sub testCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles testCheckBox.CheckedChanged
        filtre_liste()
    End Sub

    Private Sub rech_1_TextChanged(sender As Object, e As EventArgs) Handles rech_1.TextChanged
        ' The filter stays on the binding source, so lines reloaded later by a fill are filtered
        ' the same way.
        Mouvements_DetailBindingSource.Filter = "libelle_prod like '%" & EchapperLike(rech_1.Text).Replace("'", "''") & "%'"
    End Sub

    Private Sub Button_Inserer_Click(sender As Object, e As EventArgs) Handles Button_Inserer.Click, ProduitDataGridView.DoubleClick
        ' A line needs an invoice row to hang on, so nothing is added before an invoice exists.
        If MouvementsBindingSource.Count = 0 Then
            MsgBox("Vouliez créer le bon avant de saisie les articles.")
            Exit Sub
        End If
        If Etat_Stock_PFBindingSource.Position = -1 Then Exit Sub
        ' The new line's values are given as column defaults, so AddNew creates a row that is
        ' already filled. The defaults stay on the table afterwards; choix_BL_Click sets the same
        ' columns before its own rows.
        With Me.Renvora2017DataSet.Mouvements_Detail
            .mvt_idfColumn.DefaultValue = MouvementsBindingSource.Current("mvt_idf")
            .prix_achatColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("cout_revient")
            .idf_prodColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("idf_prod")
            .libelle_prodColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("libelle_prod")
            .taux_tvaColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("taux_tva")
            ' Quantities and amount start at zero and are typed in the lines grid; each change is
            ' saved through CellValueChanged.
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
            ' EndEdit commits the new row to the table, so the Update below inserts it.
            CType(Me.Mouvements_DetailBindingSource.AddNew(), DataRowView).EndEdit()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The new row is the last one; its index is kept to restore the position after the reload
        ' below.
        Dim pos As Integer = Mouvements_DetailBindingSource.Count - 1
        Try
            Me.Validate()
            Me.Mouvements_DetailBindingSource.EndEdit()
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' The saved line is read back with the number the database gave it, so later edits update it.
        Mouvements_DetailTableAdapter.Fill(Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
        Mouvements_DetailBindingSource.Position = pos
        ' Totals are read again because the new line changes them.
        Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
        If Mouvements_DetailDataGridView.CurrentRow IsNot Nothing Then
            ' Places the cursor on the third cell of the new row and focuses the grid, so the user
            ' can type without clicking.
            Mouvements_DetailDataGridView.CurrentCell = Mouvements_DetailDataGridView.CurrentRow.Cells(2)
            Mouvements_DetailDataGridView.Select()
        End If
    End Sub

    ''' <summary>
    ''' A single Update sends every pending insert, edit and deletion of the lines. The lines and
    ''' totals are then reloaded and the cursor is put back on the same row index.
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
        If MouvementsBindingSource.Position = -1 Then Exit Sub
        Dim pos As Integer = Mouvements_DetailBindingSource.Position
        ' A failed reload is ignored, and the tables keep what they held.
        Try
            Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
            Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
        Catch ex As Exception
        End Try
        ' If the reload returned fewer rows, the position is clamped to the last row.
        Mouvements_DetailBindingSource.Position = pos
    End Sub

    Private Sub supp_lignes_Button_Click(sender As Object, e As EventArgs) Handles supp_lignes_Button.Click
        If Mouvements_DetailBindingSource.Count = 0 Then Exit Sub
        If MsgBox("voulez vous supprimer ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            ' RemoveCurrent only marks the row as deleted; sauv_lignes_Button_Click sends the
            ' deletion to the database and reloads.
            Mouvements_DetailBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        sauv_lignes_Button_Click(sender, e)
    End Sub

    Private Sub Mouvements_DetailDataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles Mouvements_DetailDataGridView.CellValueChanged
        ' Reacts only while an invoice is being entered and ok_combo is True, so fills and view
        ' mode never trigger a save.
        If ok_combo = False Or Valider_Button.Enabled = False Then Exit Sub
        ' The product list's position is read now and set back after the posted save.
        Dim pos As Integer = Etat_Stock_PFBindingSource.Position
        ' Posted, so that the grid ends its edit before the lines are saved and reloaded.
        Me.BeginInvoke(New MethodInvoker(Sub()
                                            sauv_lignes_Button_Click(sender, e)
                                            Etat_Stock_PFBindingSource.Position = pos
                                        End Sub))
    End Sub

    Private Sub Mouvements_DetailDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles Mouvements_DetailDataGridView.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Enter in the lines grid sends the user back to the product search, with its text
            ' selected so the next search replaces it.
            RechTextBox.Select()
            RechTextBox.SelectAll()
        End If
    End Sub

    Private Sub RechTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles RechTextBox.KeyUp
        If ok_combo = False Then Exit Sub
        ' When the search leaves a single product, focus goes to the product grid, where Enter
        ' inserts it.
        If Etat_Stock_PFBindingSource.Count = 1 Then ProduitDataGridView.Select()
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then ProduitDataGridView.Select()
    End Sub

    ''' <summary>
    ''' Remembers the row Enter was pressed on, because the grid then moves to the next row before
    ''' KeyUp fires.
    ''' </summary>
    Private Sub ProduitDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles ProduitDataGridView.KeyDown
        If e.KeyCode = Keys.Enter AndAlso ProduitDataGridView.CurrentRow IsNot Nothing Then
            pos_produit = ProduitDataGridView.CurrentRow.Index
        End If
    End Sub

    Private Sub ProduitDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles ProduitDataGridView.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Enter has already moved the grid down one row unless the row was the last. With 5
            ' rows and Enter on index 2, the grid goes to 3, and 2+1≠5 moves it back. With Enter
            ' on index 4, 4+1=5 equals RowCount and nothing moves.
            If pos_produit + 1 <> ProduitDataGridView.RowCount Then Etat_Stock_PFBindingSource.MovePrevious()
            Button_Inserer_Click(sender, e)
        End If
    End Sub

    Private Sub Date_BonMaskedTextBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles Date_BonMaskedTextBox1.KeyUp
        If e.KeyCode <> Keys.Enter Then Exit Sub
        If IsDate(Date_BonMaskedTextBox1.Text) Then
            ' An empty message clears the error icon.
            ErrorProvider1.SetError(Date_BonMaskedTextBox1, "")
            RechTextBox.Select()
        Else
            ErrorProvider1.SetError(Date_BonMaskedTextBox1, "Date incorrecte")
        End If
    End Sub

    Private Sub Modifier_Button_Click(sender As Object, e As EventArgs) Handles Modifier_Button.Click
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        If exercice_clos() Then Exit Sub
        ' All three tests are joined with And, so the user is stopped only when lacking
        ' modifier_Bon, not gerant, and with date_bon differing from Demmarage_Form.dj. Any one of
        ' them lets the edit through.
        If Un_utilisateurBindingSource.Current("modifier_Bon") = False And Un_utilisateurBindingSource.Current("gerant") = False _
                    And MouvementsBindingSource.Current("date_bon") <> Demmarage_Form.dj Then
            MsgBox("Opération n'est pas autoriser ! contacter votre Gérant")
            Exit Sub
        End If
        ' The stock list is filled at most once, on the first Modifier while youba is True.
        If youba Then
            Etat_Stock_PFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_PF)
            youba = False
        End If
        RechTextBox.Select()
        RechTextBox.SelectAll()
        ' Enters edit mode: the controls afficher_facture disabled are enabled, and Modifier,
        ' Nouveau and printing are disabled until the invoice is shown again.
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
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        If exercice_clos() Then Exit Sub
        ' Same permission rule as Modifier_Button_Click, tested against supprimer_Bon.
        If Un_utilisateurBindingSource.Current("supprimer_Bon") = False And Un_utilisateurBindingSource.Current("gerant") = False _
                    And MouvementsBindingSource.Current("date_bon") <> Demmarage_Form.dj Then
            MsgBox("Opération n'est pas autoriser ! contacter votre Gérant")
            Exit Sub
        End If
        If MsgBox("voulez vous supprimer cette Facture ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        ' Its delivery notes count again.
        Dim bls = MouvementsTableAdapter.GetData(Demmarage_Form.ex, "BL")
        ' Notes are matched by comparing their Num_Fact_Achat text with the invoice's num_Bon.
        ' This is the field choix_BL_Click writes when it invoices them.
        For Each bl In bls.Where(Function(x) x("Num_Fact_Achat").ToString = MouvementsBindingSource.Current("num_Bon").ToString)
            bl("Num_Fact_Achat") = DBNull.Value
        Next
        ' The notes are written before the invoice row is removed and saved.
        MouvementsTableAdapter.Update(bls)
        Try
            ' RemoveCurrent marks the row as deleted; the Update below sends the deletion.
            MouvementsBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The list is read again from the database so the deleted invoice disappears. The filter
        ' is then reapplied, and afficher_facture shows whichever invoice is now current.
        Liste_FCTableAdapter.Fill(Me.DataSet_Divers.liste_FC, Demmarage_Form.ex)
        filtre_liste()
        afficher_facture()
    End Sub

    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        If Liste_FCBindingSource.Position = -1 Then Exit Sub
        ' choisir_facture makes the selected invoice current in Mouvements, so that Button2_Click
        ' deletes the same one.
        choisir_facture()
        Button2_Click(sender, e)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        If exercice_clos() Then Exit Sub
        With Remise_Bon
            ' The dialog gets the current net amount and the old discount as they appear on
            ' screen.
            .net_payer = total_ventetextbox.Text
            .anc_remise = remise_bontextbox.Text
            If .ShowDialog() = DialogResult.OK Then
                ' On OK the discount is stored and saved at once. Totals are refilled below either
                ' way.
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
        If Etat_Stock_PFBindingSource.Count = 0 Then Exit Sub
        ' Opens the product form on its second tab for the product selected in the stock list, and
        ' waits until it is closed.
        With Produit_Form
            .pprd_idf = Etat_Stock_PFBindingSource.Current("idf_prod")
            .TabControl1.SelectedIndex = 1
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Réglement of the invoice shown; Reglement_Client_Form writes the mode of payment back on it.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        With Reglement_Client_Form
            .pdoc_val = pdoc
            .pcli_idf = MouvementsBindingSource.Current("idf_client")
            .pmov_idf = MouvementsBindingSource.Current("mvt_idf")
            ' The amount is rounded through FormatNumber and read back with CDec: 1234.567 becomes
            ' 1234.57.
            .pmontant = CDec(FormatNumber(TextBox7.Text, 2))
            .ptimbre = MouvementsBindingSource.Current("montant_timbre")
            .pn_piece = cheque_TextBox.Text
            ' Show does not wait, so the invoice tab stays usable while the payment form is open.
            .Show()
        End With
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        Dim id_client As Integer = MouvementsBindingSource.Current("idf_client")
        ' Show comes before Find, so the client list is searched once the form has opened.
        Fiche_credir_client_Form.Show()
        Fiche_credir_client_Form.ClientBindingSource.Position = Fiche_credir_client_Form.ClientBindingSource.Find("idf_client", id_client)
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' The period is required even when the filter's box is unticked. The print form is closed
        ' and shown again so it opens afresh.
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then
            MsgBox("Veuillez saisir la période (Du / Au) !")
            Exit Sub
        End If
        If Imprimer_liste_facture_Form.Visible Then Imprimer_liste_facture_Form.Close()
        Imprimer_liste_facture_Form.Show()
    End Sub

    ''' <summary>
    ''' Buttons on the invoice tab print the current invoice in models 1 to 3, as handled by
    ''' imprimer.
    ''' </summary>
    Private Sub Imp_feuille_invButton_Click(sender As Object, e As EventArgs) Handles Imp_feuille_invButton.Click
        imprimer_courante(1)
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        imprimer_courante(2)
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        imprimer_courante(3)
    End Sub

    ''' <summary>
    ''' Toolstrip buttons print the invoice selected in the list, in the same three models.
    ''' </summary>
    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        imprimer_liste(1)
    End Sub

    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click
        imprimer_liste(2)
    End Sub

    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        imprimer_liste(3)
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Only a gerant may unlock the date. afficher_facture disables the box again, and
        ' Date_BonMaskedTextBox1_KeyUp checks the typed value.
        If Un_utilisateurBindingSource.Current("gerant") = False Then
            MsgBox("Opération n'est pas autorisé ! contacter votre Gérant")
            Exit Sub
        End If
        Date_BonMaskedTextBox1.Enabled = True
        Date_BonMaskedTextBox1.ReadOnly = False
        Date_BonMaskedTextBox1.Select()
    End Sub

    ''' <summary>
    ''' Changes the client of the invoice being entered.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' Acts only while an invoice is being entered.
        If MouvementsBindingSource.Count = 0 Or Valider_Button.Enabled = False Then Exit Sub
        If Liste_des_clients_Form.ShowDialog() = DialogResult.OK AndAlso Liste_des_clients_Form.Liste_des_clientsBindingSource.Position <> -1 Then
            ' The new client is saved at once. Un_client is then refilled, so lines inserted
            ' afterwards are priced by the new client's category.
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

    ''' <summary>
    ''' Copies the lines of the delivery notes ticked in Liste_Bl_Form (the client's BL) into this
    ''' invoice, at their delivered quantity and price.
    ''' </summary>
    Private Sub choix_BL_Click(sender As Object, e As EventArgs) Handles choix_BL.Click
        If MouvementsBindingSource.Count = 0 Or MouvementsBindingSource.Position = -1 Then Exit Sub
        ' The dialog receives the invoice's client before it opens.
        Liste_Bl_Form.pcli_idf = MouvementsBindingSource.Current("idf_client")
        If Liste_Bl_Form.ShowDialog() = DialogResult.OK Then
            Dim choisis As New List(Of Integer)
            For Each r As DataRowView In Liste_Bl_Form.Liste_BLBindingSource.List
                ' Collects the mvt_idf of each ticked note; a null tick counts as unticked.
                If Not IsDBNull(r("choix")) AndAlso r("choix") = True Then choisis.Add(r("mvt_idf"))
            Next
            ' Without a ticked note, the selected one is taken.
            If choisis.Count = 0 And Liste_Bl_Form.Liste_BLBindingSource.Position <> -1 Then choisis.Add(Liste_Bl_Form.Liste_BLBindingSource.Current("mvt_idf"))
            Dim idmvt As Integer = MouvementsBindingSource.Current("mvt_idf")
            Detail_BLTableAdapter.Connection = Demmarage_Form.con
            For Each idbl As Integer In choisis
                ' Each note's lines replace the previous note's in Detail_BL, so each note is
                ' copied before the next fill.
                Detail_BLTableAdapter.Fill(Me.DataSet_Divers.Detail_BL, idbl)
                For i As Integer = 0 To Detail_BLBindingSource.Count - 1
                    ' Moving the position makes Current read row i.
                    Detail_BLBindingSource.Position = i
                    With Me.Renvora2017DataSet.Mouvements_Detail
                        .mvt_idfColumn.DefaultValue = idmvt
                        .prix_achatColumn.DefaultValue = Detail_BLBindingSource.Current("prix_achat")
                        .idf_prodColumn.DefaultValue = Detail_BLBindingSource.Current("idf_prod")
                        .libelle_prodColumn.DefaultValue = Detail_BLBindingSource.Current("libelle_prod")
                        ' The notes go out without VAT: the invoice takes the article's rate, as Insérer does.
                        .taux_tvaColumn.DefaultValue = Renvora2017DataSet.produit.FindByidf_prod(Detail_BLBindingSource.Current("idf_prod"))("taux_tva")
                        .taux_remiseColumn.DefaultValue = Detail_BLBindingSource.Current("taux_remise")
                        ' The delivered quantity goes into nbr_carton with colisage 1 and no
                        ' units.
                        .nbr_cartonColumn.DefaultValue = Detail_BLBindingSource.Current("Qtite")
                        .nbr_uniteColumn.DefaultValue = 0
                        .montantColumn.DefaultValue = 0
                        .colisageColumn.DefaultValue = 1
                        .exColumn.DefaultValue = Demmarage_Form.ex
                        .code_docColumn.DefaultValue = pdoc
                        .prix_venteColumn.DefaultValue = Detail_BLBindingSource.Current("prix_vente")
                        ' NewRow takes the defaults set just above. Rows.Add puts the row straight
                        ' into the table, and the save below inserts all copied lines in one
                        ' Update.
                        .Rows.Add(.NewRow())
                    End With
                Next
            Next
            sauv_lignes_Button_Click(sender, e)
            ' The invoiced notes carry its number: from now on the invoice counts in their place.
            Dim bls = MouvementsTableAdapter.GetData(Demmarage_Form.ex, "BL")
            ' The notes are found by the same mvt_idf values collected above, and each receives
            ' the invoice number in Num_Fact_Achat; Button2_Click clears that field when the
            ' invoice is deleted.
            For Each bl In bls.Where(Function(x) choisis.Contains(x.mvt_idf))
                bl("Num_Fact_Achat") = MouvementsBindingSource.Current("num_Bon")
            Next
            MouvementsTableAdapter.Update(bls)
        End If
        ' The dialog is disposed whether or not OK was chosen, so the next use gets a fresh
        ' instance.
        Liste_Bl_Form.Dispose()
    End Sub

End Class
