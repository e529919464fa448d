''' <summary>
''' Stock regularisation vouchers (code RS): each line holds the gap of a product between its
''' counted and its theoretical stock, so a negative quantity lowers the stock and a positive one
''' raises it.
''' </summary>
Partial Public Class Bon_de_Equart_Stock_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ok_combo False makes the handlers that test it do nothing after closing, and the timer stops
    ''' the blinking.
    ''' </summary>
    Private Sub Bon_de_Equart_Stock_Form_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ok_combo = False
        Timer1.Stop()
    End Sub

    Private Sub Bon_de_Equart_Stock_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' pdoc carries this form's document code: it filters the voucher list, numbers new
        ' vouchers and fills code_doc in new vouchers and lines.
        pdoc = "RS"
        ' Every adapter gets the shared Demmarage_Form.con before use; Etat_Stock_MF is only
        ' connected here and is filled per product later by Qtite_en_stock.
        Me.ExerciceTableAdapter.Connection = Demmarage_Form.con
        Me.ExerciceTableAdapter.Fill(Me.Renvora2017DataSet.Exercice)
        Me.ProduitTableAdapter.Connection = Demmarage_Form.con
        Me.ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)
        Me.Produit_matiereTableAdapter.Connection = Demmarage_Form.con
        Me.Produit_matiereTableAdapter.Fill(Me.DataSet_Divers.produit_matiere)
        Me.Etat_Stock_MFTableAdapter.Connection = Demmarage_Form.con
        Me.MouvementsTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_DetailTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        Me.Dernier_bonTableAdapter.Connection = Demmarage_Form.con
        Me.Un_utilisateurTableAdapter.Connection = Demmarage_Form.con
        ' The user row read here by pidf_user holds the rights and the gerant flag that the
        ' permission checks read.
        Me.Un_utilisateurTableAdapter.Fill(Me.DataSet_tiers.un_utilisateur, Demmarage_Form.pidf_user)

        ' ok_combo is set before the vouchers load, so the position changes that follow already
        ' run the guarded handlers.
        ok_combo = True
        Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
        If Me.MouvementsBindingSource.Count > 0 Then
            ' The last voucher of the list is shown at opening, with its lines and totals.
            Me.MouvementsBindingSource.MoveLast()
            Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, Me.MouvementsBindingSource.Current("mvt_idf"))
            Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, Me.MouvementsBindingSource.Current("mvt_idf"))
        End If
        ' The stock of the current product is shown as soon as the form opens.
        Qtite_en_stock()

        ' Read-only until Nouveau or Modifier.
        Me.Nouveau_Button.Enabled = True
        Me.Valider_Button.Enabled = False
        Me.Button_Inserer.Enabled = False
        Me.MVT_detailDataGridView.Enabled = False
        Me.ProduitDataGridView.Enabled = False
        Me.sauv_lignes_Button.Enabled = False
        Me.supp_lignes_Button.Enabled = False
        Me.Button2.Enabled = False
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Blinks the "Remarque" heading of the notes on the quantity to enter.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        timer1111.Visible = Not timer1111.Visible
    End Sub

    Private Function Exercice_cloture() As Boolean
        ' This finds the exercise row of Demmarage_Form.ex and reads its cloture flag; the message
        ' is shown here, so callers just exit on True.
        ExerciceBindingSource.Position = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Return True
        End If
        Return False
    End Function

    Private Sub Nouveau_Button_Click(sender As Object, e As EventArgs) Handles Nouveau_Button.Click
        If Exercice_cloture() Then Exit Sub
        ' This is the starting number when dernier_bon has no num_bon for this code and exercise.
        Dim num_bon As String = "000001"
        Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
        If Me.DataSet_tiers.dernier_bon(0).Isnum_bonNull = False Then
            ' The last number plus one is zero-padded to six digits: 000041 gives 41, then 42,
            ' then 000042. PadLeft only pads, so 999999 gives 1000000 with seven digits.
            num_bon = Int(Val(Me.DataSet_tiers.dernier_bon(0).num_bon) + 1).ToString.PadLeft(6, "0"c)
        End If
        ' Defaults prefill the voucher that AddNew creates: the next number, the exercise, the
        ' date Demmarage_Form.dj, the user, the code and zero totals.
        With Me.Renvora2017DataSet.Mouvements
            .num_BonColumn.DefaultValue = num_bon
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
            ' EndEdit commits the new voucher at once so that sauv_ligne inserts it.
            CType(Me.MouvementsBindingSource.AddNew(), DataRowView).EndEdit()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Saved at once, so the lines take the stored mvt_idf.
        sauv_ligne()
        ' The last voucher is then made current and editing opens with focus in the product
        ' search; printing stays off until Valider.
        Me.MouvementsBindingSource.MoveLast()
        RechTextBox.Select()
        RechTextBox.SelectAll()
        Me.Modifier_Button.Enabled = False
        Me.Valider_Button.Enabled = True
        Me.Button_Inserer.Enabled = True
        Me.MVT_detailDataGridView.Enabled = True
        Me.ProduitDataGridView.Enabled = True
        Me.Nouveau_Button.Enabled = False
        Me.Button2.Enabled = True
        Me.sauv_lignes_Button.Enabled = True
        Me.supp_lignes_Button.Enabled = True
        Me.Imp_BR.Enabled = False
    End Sub

    Private Sub Valider_Button_Click(sender As Object, e As EventArgs) Handles Valider_Button.Click
        ' Editing is closed first, then the voucher header, such as a changed date, is saved with
        ' its position kept by index; the buttons stay switched even if the save fails.
        Me.Modifier_Button.Enabled = True
        Me.Button_Inserer.Enabled = False
        Me.MVT_detailDataGridView.Enabled = False
        Me.ProduitDataGridView.Enabled = False
        Me.Valider_Button.Enabled = False
        Me.sauv_lignes_Button.Enabled = False
        Me.supp_lignes_Button.Enabled = False
        Me.Nouveau_Button.Enabled = True
        Me.Button2.Enabled = False
        Me.Imp_BR.Enabled = True
        Date_BonMaskedTextBox1.Enabled = False
        Dim pos As Integer = Me.MouvementsBindingSource.Position
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Me.MouvementsBindingSource.Position = pos
    End Sub

    Private Sub Modifier_Button_Click(sender As Object, e As EventArgs) Handles Modifier_Button.Click
        ' Here the closed-exercise check runs before the empty-list check.
        If Exercice_cloture() Then Exit Sub
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        ' Editing is refused only when the user lacks modifier_Bon, is not gerant and the voucher
        ' is not dated Demmarage_Form.dj; any one of these allows it.
        If Un_utilisateurBindingSource.Current("modifier_Bon") = False And Un_utilisateurBindingSource.Current("gerant") = False _
                    And MouvementsBindingSource.Current("date_bon") <> Demmarage_Form.dj Then
            MsgBox("Opération n'est pas autoriser ! contacter votre Gérant")
            Exit Sub
        End If
        RechTextBox.Select()
        RechTextBox.SelectAll()
        ' This opens editing and closes Modifier, Nouveau and printing.
        Me.Valider_Button.Enabled = True
        Me.Button_Inserer.Enabled = True
        Me.MVT_detailDataGridView.Enabled = True
        Me.ProduitDataGridView.Enabled = True
        Me.sauv_lignes_Button.Enabled = True
        Me.supp_lignes_Button.Enabled = True
        Me.Modifier_Button.Enabled = False
        Me.Nouveau_Button.Enabled = False
        Me.Button2.Enabled = True
        Me.Imp_BR.Enabled = False
    End Sub

    ''' <summary>
    ''' Deletes the current voucher after two confirmations.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        If Exercice_cloture() Then Exit Sub
        ' The same rule applies, with the supprimer_Bon right in place of modifier_Bon.
        If Un_utilisateurBindingSource.Current("supprimer_Bon") = False And Un_utilisateurBindingSource.Current("gerant") = False _
                       And MouvementsBindingSource.Current("date_bon") <> Demmarage_Form.dj Then
            MsgBox("Opération n'est pas autoriser ! contacter votre Gérant")
            Exit Sub
        End If
        If MsgBox("voulez vous supprimer ce Bon ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        If MsgBox("ATTENTION !! les données vont êtres supprimés définitivement", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            ' The removal only marks the voucher deleted and the Update below writes it; failures
            ' are reported and the buttons reset anyway.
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
        Nouveau_Button.Enabled = True
    End Sub

    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click
        ' This runs the full voucher deletion, checks and confirmations included.
        Button2_Click(sender, e)
    End Sub

    Private Sub Imp_BR_Click(sender As Object, e As EventArgs) Handles Imp_BR.Click, ToolStripButton5.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        With Bon_Reglarisation_stock_Form
            ' The print form receives the voucher's mvt_idf before Show; the toolbar button runs
            ' this same handler.
            .pmov = MouvementsBindingSource.Current("mvt_idf")
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Lets the manager change the voucher's date.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        If Un_utilisateurBindingSource.Current("gerant") = False Then
            MsgBox("Opération n'est pas autorisé ! contacter votre Gérant")
            Exit Sub
        End If
        Date_BonMaskedTextBox1.Enabled = True
        ' ReadOnly is cleared as well as Enabled being set, and focus goes to the field so the
        ' date can be typed at once; Valider locks it again.
        Date_BonMaskedTextBox1.ReadOnly = False
        Date_BonMaskedTextBox1.Select()
    End Sub

    Private Sub Button_Inserer_Click(sender As Object, e As EventArgs) Handles Button_Inserer.Click, ProduitDataGridView.DoubleClick
        ' Lines carry the voucher's mvt_idf, so a voucher must exist first.
        If MouvementsBindingSource.Count = 0 Then
            MsgBox("Vouliez créer le bon avant de saisie les articles.")
            Exit Sub
        End If
        ' Position -1 means there is no product, because the list is empty or filtered to nothing.
        If Produit_matiereBindingSource.Position = -1 Then Exit Sub
        With Renvora2017DataSet.Mouvements_Detail
            .mvt_idfColumn.DefaultValue = MouvementsBindingSource.Current("mvt_idf")
            ' Defaults prefill the new line: the product's pu_achat as purchase price, zero sale
            ' price, rates, quantities and amount, and a colisage of 1.
            .prix_achatColumn.DefaultValue = Produit_matiereBindingSource.Current("pu_achat")
            .idf_prodColumn.DefaultValue = Produit_matiereBindingSource.Current("idf_prod")
            .libelle_prodColumn.DefaultValue = Produit_matiereBindingSource.Current("libelle_prod")
            .taux_tvaColumn.DefaultValue = 0
            .taux_remiseColumn.DefaultValue = 0
            .nbr_cartonColumn.DefaultValue = 0
            .nbr_uniteColumn.DefaultValue = 0
            .montantColumn.DefaultValue = 0
            .colisageColumn.DefaultValue = 1
            .prix_venteColumn.DefaultValue = 0
            .exColumn.DefaultValue = Demmarage_Form.ex
            .code_docColumn.DefaultValue = pdoc
        End With
        Try
            Mouvements_DetailBindingSource.AddNew()
            ' Mono leaves the position where it was: the new line is made current.
            Mouvements_DetailBindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' pos is the index of the new line, used to reselect it after the reload and to pick its
        ' grid row for the cursor.
        Dim pos As Integer = Mouvements_DetailBindingSource.Position
        Try
            Me.Validate()
            Me.Mouvements_DetailBindingSource.EndEdit()
            ' A failed save stops here, before the reload and the cursor move.
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' The reload brings back the line as stored; the totals are then refetched because the new
        ' line changes them.
        Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
        Mouvements_DetailBindingSource.Position = pos
        Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
        ' The cursor goes to the quantity of the new line.
        MVT_detailDataGridView.CurrentCell = MVT_detailDataGridView.Rows(pos).Cells(2)
        MVT_detailDataGridView.Select()
    End Sub

    Private Sub sauv_lignes_Button_Click(sender As Object, e As EventArgs) Handles sauv_lignes_Button.Click
        Try
            ' Validate, EndEdit and Update write every pending line change; on failure nothing is
            ' reloaded.
            Me.Validate()
            Me.Mouvements_DetailBindingSource.EndEdit()
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' The line's index survives the reload; errors during the reload are ignored.
        Dim pos As Integer = Mouvements_DetailBindingSource.Position
        Try
            Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
            Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
        Catch ex As Exception
        End Try
        Mouvements_DetailBindingSource.Position = pos
        ' The stock label is refreshed after every save of lines.
        Qtite_en_stock()
    End Sub

    Private Sub supp_lignes_Button_Click(sender As Object, e As EventArgs) Handles supp_lignes_Button.Click
        If MsgBox("voulez vous supprimer ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            ' The line is only marked deleted here; the save below writes the deletion and
            ' reloads, even if the removal failed.
            Mouvements_DetailBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        sauv_lignes_Button_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Every edit of a line is saved at once; the product list keeps its position.
    ''' </summary>
    Private Sub MVT_detailDataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles MVT_detailDataGridView.CellValueChanged
        Dim pos As Integer = Produit_matiereBindingSource.Position
        ' Posted, so that the grid ends its edit before the lines are saved and reloaded.
        Me.BeginInvoke(New MethodInvoker(Sub()
                                            sauv_lignes_Button_Click(sender, e)
                                            Produit_matiereBindingSource.Position = pos
                                        End Sub))
    End Sub

    Private Sub MVT_detailDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles MVT_detailDataGridView.KeyUp
        ' Enter sends focus back to the product search with its text selected, ready for the next
        ' product.
        If e.KeyValue = Keys.Enter Then
            RechTextBox.Select()
            RechTextBox.SelectAll()
        End If
    End Sub

    Private Sub MouvementsBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles MouvementsBindingSource.PositionChanged
        If ok_combo = False Then Exit Sub
        If MouvementsBindingSource.Position = -1 Then Exit Sub
        ' Any change of current voucher reloads its totals and lines; the buttons keep their
        ' state.
        Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
        Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
    End Sub

    Private Sub Liste_BRDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles Liste_BRDataGridView.DoubleClick
        ' Double-clicking a voucher in the list switches to tab index 1.
        TabControl1.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Shows the theoretical stock of the current product, the base of the gap to enter.
    ''' </summary>
    Private Sub Qtite_en_stock()
        ' This runs only after loading and while a product is selected; Or evaluates both
        ' operands.
        If ok_combo = False Or Produit_matiereBindingSource.Position = -1 Then Exit Sub
        ' The stock view is refilled for the current idf_prod; the first row's Quantite_en_stock
        ' is shown, or 0 when the product has no stock row.
        Etat_Stock_MFTableAdapter.Fill(DataSet_Divers.Etat_Stock_MF, Produit_matiereBindingSource.Current("idf_prod"))
        If Etat_Stock_MFBindingSource.Count > 0 Then
            Qtite_Stock.Text = "Qtité en Stock :  " & Etat_Stock_MFBindingSource.Current("Quantite_en_stock").ToString
        Else
            Qtite_Stock.Text = "Qtité en Stock :  0"
        End If
    End Sub

    Private Sub Produit_matiereBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles Produit_matiereBindingSource.PositionChanged
        Qtite_en_stock()
    End Sub

    ''' <summary>
    ''' A click refreshes the label even when it does not change the current product.
    ''' </summary>
    Private Sub ProduitDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles ProduitDataGridView.CellClick
        Qtite_en_stock()
    End Sub

    Private Sub ProduitDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles ProduitDataGridView.KeyUp
        ' Enter has already moved the grid one row down.
        If e.KeyValue = Keys.Enter Then
            ' Stepping back by one returns to the row Enter was pressed on before that product is
            ' inserted.
            Produit_matiereBindingSource.Position = Produit_matiereBindingSource.Position - 1
            Button_Inserer_Click(sender, e)
        End If
    End Sub

    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        ' This matches products whose libelle_prod or ref_prod contains the text: typing vis gives
        ' libelle_prod like'%vis%' or ref_prod like '%vis%'. Quotes are doubled after EchapperLike
        ' so the text stays inside its literal.
        Dim rech As String = "%" & EchapperLike(RechTextBox.Text).Replace("'", "''") & "%"
        Produit_matiereBindingSource.Filter = "libelle_prod like'" & rech & "' or ref_prod like '" & rech & "'"
    End Sub

    Private Sub RechTextBox_Click(sender As Object, e As EventArgs) Handles RechTextBox.Click
        ' A click selects the whole search text so that typing replaces it.
        RechTextBox.SelectAll()
    End Sub

    Private Sub RechTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles RechTextBox.KeyUp
        If ok_combo = False Then Exit Sub
        ' When the search leaves a single product, or an arrow key is pressed, focus moves to the
        ' product grid, where Enter inserts the current product.
        If Produit_matiereBindingSource.Count = 1 Then ProduitDataGridView.Select()
        If e.KeyValue = Keys.Up Or e.KeyValue = Keys.Down Then ProduitDataGridView.Select()
    End Sub

    Private Sub RechNBonTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechNBonTextBox.TextChanged
        ' This box searches the Observation column. Each search box sets the whole Filter, so a
        ' search here replaces the number search, and the reverse.
        Dim rech As String = "%" & EchapperLike(RechNBonTextBox.Text).Replace("'", "''") & "%"
        MouvementsBindingSource.Filter = "Observation like'" & rech & "'"
    End Sub

    Private Sub TextBox6_TextChanged(sender As Object, e As EventArgs) Handles TextBox6.TextChanged
        Dim rech As String = "%" & EchapperLike(TextBox6.Text).Replace("'", "''") & "%"
        ' The number search keeps vouchers whose num_Bon contains the typed text.
        MouvementsBindingSource.Filter = "num_Bon like'" & rech & "'"
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Produit_matiereBindingSource.Count = 0 Then Exit Sub
        With Produit_Form
            ' Produit_Form opens modally on the current product, at tab index 1.
            .pprd_idf = Produit_matiereBindingSource.Current("idf_prod")
            .TabControl1.SelectedIndex = 1
            .ShowDialog()
        End With
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        With Produit_Form
            ' Produit_Form opens at tab index 1 with var set and no product given.
            .TabControl1.SelectedIndex = 1
            .var = True
            .ShowDialog()
        End With
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Both product tables are reloaded from the database.
        Me.Produit_matiereTableAdapter.Fill(Me.DataSet_Divers.produit_matiere)
        Me.ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)
    End Sub

    Private Sub sauv_ligne()
        ' Pending voucher changes are written, then the vouchers of Demmarage_Form.ex and pdoc are
        ' reloaded and the current index restored; on a failed save the message is shown and
        ' nothing is reloaded.
        Dim pos As Integer = MouvementsBindingSource.Position
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
        MouvementsBindingSource.Position = pos
    End Sub

    ''' <summary>
    ''' An empty DataError handler keeps the grid from showing its default error dialog.
    ''' </summary>
    Private Sub ProduitDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ProduitDataGridView.DataError

    End Sub

    ''' <summary>
    ''' The same applies to the lines grid.
    ''' </summary>
    Private Sub MVT_detailDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles MVT_detailDataGridView.DataError

    End Sub

    ''' <summary>
    ''' The same applies to the voucher list grid.
    ''' </summary>
    Private Sub Liste_BRDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Liste_BRDataGridView.DataError

    End Sub

End Class
