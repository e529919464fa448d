' Drives the entry and validation of a stock movement document: a header row in Mouvements and its
' lines in Mouvements_Detail, which are filled from products picked in a filtered product grid.
' Lines are added one at a time, or for every listed product, by presetting column defaults on
' Mouvements_Detail before AddNew. Validation locks the grid and buttons, writes the header and
' then the lines to the database, and reloads the headers for the current exercise and pdoc. It
' can then copy each line's purchase price into the product record and recompute the selling
' prices. Editing is reopened only through the modify button, which first checks that the exercise
' is open and that the current user has rights.
Partial Public Class Inventaire_Demarrage_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ends editing: the controls that Modifier_Button_Click enabled are disabled again, and only
    ''' the modify button stays usable. The header position is kept in i because Fill reloads the
    ''' list and would otherwise leave a different row current.
    ''' </summary>
    Private Sub Valider_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Valider_Button.Click

        Modifier_Button.Enabled = True
        Button_Inserer.Enabled = False
        Button_Inserer_Tous.Enabled = False
        Mouvements_DetailDataGridView.Enabled = False
        ProduitDataGridView.Enabled = False
        Valider_Button.Enabled = False

        sauv_lignes_Button.Enabled = False
        supp_lignes_Button.Enabled = False
        Dim i As Integer = MouvementsBindingSource.Position

        ' Header and lines are saved in separate Try blocks, so a failed header save is reported
        ' and the lines are still attempted.
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Me.Validate()
            Me.Mouvements_DetailBindingSource.EndEdit()
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Reloading replaces the Mouvements rows with the database copy for the exercise and
        ' document code. The saved position is then restored, and the totals are filled for that
        ' header's mvt_idf.
        Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, My.Forms.Demmarage_Form.ex, pdoc)
        MouvementsBindingSource.Position = i
        Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))

        ' When pv_pmp is set, the pv_pachat branch is not considered. Both branches run the same
        ' price update and differ only in their prompts. Either update needs two Yes answers, and
        ' any No leaves before the products are touched.
        If PreferencesBindingSource.Current("pv_pmp") = True Then
            If MsgBox("Voulez vous Actualiser le Prix Moyen Ponduré dans la Fiche de Produits ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
            If MsgBox("Pour la 2 éme Fois voulez vous Actualiser le Prix Moyen Ponduré dans la Fiche des Produits ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
            Dim prix_achat As Decimal
            Dim idf_Produit As Integer
            Dim rowI As Integer
            Dim ligne As Integer
            For ligne = 0 To Mouvements_DetailBindingSource.Count - 1
                Mouvements_DetailBindingSource.Position = ligne
                idf_Produit = Mouvements_DetailBindingSource.Current("idf_prod")
                ' The line's product may be hidden by the search filter. Find then returns -1, so
                ' the filter is dropped and the search is repeated on the full list.
                rowI = ProduitBindingSource.Find("idf_prod", idf_Produit)
                If rowI = -1 Then
                    ProduitBindingSource.RemoveFilter()
                    rowI = ProduitBindingSource.Find("idf_prod", idf_Produit)
                End If
                ProduitBindingSource.Position = rowI

                ProduitBindingSource.Current("pu_achat") = Mouvements_DetailBindingSource.Current("prix_achat")

                prix_achat = Mouvements_DetailBindingSource.Current("prix_achat")

                ' Each selling price is the purchase price raised by its margin percentage: with
                ' prix_achat 100 and marge_g 20, pu_ht_gros becomes 100 * (1 + 20 / 100) = 120. A
                ' product that appears on several lines ends with the price from the last of them.
                ProduitBindingSource.Current("pu_ht_gros") = prix_achat * (1 + (ProduitBindingSource.Current("marge_g") / 100))
                ProduitBindingSource.Current("pu_ht_detail") = prix_achat * (1 + (ProduitBindingSource.Current("marge_d") / 100))
                ProduitBindingSource.Current("pu_ht_dmgros") = prix_achat * (1 + (ProduitBindingSource.Current("marge_dmgros") / 100))
                MouvementsBindingSource.Position = i
            Next ligne

            Try
                ' EndEdit commits the edit on the current product row, and Update then writes
                ' every changed produit row in one call. On failure the method exits before the
                ' success message and before the header position is restored at the end.
                ProduitBindingSource.EndEdit()
                ProduitTableAdapter.Update(Renvora2017DataSet.produit)
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try

            MsgBox("Opération terminée avec succès")
        ElseIf PreferencesBindingSource.Current("pv_pachat") = True Then


            If MsgBox("Voulez vous Actualiser les Prix dans la Fiche de Produits ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
            If MsgBox("ATTENTION ! Voulez vous Actualiser les Prix dans la Fiche de Produits ", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
            Dim prix_achat As Decimal
            Dim idf_Produit As Integer
            Dim rowI As Integer
            Dim ligne As Integer
            For ligne = 0 To Mouvements_DetailBindingSource.Count - 1
                Mouvements_DetailBindingSource.Position = ligne
                idf_Produit = Mouvements_DetailBindingSource.Current("idf_prod")
                rowI = ProduitBindingSource.Find("idf_prod", idf_Produit)
                If rowI = -1 Then
                    ProduitBindingSource.RemoveFilter()
                    rowI = ProduitBindingSource.Find("idf_prod", idf_Produit)
                End If
                ProduitBindingSource.Position = rowI

                ProduitBindingSource.Current("pu_achat") = Mouvements_DetailBindingSource.Current("prix_achat")

                prix_achat = Mouvements_DetailBindingSource.Current("prix_achat")

                ProduitBindingSource.Current("pu_ht_gros") = prix_achat * (1 + (ProduitBindingSource.Current("marge_g") / 100))
                ProduitBindingSource.Current("pu_ht_detail") = prix_achat * (1 + (ProduitBindingSource.Current("marge_d") / 100))
                ProduitBindingSource.Current("pu_ht_dmgros") = prix_achat * (1 + (ProduitBindingSource.Current("marge_dmgros") / 100))
                MouvementsBindingSource.Position = i
            Next ligne

            Try
                ProduitBindingSource.EndEdit()
                ProduitTableAdapter.Update(Renvora2017DataSet.produit)
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try

            MsgBox("Opération terminée avec succès")
        End If
        ' Reached after the saves alone or after a completed price update; it restores the header
        ' that was current when validation began.
        MouvementsBindingSource.Position = i
    End Sub

    Private Sub Mouvements_DetailDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)

    End Sub

    Private Sub ProduitDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ProduitDataGridView.DataError

    End Sub

    Private Sub RechTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechTextBox.TextChanged

        Dim filtre As String
        ' Single quotes are doubled and wildcard or bracket characters are enclosed in brackets so
        ' the text cannot break the filter expression. The % signs
        ' match the text anywhere in the name: typing l'arbre gives libelle_prod like'%l''arbre%'.
        filtre = EchapperLike(RechTextBox.Text.Replace("'", "''"))
        filtre = "%" & filtre & "%"
        ' Each keystroke replaces the previous filter instead of narrowing it, and the same filter
        ' limits which products Button_Inserer_Tous_Click inserts.
        ProduitBindingSource.Filter = "libelle_prod like'" & filtre & "'"

    End Sub

    Private Sub Button_Annul_Filtre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ProduitBindingSource.RemoveFilter()
    End Sub

    ''' <summary>
    ''' Also runs on a double-click in the product grid and on Enter in the search box. A header
    ''' must already exist.
    ''' </summary>
    Private Sub Button_Inserer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Inserer.Click, ProduitDataGridView.DoubleClick
        If MouvementsBindingSource.Count = 0 Then
            MsgBox("Clicker sur le Bouton Nouveau SVP")
            Exit Sub
        End If
        If ProduitBindingSource.Current Is Nothing Then Exit Sub
        ' The header's pending edits are saved before its mvt_idf is copied into the new line.
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        ' AddNew builds the new row from column defaults, so the selected product's data is preset
        ' here, and the sale price starts at the wholesale price pu_ht_gros. These defaults stay
        ' on the table columns after this method, so any row added later to Mouvements_Detail
        ' receives them until they are set again.
        With Renvora2017DataSet.Mouvements_Detail
            .mvt_idfColumn.DefaultValue = MouvementsBindingSource.Current("mvt_idf")

            .prix_achatColumn.DefaultValue = ProduitBindingSource.Current("pu_achat")

            .prix_venteColumn.DefaultValue = ProduitBindingSource.Current("pu_ht_gros")

            .idf_prodColumn.DefaultValue = ProduitBindingSource.Current("idf_prod")
            .libelle_prodColumn.DefaultValue = ProduitBindingSource.Current("libelle_prod")
            .colisageColumn.DefaultValue = ProduitBindingSource.Current("colisage")
            .taux_tvaColumn.DefaultValue = ProduitBindingSource.Current("taux_tva")
            .taux_remiseColumn.DefaultValue = 0
            .nbr_cartonColumn.DefaultValue = 0
            .nbr_uniteColumn.DefaultValue = 0
            .exColumn.DefaultValue = My.Forms.Demmarage_Form.ex
            .code_docColumn.DefaultValue = pdoc
        End With

        Try
            Mouvements_DetailBindingSource.AddNew()
            ' Mono leaves the position where it was: the new line is made current.
            Mouvements_DetailBindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Mouvements_DetailDataGridView.Select()
        ' Move focus to the third column of the new line so entry can start there. The row is
        ' taken from the list position: Mono's grid has no current row before the first click.
        Mouvements_DetailDataGridView.CurrentCell = Mouvements_DetailDataGridView.Rows(Mouvements_DetailBindingSource.Position).Cells(2)
    End Sub

    ''' <summary>
    ''' Routes a cell edit to the same handler as the save-lines button, passing on the grid's
    ''' sender and arguments.
    ''' </summary>
    Private Sub Mouvements_DetailDataGridView_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        sauv_lignes_Button_Click_1(sender, e)
    End Sub

    Private Sub RechTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RechTextBox.KeyUp
        ' Up or Down moves focus to the product grid so the arrow keys browse the filtered
        ' results. Enter inserts the current product, as the insert button does.
        If e.KeyValue = Keys.Up Or e.KeyValue = Keys.Down Then
            ProduitDataGridView.Select()
        ElseIf e.KeyValue = Keys.Enter Then
            Button_Inserer_Click(sender, e)
        End If
    End Sub

    Private Sub Button_Inserer_Tous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Inserer_Tous.Click
        If MouvementsBindingSource.Count = 0 Then
            MsgBox("Voulliez créer uu nouveau Bon !")
            Exit Sub
        End If
        If MsgBox("voulez vous Insérer la liste de tous les produits a la fois ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Dim i As Integer
        ' Walks every product visible through the current search filter, moving the product
        ' position as it goes. Unlike a single insert, the sale price starts at 0.
        For i = 0 To ProduitBindingSource.Count - 1
            ProduitBindingSource.Position = i

            With Renvora2017DataSet.Mouvements_Detail
                .mvt_idfColumn.DefaultValue = MouvementsBindingSource.Current("mvt_idf")

                .prix_achatColumn.DefaultValue = ProduitBindingSource.Current("pu_achat")

                .idf_prodColumn.DefaultValue = ProduitBindingSource.Current("idf_prod")
                .libelle_prodColumn.DefaultValue = ProduitBindingSource.Current("libelle_prod")
                .colisageColumn.DefaultValue = ProduitBindingSource.Current("colisage")
                .prix_venteColumn.DefaultValue = 0
                .taux_tvaColumn.DefaultValue = ProduitBindingSource.Current("taux_tva")
                .taux_remiseColumn.DefaultValue = 0
                .nbr_cartonColumn.DefaultValue = 0
                .nbr_uniteColumn.DefaultValue = 0
                .exColumn.DefaultValue = My.Forms.Demmarage_Form.ex
                .code_docColumn.DefaultValue = pdoc
            End With

            Try
                ' EndEdit on the returned DataRowView commits each new line to the table at once,
                ' instead of leaving it pending while the next one is added.
                CType(Mouvements_DetailBindingSource.AddNew(), DataRowView).EndEdit()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Next i
        ' The header position is kept because the Fill below reloads Mouvements.
        Dim j As Integer = MouvementsBindingSource.Position
        Try
            Me.Validate()
            Me.Mouvements_DetailBindingSource.EndEdit()
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' After saving, the lines are reloaded from the database for the current header's mvt_idf
        ' only.
        Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, My.Forms.Demmarage_Form.ex, pdoc)
        MouvementsBindingSource.Position = j
        MsgBox("Fin de TRANSFERT")
    End Sub

    ''' <summary>
    ''' Reopens a validated document for editing. The checks run in order, and any failure leaves
    ''' all controls as they are.
    ''' </summary>
    Private Sub Modifier_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Modifier_Button.Click
        Dim rowx As Integer = ExerciceBindingSource.Find("ex", My.Forms.Demmarage_Form.ex)
        ExerciceBindingSource.Position = rowx
        ' In this single-line If, the message and Exit Sub both run only when the exercise is
        ' closed.
        If ExerciceBindingSource.Current("cloture") = True Then MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer") : Exit Sub
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        ' Both flags are tested with And, so editing is refused only when the user has neither
        ' modifier_Bon nor gerant.
        If Un_utilisateurBindingSource.Current("modifier_Bon") = False And Un_utilisateurBindingSource.Current("gerant") = False Then
            MsgBox("Opération n'est pas autoriser ! contacter votre Gérant")
            Exit Sub
        End If
        ' Re-enables exactly the controls that Valider_Button_Click disabled and disables the
        ' modify button, then puts focus in the search box.
        Valider_Button.Enabled = True
        Button_Inserer.Enabled = True
        Button_Inserer_Tous.Enabled = True
        Mouvements_DetailDataGridView.Enabled = True
        ProduitDataGridView.Enabled = True

        sauv_lignes_Button.Enabled = True

        supp_lignes_Button.Enabled = True
        Modifier_Button.Enabled = False
        RechTextBox.Select()
    End Sub
End Class
