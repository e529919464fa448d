' Handles entry of a customer document: a header row in Mouvements, identified by the code in pdoc
' and the current exercise, and product lines in Mouvements_Detail. Load points every table
' adapter at the shared connection and fills the lookup tables and the headers for this code.
' Nouveau_Button_Click creates a numbered header for a chosen client. Lines can only be inserted
' once a header exists; each insert or save writes the lines and refreshes the totals.
' Valider_Button_Click copies the net total into the header, saves it and locks the editing
' controls again.
Imports System.Data.SqlClient
Partial Public Class Avoir_client_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears state that Load sets again (True and -1) the next time the form opens.
    ''' </summary>
    Private Sub Avoir_client_Form_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ok_combo = False
        test = Nothing
    End Sub

    Private Sub Avoir_client_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' pdoc is the document code used as a filter and as the default code of every header and
        ' line created here, so it must be set before the fills below.
        pdoc = "AC"
        test = -1

        ' Every adapter shares Demmarage_Form.con; only some are filled here, and the rest are
        ' filled once a header or client is selected.
        ProduitTableAdapter.Connection = Demmarage_Form.con
        ExerciceTableAdapter.Connection = Demmarage_Form.con
        ExerciceTableAdapter.Fill(Renvora2017DataSet.Exercice)

        MagasinsTableAdapter.Connection = Demmarage_Form.con
        Famille_produitTableAdapter.Connection = Demmarage_Form.con

        MouvementsTableAdapter.Connection = Demmarage_Form.con
        Mouvements_DetailTableAdapter.Connection = Demmarage_Form.con
        ClientTableAdapter.Connection = Demmarage_Form.con
        ClientTableAdapter.Fill(Renvora2017DataSet.client)
        Un_clientTableAdapter.Connection = Demmarage_Form.con
        Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con

        Etat_Stock_PFTableAdapter.Connection = Demmarage_Form.con

        Dernier_bonTableAdapter.Connection = Demmarage_Form.con
        ' dernier_bon holds the last number used for this code and exercise; it is filled again
        ' just before numbering in Nouveau_Button_Click.
        Dernier_bonTableAdapter.Fill(DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)

        Un_utilisateurTableAdapter.Connection = Demmarage_Form.con
        Un_utilisateurTableAdapter.Fill(DataSet_tiers.un_utilisateur, Demmarage_Form.pidf_user)
        ok_combo = True

        MouvementsTableAdapter.Connection = Demmarage_Form.con
        MouvementsTableAdapter.Fill(DataSet_Divers.Mouvements, Demmarage_Form.ex, pdoc)

        ' Computed columns: with 2 cartons at 100, taux_tva 19 and taux_remise 10, sous_total = 2
        ' × 100 × 1.19 × 0.9 = 214.2 and montant_ht = 200.
        Me.Renvora2017DataSet.Mouvements_Detail.sous_totalColumn.Expression =
             "nbr_carton  * (Prix_Vente * (1 + taux_tva / 100) * (1-Taux_Remise / 100))"
        Me.Renvora2017DataSet.Mouvements_Detail.montant_htColumn.Expression =
            "nbr_carton  * Prix_Vente "

        ' Shows the last loaded header; with no header, the position is left unchanged.
        If MouvementsBindingSource.Count > 0 Then
            MouvementsBindingSource.MoveLast()
        End If

        ' Starting state: only creation is possible, and the line grids and line buttons stay off
        ' until a header exists.
        Nouveau_Button.Enabled = True
        Valider_Button.Enabled = False
        Button_Inserer.Enabled = False
        Mouvements_DetailDataGridView.Enabled = False
        ProduitDataGridView.Enabled = False
        sauv_lignes_Button.Enabled = False
        supp_lignes_Button.Enabled = False
        Nouveau_Button.Enabled = True

        Button2.Enabled = False
        Button5.Enabled = False
        Choix_BL_Boutton.Enabled = False
    End Sub

    ''' <summary>
    ''' Empty handlers stop the grid from showing its default dialog when a cell value cannot be
    ''' converted.
    ''' </summary>
    Private Sub ProduitDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ProduitDataGridView.DataError

    End Sub

    Private Sub Mouvements_DetailDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Mouvements_DetailDataGridView.DataError

    End Sub

    Private Sub RechTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechTextBox.TextChanged
        Dim ch As String
        ' Quotes are doubled so the typed text stays inside the filter's string literal; the %
        ' signs match it anywhere in the name or reference, e.g. O'K becomes like '%O''K%'.
        ch = EchapperLike(RechTextBox.Text()).Replace("'", "''")
        ch = "%" & ch & "%"
        Etat_Stock_PFBindingSource.Filter = "libelle_prod like'" + ch + "'" + "or ref_prod like'" + ch + "'"

    End Sub

    Private Sub Nouveau_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nouveau_Button.Click
        Dim pos_ex As Integer 'Déclare pos_ex as integer
        Dim cl As Integer
        Dim nc As String
        Dim nom_cl As String
        ' Creation is refused when the current exercise is marked closed.
        pos_ex = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = pos_ex
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            GoTo lab
        End If
        If ClientBindingSource.Count = 0 Then
            MsgBox("Ajouter au moin un Client !")
            GoTo lab
        End If


        ' If the dialog is cancelled, no header is created, but Choix_BL_Boutton_Click below still
        ' runs.
        If Liste_des_clients_Form.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cl = Liste_des_clients_Form.Liste_des_clientsBindingSource.Current("idf_client")
            nom_cl = Liste_des_clients_Form.Liste_des_clientsBindingSource.Current("nom_client")
            ' Next number: a last num_bon of "000041" gives Val 41 + 1 = 42, padded to "000042";
            ' with no earlier document, num_bon is null and "000001" is kept.
            nc = "000001"
            Dernier_bonTableAdapter.Fill(DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)

            If DataSet_tiers.dernier_bon(0).Isnum_bonNull = False Then
                Dim cd As Double
                cd = Int(Val(DataSet_tiers.dernier_bon(0).num_bon) + 1)
                nc = cd.ToString.PadLeft(6, "0")
            End If
            ' Column defaults fill the row that AddNew creates; EndEdit commits it to the
            ' DataTable, and Valider_Button_Click sends headers to the database with
            ' MouvementsTableAdapter.Update.
            With DataSet_Divers.Mouvements
                .num_BonColumn.DefaultValue = nc.ToString
                .idf_clientColumn.DefaultValue = cl
                .exColumn.DefaultValue = Demmarage_Form.ex
                .date_bonColumn.DefaultValue = Demmarage_Form.dj
                .idf_userColumn.DefaultValue = Demmarage_Form.pidf_user
                .code_docColumn.DefaultValue = pdoc
                .montant_remiseColumn.DefaultValue = 0
                .montant_timbreColumn.DefaultValue = 0
                .Total_HTColumn.DefaultValue = 0
                .Total_TVAColumn.DefaultValue = 0
            End With
            Try
                CType(MouvementsBindingSource.AddNew(), DataRowView).EndEdit()

            Catch ex As Exception

                MsgBox(ex.Message)

            End Try

            sauv_ligne()
            RechTextBox.Select()

            total_ventetextbox.Text = FormatNumber(0, 2)
            remise_bontextbox.Text = FormatNumber(0, 2)
            remise_produitTextBox.Text = FormatNumber(0, 2)
            TextBox7.Text = FormatNumber(0, 2)


            ' Loads the chosen client, whose idf_cat decides the price column in
            ' Button_Inserer_Click.
            Un_clientTableAdapter.Fill(DataSet_tiers.Un_client, MouvementsBindingSource.Current("idf_client"))

            '----Debut boutons modifier touch modif

            Modifier_Button.Enabled = False
            Valider_Button.Enabled = True
            Button_Inserer.Enabled = True
            Choix_BL_Boutton.Enabled = True
            Mouvements_DetailDataGridView.Enabled = True
            ProduitDataGridView.Enabled = True
            Nouveau_Button.Enabled = False
            Button2.Enabled = True
            Button5.Enabled = True
            sauv_lignes_Button.Enabled = True
            supp_lignes_Button.Enabled = True
            Choix_BL_Boutton.Enabled = True
            Imp_RC.Enabled = False
        End If
        Choix_BL_Boutton_Click(sender, e)
lab:  End Sub

    Private Sub Valider_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Valider_Button.Click

        'Debut boutons modifier touch modif

        Modifier_Button.Enabled = True
        Button_Inserer.Enabled = False
        Choix_BL_Boutton.Enabled = False
        Mouvements_DetailDataGridView.Enabled = False
        ProduitDataGridView.Enabled = False
        Valider_Button.Enabled = False
        sauv_lignes_Button.Enabled = False
        supp_lignes_Button.Enabled = False
        Nouveau_Button.Enabled = True
        Button2.Enabled = False
        Button5.Enabled = False
        Me.Date_BonMaskedTextBox1.ReadOnly = True
        'Fin modif
        Choix_BL_Boutton.Enabled = False
        Imp_RC.Enabled = True
        Dim pos As Integer 'Déclare pos as integer
        ' The position is kept so the same header stays selected after saving.
        pos = MouvementsBindingSource.Position

        ' total_Bon comes from the net_vente total that is refreshed after lines are inserted or
        ' saved; with no total row, the stored value is left as it is.
        If Mouvement_toatl_busBindingSource.Count > 0 Then
            MouvementsBindingSource.Current("total_Bon") = Mouvement_toatl_busBindingSource.Current("net_vente")
        End If
        Try
            ' Validate pushes pending control edits into the bound row before EndEdit and Update
            ' write it.
            Me.Validate()
            MouvementsBindingSource.EndEdit()
            MouvementsTableAdapter.Update(DataSet_Divers.Mouvements)
        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
        MouvementsBindingSource.Position = pos

        Exit Sub

   End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Opens the payment form with this document's code, its client and the amount shown in
        ' TextBox7; nothing happens when there is no header.
        If MouvementsBindingSource.Count <= 0 Then GoTo lab
        With Reglement_Client_Form
            .pdoc_val = pdoc
            .pcli_idf = MouvementsBindingSource.Current("idf_client")
            .pmontant = FormatNumber(TextBox7.Text, 2)
            .Show()
        End With
lab:   End Sub
    ' Also runs on a double-click in the product grid. The line takes the current header's mvt_idf
    ' and the selected product's cost, id and name through column defaults.
    Private Sub Button_Inserer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Inserer.Click, ProduitDataGridView.DoubleClick
        Dim pos As Integer
        If MouvementsBindingSource.Count = 0 Then
            MsgBox("Vouliez créer le bon avant de saisie les articles.")
            Exit Sub
        End If
        If Etat_Stock_PFBindingSource.Current Is Nothing Then Exit Sub
        With Renvora2017DataSet.Mouvements_Detail
            .mvt_idfColumn.DefaultValue = MouvementsBindingSource.Current("mvt_idf")
            .prix_achatColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("cout_revient")
            .idf_prodColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("idf_prod")
            .libelle_prodColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("libelle_prod")
            .taux_tvaColumn.DefaultValue = 0
            .taux_remiseColumn.DefaultValue = 0
            .nbr_cartonColumn.DefaultValue = 0
            .nbr_uniteColumn.DefaultValue = 0
            .montantColumn.DefaultValue = 0
            .colisageColumn.DefaultValue = 1
            .exColumn.DefaultValue = Demmarage_Form.ex
            .code_docColumn.DefaultValue = pdoc
            ' Category 1 uses pu_ht_gros and category 2 uses pu_ht_detail; for any other value,
            ' prix_vente keeps whatever default an earlier insert left on the column.
            Select Case Un_clientBindingSource.Current("idf_cat")
                Case 1
                    .prix_venteColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("pu_ht_gros")
                Case 2
                    .prix_venteColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("pu_ht_detail")
            End Select
        End With

        Try
            CType(Mouvements_DetailBindingSource.AddNew(), DataRowView).EndEdit()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
        ' The new row is last in the list; this index is restored after the lines are read back.
        pos = Mouvements_DetailBindingSource.Count - 1
        Try

            Me.Validate()
            Mouvements_DetailBindingSource.EndEdit()
            ' On a save failure, the method stops before any refresh, so the grid still holds the
            ' unsaved row.
            Mouvements_DetailTableAdapter.Update(Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception

            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' The saved line is read back with the number the database gave it, so later edits update it.
        Mouvements_DetailTableAdapter.Fill(Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
        Mouvements_DetailBindingSource.Position = pos
        ' Recomputes the header's totals so the net value used by Valider_Button_Click includes
        ' the new line.
        Mouvement_toatl_busTableAdapter.Fill(DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))

        ' Moves the cursor to the third column of the current line, ready for entry.
        If Mouvements_DetailDataGridView.CurrentRow IsNot Nothing Then Mouvements_DetailDataGridView.CurrentCell = Mouvements_DetailDataGridView.CurrentRow.Cells(2)
        Mouvements_DetailDataGridView.Select()

    End Sub

    Private Sub sauv_lignes_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sauv_lignes_Button.Click
        Dim ind As Integer
        Try
            Me.Validate()
            Mouvements_DetailBindingSource.EndEdit()
            ' Pending grid edits are written first; if the write fails, nothing is refreshed.
            Mouvements_DetailTableAdapter.Update(Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ind = Mouvements_DetailBindingSource.Position

        Try

            ' Reloads the totals, the lines and the stock list; errors during these reloads are
            ' ignored.
            Mouvement_toatl_busTableAdapter.Fill(DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
            Mouvements_DetailTableAdapter.Fill(Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
            Etat_Stock_PFTableAdapter.Fill(DataSet_tiers.Etat_Stock_PF)
        Catch ex As Exception
        End Try
        ' The row is restored by index, which selects the same line only if the reload keeps the
        ' same order.
        Mouvements_DetailBindingSource.Position = ind
    End Sub

End Class
