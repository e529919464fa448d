' Manages transfer slips: each slip is a Mouvements row numbered per document code and exercise,
' and its lines are Mouvements_Detail rows picked from a filterable stock list. Nouveau and
' Modifier unlock the editing controls only while the current exercise is not closed. Valider
' locks them again, saves the slip and then makes sure the destination warehouse has every article
' of the lines. Every line insert, cell edit or deletion is written to the database at once. After
' each write, the totals, the lines and the stock list are reloaded, and the grid positions are
' restored, because the refills move them.
Partial Public Class Bon_Transfert_Form
    Inherits System.Windows.Forms.Form

    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        ' The escaped text then has its quotes doubled so the filter literal stays closed. It is
        ' wrapped in % so the filter matches labels containing the text anywhere.
        Dim chaine As String = EchapperLike(RechTextBox.Text)
        chaine = "%" & chaine.Replace("'", "''") & "%"

        EtatstockTousproduitssansParamBindingSource.Filter = "libelle_prod like'" & chaine & "'"

    End Sub

    Private Sub Nouveau_Button_Click(sender As Object, e As EventArgs) Handles Nouveau_Button.Click
        Dim exo, num_bon_s As String, ddd As Double
        Dim posi As Integer = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = posi

        ' The exercise row of the running exercise is made current first, so this flag is the one
        ' being checked. A closed exercise blocks creating a slip.
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
        Else
            num_bon_s = "000001"
            Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
            If Me.DataSet_tiers.dernier_bon(0).Isnum_bonNull = False Then 'si le num bon est nulle donc c'est le premier
                ' The next number is the last one plus one, left-padded to six digits: a last
                ' number of "000041" gives Val 41, then 42, then "000042". When no slip exists
                ' yet, the number stays "000001".
                ddd = Int(Val(Me.DataSet_tiers.dernier_bon(0).num_bon) + 1)
                num_bon_s = ddd.ToString.PadLeft(6, "0"c)
            End If

            ' These DefaultValues are picked up by the row that AddNew creates just below. They
            ' stamp it with its number, exercise, day, user and document code, and start the
            ' amounts at zero.
            With Me.Renvora2017DataSet.Mouvements
                .num_BonColumn.DefaultValue = num_bon_s.ToString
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
                MouvementsBindingSource.AddNew()
                ' The new slip is made current so that sauv_ligne commits it.
                MouvementsBindingSource.MoveLast()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Writes the new slip to the database and refills the slip list, so the row gets its
            ' stored key before any line refers to its mvt_idf.
            sauv_ligne()
            '----------- active 
            Modifier_Button.Enabled = False
            Valider_Button.Enabled = True
            Button_Inserer.Enabled = True
            ComboBox3.Enabled = True
            MVT_detailDataGridView.Enabled = True
            ProduitDataGridView.Enabled = True
            Nouveau_Button.Enabled = False
            Button2.Enabled = True
            sauv_lignes_Button.Enabled = True
            supp_lignes_Button.Enabled = True
            Imp_BR.Enabled = False
        End If


    End Sub

    Private Sub Valider_Button_Click(sender As Object, e As EventArgs) Handles Valider_Button.Click
        ' Ending the edit first pushes the destination chosen in the combo into the row, so the
        ' idf_depo check sees it. The Count guard keeps Current from being read on an empty list.
        Me.Validate()
        Me.MouvementsBindingSource.EndEdit()
        If MouvementsBindingSource.Count > 0 AndAlso IsDBNull(MouvementsBindingSource.Current("idf_depo")) Then
            MsgBox("Choisir le Magasin de destination SVP !")
            Exit Sub
        End If
        Modifier_Button.Enabled = True
        Button_Inserer.Enabled = False
        ComboBox3.Enabled = False
        MVT_detailDataGridView.Enabled = False
        ProduitDataGridView.Enabled = False
        Valider_Button.Enabled = False
        sauv_lignes_Button.Enabled = False
        supp_lignes_Button.Enabled = False
        Nouveau_Button.Enabled = True
        Button2.Enabled = False
        Imp_BR.Enabled = True
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
        ' Runs after the slip is saved. It does nothing unless a destination warehouse is set.
        Articles_destination()

    End Sub

    ''' <summary>
    ''' The quantities of the lines go into the articles of the same reference in the destination
    ''' warehouse; an article that warehouse lacks is created there, copied from the line's article.
    ''' </summary>
    Private Sub Articles_destination()
        If MouvementsBindingSource.Count = 0 OrElse IsDBNull(MouvementsBindingSource.Current("idf_depo")) Then Exit Sub
        Dim mag As Integer = MouvementsBindingSource.Current("idf_depo")
        ' The whole product table is reloaded, so the lookup below sees the articles of every
        ' warehouse.
        Me.ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)
        ' For each line whose article exists, the loop looks for an article with the same ref_prod
        ' in the destination warehouse. It creates a copy only when none is found, so a second
        ' validation adds no duplicates.
        For Each l As Renvora2017DataSet.Mouvements_DetailRow In Me.Renvora2017DataSet.Mouvements_Detail
            Dim p As Renvora2017DataSet.produitRow = Me.Renvora2017DataSet.produit.FindByidf_prod(l.idf_prod)
            ' The reference quote is doubled for the Select expression: a reference A'1 is
            ' searched as 'A''1'.
            If p IsNot Nothing AndAlso Me.Renvora2017DataSet.produit.Select("ref_prod = '" & p("ref_prod").ToString.Replace("'", "''") & "' AND mag_idf = " & mag).Length = 0 Then
                Dim n As Renvora2017DataSet.produitRow = Me.Renvora2017DataSet.produit.NewproduitRow
                For Each c As DataColumn In Me.Renvora2017DataSet.produit.Columns
                    ' Auto-increment columns are skipped so the copy receives its own key. mag_idf
                    ' is then overwritten with the destination.
                    If Not c.AutoIncrement Then n(c) = p(c)
                Next
                n.mag_idf = mag
                Me.Renvora2017DataSet.produit.AddproduitRow(n)
            End If
        Next
        Try
            Me.ProduitTableAdapter.Update(Me.Renvora2017DataSet.produit)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by the button, a double-click on the stock grid and Enter in the search box through
    ''' RechTextBox_KeyUp.
    ''' </summary>
    Private Sub Button_Inserer_Click(sender As Object, e As EventArgs) Handles ProduitDataGridView.DoubleClick, Button_Inserer.Click
        If MouvementsBindingSource.Count = 0 Then
            MsgBox("Vouliez créer le bon avant de saisie les articles.")
            Exit Sub
        End If
        If EtatstockTousproduitssansParamBindingSource.Current Is Nothing Then Exit Sub
        With Me.Renvora2017DataSet.Mouvements_Detail
            ' A product with zero or negative stock can still be added, but only after the user
            ' confirms.
            If EtatstockTousproduitssansParamBindingSource.Current("Quantite_en_stock") <= 0 Then
                If MsgBox("Stock insuffisant voulez-vous continuer Quand méme ! ATTENTION", vbYesNo) = vbNo Then
                    Exit Sub
                End If
            End If

            ' The new line is tied to the current slip through mvt_idf, takes its purchase price,
            ' product and label from the selected stock row, and starts with a packing of 1 and
            ' zero quantities, amounts and rates.
            .mvt_idfColumn.DefaultValue = MouvementsBindingSource.Current("mvt_idf")
            .prix_achatColumn.DefaultValue = EtatstockTousproduitssansParamBindingSource.Current("pu_achat")
            .idf_prodColumn.DefaultValue = EtatstockTousproduitssansParamBindingSource.Current("idf_prod")
            .libelle_prodColumn.DefaultValue = EtatstockTousproduitssansParamBindingSource.Current("libelle_prod")
            .taux_remiseColumn.DefaultValue = 0
            .nbr_cartonColumn.DefaultValue = 0
            .nbr_uniteColumn.DefaultValue = 0
            .montantColumn.DefaultValue = 0
            .colisageColumn.DefaultValue = 1
            .prix_venteColumn.DefaultValue = 0
            .exColumn.DefaultValue = Demmarage_Form.ex
            .code_docColumn.DefaultValue = pdoc
            .taux_tvaColumn.DefaultValue = 0
        End With
        Try
            Mouvements_DetailBindingSource.AddNew()
            ' Mono leaves the position where it was: the new line is made current.
            Mouvements_DetailBindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The new line's position is kept so the focus can return to it after the save.
        Dim n = Mouvements_DetailBindingSource.Position
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            ' The line is stored at once. On failure the method stops before refreshing totals or
            ' moving the focus.
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Me.Mouvements_DetailBindingSource.Position = n
        Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
        ' Puts the cursor on the third column of the new line so the user can type its quantity
        ' right away.
        MVT_detailDataGridView.CurrentCell = MVT_detailDataGridView.Rows(n).Cells(2)
        MVT_detailDataGridView.Select()

    End Sub

    Private Sub sauv_lignes_Button_Click(sender As Object, e As EventArgs) Handles sauv_lignes_Button.Click
        Try

            Me.Validate()
            Me.Mouvements_DetailBindingSource.EndEdit()
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Dim n = MouvementsBindingSource.Position
        Try
            ' The totals, the lines of the current slip and the stock quantities are reloaded.
            ' Errors during these refills are dropped without a message, while errors from the
            ' save above stop the method before this point.
            Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
            Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
            Me.Etat_stock_Tous_produits_sansParamTableAdapter.Fill(Me.DataSet_tiers.Etat_stock_Tous_produits_sansParam)
        Catch ex As Exception
        End Try
        ' The refills can move the slip list, so the slip that was current is selected again.
        MouvementsBindingSource.Position = n
    End Sub

    Private Sub supp_lignes_Button_Click(sender As Object, e As EventArgs) Handles supp_lignes_Button.Click
        If MsgBox("voulez vous supprimer  ! ATTENTION", vbYesNo) = vbNo Then
            Exit Sub
        End If
        Try
            Mouvements_DetailBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The save routine writes the deletion to the database and reloads the totals and the
        ' stock. It runs even if RemoveCurrent failed.
        sauv_lignes_Button_Click(sender, e)
    End Sub

    Private Sub DataGridView1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles MVT_detailDataGridView.CellValueChanged
        ' Saving refills the stock list, which moves its position, so the selected product is
        ' noted here and restored after the save.
        Dim n = EtatstockTousproduitssansParamBindingSource.Position
        ' Every cell edit in the lines grid is saved at once and refreshes totals and stock.
        ' Posted, so that the grid ends its edit before the lines are saved and reloaded.
        Me.BeginInvoke(New MethodInvoker(Sub()
                                            sauv_lignes_Button_Click(sender, e)
                                            EtatstockTousproduitssansParamBindingSource.Position = n
                                        End Sub))
    End Sub

    Private Sub MouvementsBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles MouvementsBindingSource.PositionChanged
        ' ok_combo gates this handler and RechTextBox_KeyUp. Position is -1 when the filtered list
        ' is empty, and then nothing is loaded.
        If ok_combo Then
            If MouvementsBindingSource.Position <> -1 Then
                ' Loads the totals and lines of the slip that has just become current, so the
                ' lines grid always belongs to the selected slip.
                Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
                Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
            End If

        End If
    End Sub

    Private Sub RechTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles RechTextBox.KeyUp
        If ok_combo Then
            ' The arrow keys hand the focus to the stock grid so the user can pick a product.
            ' Enter inserts the product currently selected in the filtered list.
            If e.KeyValue = Keys.Up Or e.KeyValue = Keys.Down Then
                ProduitDataGridView.Select()
            ElseIf e.KeyValue = Keys.Enter Then
                Button_Inserer_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If EtatstockTousproduitssansParamBindingSource.Current Is Nothing Then Exit Sub
        ' Opens the product form modally on the selected product, with its second tab shown.
        Dim idf As Integer = EtatstockTousproduitssansParamBindingSource.Current("idf_prod")

        With Produit_Form
            .pprd_idf = idf
            .TabControl1.SelectedIndex = 1
            .ShowDialog()
        End With
    End Sub

    Private Sub Modifier_Button_Click(sender As Object, e As EventArgs) Handles Modifier_Button.Click
        Dim posi As Integer = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = posi

        ' Applies the same closed-exercise rule as Nouveau. When allowed, it unlocks the same
        ' controls except Nouveau.
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
        Else

            Valider_Button.Enabled = True
            Button_Inserer.Enabled = True
            ComboBox3.Enabled = True
            MVT_detailDataGridView.Enabled = True
            ProduitDataGridView.Enabled = True
            sauv_lignes_Button.Enabled = True
            supp_lignes_Button.Enabled = True
            Modifier_Button.Enabled = False
            Button2.Enabled = True
            Imp_BR.Enabled = False
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim posi As Integer = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = posi

        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
        Else
            ' Two confirmations are required. RemoveCurrent only marks the slip as deleted in the
            ' data set, and the Update that follows sends the delete to the database.
            If MsgBox("voulez vous supprimer ce Bon ! ATTENTION", vbYesNo) = vbNo Then
                Exit Sub
            End If
            If MsgBox("ATTENTION !! les données vont êtres supprimés définitivement", vbYesNo) = vbNo Then
                Exit Sub
            End If
            Try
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
            Valider_Button.Enabled = False
            Modifier_Button.Enabled = True

        End If
    End Sub

    Private Sub RechNBonTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechNBonTextBox.TextChanged
        Dim chaine As String = EchapperLike(RechNBonTextBox.Text)
        chaine = "%" & chaine.Replace("'", "''") & "%"

        ' Filters the slip list by number with the same escaping and contains match as the product
        ' search.
        MouvementsBindingSource.Filter = "num_Bon like'" & chaine & "'"
    End Sub

    Private Sub RechDateMaskedTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechDateMaskedTextBox.TextChanged
        ' A full date keeps the slips of that day; an incomplete one shows them all.
        If IsDate(RechDateMaskedTextBox.Text) Then
            ' DataView filter expressions read dates between # signs in month/day/year order, so
            ' the date is formatted with the invariant culture regardless of the user's locale.
            MouvementsBindingSource.Filter = "date_bon = #" & CDate(RechDateMaskedTextBox.Text).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
        Else
            MouvementsBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub sauv_ligne()
        ' The position is noted because the refill after the save rebuilds the slip table.
        Dim n = MouvementsBindingSource.Position
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' The refill happens only after a successful save, and it reloads only the slips of the
        ' running exercise and document code.
        Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)

        MouvementsBindingSource.Position = n
    End Sub

    Private Sub Imp_BR_Click(sender As Object, e As EventArgs) Handles Imp_BR.Click
        If MouvementsBindingSource.Count = 0 Then
        Else
            With BS_Form
                ' Opens the print form without blocking, passing the current slip key and its
                ' document title. With no slip, nothing happens.
                .pmov = MouvementsBindingSource.Current("mvt_idf")
                .type_doc = "BON DE TRANSFERT"
                .Show()
            End With
        End If
    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        ' New warehouse for the destination list.
        magasins_produit_Form.ShowDialog()
        ' The warehouse table is refilled after the dialog closes, so a warehouse added there
        ' appears in the destination list.
        Me.MagasinsTableAdapter.Fill(Me.Renvora2017DataSet.magasins)
    End Sub

    ''' <summary>
    ''' Handling this event, even with an empty body, keeps the DataGridView from showing its
    ''' default error dialog for cell values it cannot display or parse.
    ''' </summary>
    Private Sub MouvementsDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles MouvementsDataGridView.DataError

    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        ' Does the same as Imp_BR_Click, but from the toolbar.
        If MouvementsBindingSource.Count = 0 Then
        Else
            With BS_Form
                .pmov = MouvementsBindingSource.Current("mvt_idf")
                .type_doc = "BON DE TRANSFERT"
                .Show()
            End With
        End If
    End Sub

    Private Sub MouvementsDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles MouvementsDataGridView.DoubleClick
        ' A double-click on a slip switches to the second tab of the form.
        TabControl1.SelectedIndex = 1
    End Sub
End Class
