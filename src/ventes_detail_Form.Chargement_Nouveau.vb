' Loads the form's lookup and movement tables, shows the movement headers for the code held in
' pdoc and creates new numbered headers. Every table adapter shares Demmarage_Form.con. On Load,
' when the shared flag test is True, a header under code "BC" is created and saved. The lines of
' the current Proforma_Facture_Form movement are then copied into it, and the recomputed net total
' is written back. Nouveau_Button_Click refuses closed exercises, sets column defaults with the
' next bon number and adds a header for editing. FormClosed clears test and ok_combo, so a later
' Load repeats the copy only if test is set again.
Partial Public Class ventes_detail_Form
    Inherits System.Windows.Forms.Form

    Private Sub ventes_detail_Form_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ok_combo = False
        test = False
    End Sub

    Private Sub ventes_detail_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter gets the shared connection before any Fill. The Mouvements, detail, total
        ' and Mouvement_toatl_bus adapters are only connected here and are filled further down,
        ' once a header id is known.
        Me.Mode_pmtTableAdapter.Connection = Demmarage_Form.con
        Me.Mode_pmtTableAdapter.Fill(Me.Renvora2017DataSet.mode_pmt)

        Me.ExerciceTableAdapter.Connection = Demmarage_Form.con
        Me.ExerciceTableAdapter.Fill(Me.Renvora2017DataSet.Exercice)
        Me.ProduitTableAdapter.Connection = Demmarage_Form.con
        Me.ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)
        Me.MouvementsTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_TousTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_TousTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Tous)
        Me.MagasinsTableAdapter.Connection = Demmarage_Form.con
        Me.MagasinsTableAdapter.Fill(Me.Renvora2017DataSet.magasins)
        Me.Famille_produitTableAdapter.Connection = Demmarage_Form.con
        Me.Famille_produitTableAdapter.Fill(Me.Renvora2017DataSet.famille_produit)
        Me.Mouvements_DetailTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_Stock_PFTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_Stock_PFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_PF)
        Me.Dernier_bonTableAdapter.Connection = Demmarage_Form.con
        ' This fill runs with whatever pdoc holds before it is assigned below.
        ' Nouveau_Button_Click refills dernier_bon before it uses it for numbering.
        Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)

        Me.Mouvements_TotalTableAdapter.Connection = Demmarage_Form.con

        Me.PreferencesTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)

        Me.Un_utilisateurTableAdapter.Connection = Demmarage_Form.con
        Me.Un_utilisateurTableAdapter.Fill(Me.DataSet_tiers.un_utilisateur, Demmarage_Form.pidf_user)

        ok_combo = True

        ' pdoc is set before the header fill, so the Mouvements grid lists only headers matching
        ' Demmarage_Form.ex and this code.
        pdoc = "VD"
        Me.MouvementsTableAdapter.Fill(Me.DataSet_Divers.Mouvements, Demmarage_Form.ex, pdoc)

        ' Details and totals are loaded for the current header only. When no header exists,
        ' Current is never read and the detail tables stay empty.
        If MouvementsBindingSource.Count > 0 Then
            Dim id_mvt As Integer = MouvementsBindingSource.Current("mvt_idf")
            Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, id_mvt)
            Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, id_mvt)
        End If
        ' Computed by the DataTable itself. For example, nbr_carton 2, Prix_Vente 100, taux_tva 19
        ' and Taux_Remise 10 give a sous_total of 2 × 100 × 1.19 × 0.9 = 214.2 and a montant_ht of
        ' 200.
        Me.Renvora2017DataSet.Mouvements_Detail.sous_totalColumn.Expression = "nbr_carton  * (Prix_Vente * (1 + taux_tva / 100) * (1-Taux_Remise / 100))"
        Me.Renvora2017DataSet.Mouvements_Detail.montant_htColumn.Expression = "nbr_carton  * Prix_Vente "
        ' Copy path: this runs only when test was set to True before the form loaded.
        If test = True Then
            Dim m_bon_baseString As String = "000001"
            Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, "BC", Demmarage_Form.ex)
            ' Indexing row 0 requires the fill to return at least one row. A null num_bon keeps
            ' the base "000001".
            If Me.DataSet_tiers.dernier_bon(0).Isnum_bonNull = False Then
                ' Val reads the leading number of num_bon, so "000041" becomes 42 and is padded to
                ' "000042". Non-numeric text gives 0, which yields "000001".
                Dim max As Double = Int(Val((Me.DataSet_tiers.dernier_bon(0).num_bon)) + 1)
                m_bon_baseString = max.ToString().PadLeft(6, "0")
            End If

            ' DefaultValue makes the row created by AddNew take these values. The defaults stay on
            ' the table and also apply to later rows.
            With Me.DataSet_Divers.Mouvements
                .num_BonColumn.DefaultValue = m_bon_baseString
                .exColumn.DefaultValue = Demmarage_Form.ex
                .date_bonColumn.DefaultValue = Demmarage_Form.dj
                .code_docColumn.DefaultValue = "BC"
                .montant_remiseColumn.DefaultValue = 0
                .montant_timbreColumn.DefaultValue = 0
                .Total_HTColumn.DefaultValue = 0
                .Total_TVAColumn.DefaultValue = 0
            End With
            Try
                Me.MouvementsBindingSource.AddNew()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Me.sauv_ligne()
            Me.total_ventetextbox.Text = "0.00"
            Me.remise_produitTextBox.Text = "0.00"
            Me.TextBox7.Text = "0.00"
            Dim id_mvt_gros As Integer
            ' Reads the id of the source movement that is current on Proforma_Facture_Form and
            ' restores its position afterwards.
            Dim pos As Integer = Proforma_Facture_Form.MouvementsBindingSource.Position
            id_mvt_gros = Proforma_Facture_Form.MouvementsBindingSource.Current("mvt_idf")
            Proforma_Facture_Form.MouvementsBindingSource.Position = pos
            Try
                Me.Validate()
                Me.MouvementsBindingSource.EndEdit()
                ' Saving the header first is needed so that the new row has its stored mvt_idf
                ' before detail lines reference it.
                Me.MouvementsTableAdapter.Update(Me.DataSet_Divers.Mouvements)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Me.Detail_BLTableAdapter.Connection = Demmarage_Form.con
            Me.Detail_BLTableAdapter.Fill(Me.DataSet_Divers.Detail_BL, id_mvt_gros)
            ' The new header is expected to be the last row, and its mvt_idf becomes the foreign
            ' key for every copied line.
            Me.MouvementsBindingSource.MoveLast()
            Dim id_mvt_vte As Integer = Me.MouvementsBindingSource.Current("mvt_idf")
            Dim i As Integer = 0

            ' For each Detail_BL row, the detail column defaults are reloaded from that row and an
            ' empty detail row is added. taux_tva is forced to 0, and colisage and the unit fields
            ' get fixed values.
            For i = 0 To Me.Detail_BLBindingSource.Count - 1
                Me.Detail_BLBindingSource.Position = i
                With Me.Renvora2017DataSet.Mouvements_Detail
                    .mvt_idfColumn.DefaultValue = id_mvt_vte
                    .prix_achatColumn.DefaultValue = Me.Detail_BLBindingSource.Current("prix_achat")
                    .idf_prodColumn.DefaultValue = Me.Detail_BLBindingSource.Current("idf_prod")
                    .libelle_prodColumn.DefaultValue = Me.Detail_BLBindingSource.Current("libelle_prod")
                    .taux_tvaColumn.DefaultValue = 0
                    .taux_remiseColumn.DefaultValue = Me.Detail_BLBindingSource.Current("taux_remise")
                    .nbr_cartonColumn.DefaultValue = Me.Detail_BLBindingSource.Current("Qtite")
                    .nbr_uniteColumn.DefaultValue = 0
                    .montantColumn.DefaultValue = 0
                    .colisageColumn.DefaultValue = 1
                    .exColumn.DefaultValue = Demmarage_Form.ex
                    .code_docColumn.DefaultValue = "BC"
                    .prix_venteColumn.DefaultValue = Me.Detail_BLBindingSource.Current("prix_vente")
                End With

                Try
                    ' EndEdit commits the new row at once, so the defaults changed in the next
                    ' iteration do not alter it. An exception skips that line and the loop
                    ' continues.
                    CType(Me.Mouvements_DetailBindingSource.AddNew(), DataRowView).EndEdit()

                Catch ex As Exception

                End Try

            Next
            Try
                Me.Validate()
                Me.Mouvements_DetailBindingSource.EndEdit()
                ' A single Update saves every copied line of the new header.
                Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try
                ' The tables are refilled after the save so that Mouvement_toatl_bus reflects the
                ' stored lines of the new header and the stock view shows the new quantities.
                Me.Mouvement_toatl_busTableAdapter.Fill(DataSet_tiers.Mouvement_toatl_bus, id_mvt_vte)
                Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, id_mvt_vte)
                Me.Etat_Stock_PFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_PF)
            Catch ex As Exception

            End Try


            If Mouvement_toatl_busBindingSource.Count > 0 Then
                ' The computed net_vente is stored as the header's total_Bon and saved in a second
                ' Update.
                Me.MouvementsBindingSource.Current("total_Bon") = Mouvement_toatl_busBindingSource.Current("net_vente")

                Try
                    Me.Validate()
                    Me.MouvementsBindingSource.EndEdit()
                    Me.MouvementsTableAdapter.Update(Me.DataSet_Divers.Mouvements)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            ' The form is left in view mode on the new header: Modifier and Nouveau are enabled,
            ' and line editing is disabled.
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
            Me.MouvementsBindingSource.MoveLast()
            TabControl1.SelectedIndex = 1
            test = False

        End If
        ' Both paths end here with the last header selected and editing locked. The tab index set
        ' below replaces the one chosen in the copy path.
        If MouvementsBindingSource.Count > 0 Then
            Me.MouvementsBindingSource.MoveLast()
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
        ' ok_combo is set back to True after all fills and defaults are in place.
        ok_combo = True
        TabControl1.SelectedIndex = 0
        Mouvements_DetailDataGridView.Refresh()
    End Sub

#Region " gerer erreurs "

    ''' <summary>
    ''' The empty handlers suppress the DataGridView's default error dialog for cell values it
    ''' cannot convert or display.
    ''' </summary>
    Private Sub ProduitDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ProduitDataGridView.DataError

    End Sub
    Private Sub Mouvements_DetailDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Mouvements_DetailDataGridView.DataError

    End Sub
#End Region

    Private Sub RechTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechTextBox.TextChanged
        ' After EchapperLike, quotes are doubled so the text can sit inside the quoted filter
        ' literal. For example, l'eau becomes %l''eau%, and the % signs give a substring match on
        ' name, reference or barcode.
        Dim a As String = EchapperLike(RechTextBox.Text)
        a = "%" & a.Replace("'", "''") & "%"

        Me.Etat_Stock_PFBindingSource.Filter = "libelle_prod like'" & a & "'" & "Or ref_prod like '" & a & "'" & "or code_barre like '" & a & "'"
    End Sub

    Private Sub Nouveau_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nouveau_Button.Click

        ' Moves the exercise list to the row whose ex matches Demmarage_Form.ex, so that cloture
        ' below is read from that row.
        Me.ExerciceBindingSource.Position = Me.ExerciceBindingSource.Find("ex", Demmarage_Form.ex)

        'verifier si l'exercice est clos ou non
        If Me.ExerciceBindingSource.Current("cloture") = True Then
            ' New headers are refused once the exercise has cloture set.
            MsgBox("Opération n'est pas autoriser ! Exercice est Cloturer")
            Exit Sub
        End If

        Dim m_bon_baseString As String = "000001"
        ' The next number follows the last num_bon stored for pdoc in this exercise, padded to six
        ' digits, or "000001" when none is stored.
        Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
        If Me.DataSet_tiers.dernier_bon(0).Isnum_bonNull = False Then
            Dim max As Double = Int(Val((Me.DataSet_tiers.dernier_bon(0).num_bon)) + 1)
            m_bon_baseString = max.ToString().PadLeft(6, "0")
        End If


        With Me.DataSet_Divers.Mouvements
            .num_BonColumn.DefaultValue = m_bon_baseString.ToString()
            .exColumn.DefaultValue = Demmarage_Form.ex
            .date_bonColumn.DefaultValue = Demmarage_Form.dj
            ' This path also records the creating user, which the copy path in Load does not set.
            .idf_userColumn.DefaultValue = Demmarage_Form.pidf_user
            .code_docColumn.DefaultValue = pdoc
            .montant_remiseColumn.DefaultValue = 0
            .montant_timbreColumn.DefaultValue = 0
            .Total_HTColumn.DefaultValue = 0
            .Total_TVAColumn.DefaultValue = 0
        End With

        Try
            ' AddNew only creates the header row locally. Nothing is written to the database here.
            Me.MouvementsBindingSource.AddNew()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Me.sauv_ligne()
        RechTextBox.Select()
        Me.total_ventetextbox.Text = FormatNumber(0, 2)
        Me.remise_bontextbox.Text = FormatNumber(0, 2)
        Me.remise_produitTextBox.Text = FormatNumber(0, 2)
        Me.TextBox7.Text = FormatNumber(0, 2)
        ' Switches the form to edit mode: line entry, product pick and validation are enabled,
        ' while Nouveau, Modifier and printing are disabled until the bon is finished.
        Me.Button5.Enabled = True
        Me.Modifier_Button.Enabled = False
        Me.Valider_Button.Enabled = True
        Me.Button_Inserer.Enabled = True
        Me.Mouvements_DetailDataGridView.Enabled = True
        Me.ProduitDataGridView.Enabled = True
        Me.Nouveau_Button.Enabled = False
        Me.sauv_lignes_Button.Enabled = True
        Me.supp_lignes_Button.Enabled = True
        Me.Imp_BC.Enabled = False

        Me.date1.Enabled = True
        Me.date2.Enabled = True

    End Sub


End Class
