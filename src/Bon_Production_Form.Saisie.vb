' Enters production vouchers (document code "BP") for the current fiscal year: a list of voucher
' headers, the detail lines of the current header, and a product list to pick lines from. Load
' points every table adapter at the shared Demmarage_Form.con, fills the lookup tables, then loads
' the headers for year and code; each header move reloads that header's lines and totals by its
' mvt_idf. Editing starts with Nouveau or Modifier, which unlock the grids and buttons, and ends
' with Valider, which locks them and writes the headers back. Lines are written to the database as
' soon as they are inserted, edited or removed. The ok_combo flag keeps the position and key
' handlers idle until Load has finished.
Partial Public Class Bon_Production_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clearing ok_combo makes MouvementsBindingSource_PositionChanged and RechTextBox_KeyUp return
    ''' at once until the next Load sets it again.
    ''' </summary>
    Private Sub Bon_Production_Form_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ok_combo = False

    End Sub

    ''' <summary>
    ''' Each adapter gets the shared connection before its Fill. Setting ok_combo only after the
    ''' lookup tables are filled keeps PositionChanged from querying lines while those fills run.
    ''' </summary>
    Private Sub Bon_Production_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' pdoc filters the headers and dernier_bon, and is the code_doc default for new headers
        ' and lines.
        pdoc = "BP"
        Me.ImputationTableAdapter.Connection = Demmarage_Form.con
        Me.ImputationTableAdapter.Fill(Me.Renvora2017DataSet.Imputation)
        Me.ExerciceTableAdapter.Connection = Demmarage_Form.con
        Me.ExerciceTableAdapter.Fill(Me.Renvora2017DataSet.Exercice)
        Me.MouvementsTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_TousTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_TousTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Tous)
        Me.MagasinsTableAdapter.Connection = Demmarage_Form.con
        Me.MagasinsTableAdapter.Fill(Me.Renvora2017DataSet.magasins)
        Me.Famille_produitTableAdapter.Connection = Demmarage_Form.con
        Me.Famille_produitTableAdapter.Fill(Me.Renvora2017DataSet.famille_produit)
        Me.Mouvements_DetailTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        Me.ProduitTableAdapter.Connection = Demmarage_Form.con
        Me.ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)
        Me.Unite_mesureTableAdapter.Connection = Demmarage_Form.con
        Me.Unite_mesureTableAdapter.Fill(Me.Renvora2017DataSet.unite_mesure)

        Me.Etat_Stock_PF_par_produitTableAdapter.Connection = Demmarage_Form.con
        Me.Dernier_bonTableAdapter.Connection = Demmarage_Form.con
        ' dernier_bon holds the last voucher number for this document code and year; Nouveau reads
        ' it again to number a new voucher.
        Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
        Me.Mouvements_TotalTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)

        ok_combo = True

        ' From here on ok_combo is True, so any position change this Fill causes also reloads
        ' lines through PositionChanged.
        Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
        If Me.MouvementsBindingSource.Count > 0 Then
            ' mvt_idf of the current header is the key for both its lines and its totals.
            Dim mvt_idf As Integer = Me.MouvementsBindingSource.Current("mvt_idf")
            Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, mvt_idf)
            Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, mvt_idf)
        End If

        ' Computed column, evaluated per row: 10 cartons at Prix_Vente 100 with taux_tva 19 and
        ' Taux_Remise 10 give 10 * (100 * 1.19 * 0.9) = 1071.
        Me.Renvora2017DataSet.Mouvements_Detail.sous_totalColumn.Expression = "nbr_carton  * (Prix_Vente * (1 + taux_tva / 100) * (1-Taux_Remise / 100))"
        If Me.MouvementsBindingSource.Count > 0 Then
            ' The newest voucher becomes current, and PositionChanged loads its lines.
            Me.MouvementsBindingSource.MoveLast()
        End If

        ' Start in read-only mode: only a new voucher can be started; lines and products cannot be
        ' edited.
        Me.Nouveau_Button.Enabled = True
        Me.Valider_Button.Enabled = False
        Me.Button_Inserer.Enabled = False
        Me.Mouvements_DetailDataGridView.Enabled = False
        Me.ProduitDataGridView.Enabled = False
        Me.sauv_lignes_Button.Enabled = False
        Me.supp_lignes_Button.Enabled = False
        Me.ComboBox3.Enabled = False
        Me.Button2.Enabled = False
        Me.Mouvements_DetailDataGridView.Refresh()

    End Sub

    ''' <summary>
    ''' An empty handler suppresses the grid's default error dialog, so a bad cell value is rejected
    ''' without a message.
    ''' </summary>
    Private Sub ProduitDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ProduitDataGridView.DataError

    End Sub

    Private Sub Mouvements_DetailDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Mouvements_DetailDataGridView.DataError

    End Sub

    Private Sub RechTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechTextBox.TextChanged
        Dim res2 As String
        ' Quotes are doubled so an apostrophe in a product name does not end the filter's string
        ' literal, and the % on both sides match the text anywhere in libelle_prod.
        res2 = EchapperLike(RechTextBox.Text)
        res2 = "%" & res2.Replace("'", "''") & "%"
        Me.ProduitBindingSource.Filter = "libelle_prod like'" & res2 & "'"
    End Sub

    Private Sub Nouveau_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nouveau_Button.Click
        Dim index As Integer
        ' Find gives the index of the current year's row, which is made current so that its
        ' cloture flag can be read.
        index = Me.ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        Me.ExerciceBindingSource.Position = index
        Dim ex = Me.ExerciceBindingSource.Current
        ' No voucher can be created in a closed year.
        If (ex("cloture") = True) Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If
        Dim num_bon As String
        num_bon = "000001"
        ' Filled again rather than reusing Load's result, so vouchers saved since then are
        ' counted.
        Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
        ' Next number: a last num_bon of "000041" gives Val 41 + 1 = 42, padded to "000042". A
        ' null number leaves "000001", and text that Val cannot read gives 0 + 1, also "000001".
        If Me.DataSet_tiers.dernier_bon(0).Isnum_bonNull() = False Then
            Dim inumBon As Double
            inumBon = Int(Val(Me.DataSet_tiers.dernier_bon(0).num_bon) + 1)
            num_bon = inumBon.ToString.PadLeft(6, "0")


        End If
        ' Column defaults are what AddNew copies into the new header row; totals and stamp start
        ' at zero.
        With Me.Renvora2017DataSet.Mouvements
            .num_BonColumn.DefaultValue = num_bon.ToString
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

            Me.MouvementsBindingSource.AddNew()
            ' The new voucher is made current so that sauv_ligne commits it.
            Me.MouvementsBindingSource.MoveLast()
        Catch ex1 As Exception
            MsgBox(ex1.Message)
        End Try
        ' The format_un preference picks which search box gets the focus.
        If PreferencesBindingSource.Current("format_un") = True Then
            Me.RechTextBox2.Select()
            Me.RechTextBox2.SelectAll()
        Else
            Me.RechTextBox.Select()
            Me.RechTextBox.SelectAll()
        End If
        ' The header is written and the headers reloaded before any line exists, so Button_Inserer
        ' finds a saved current header to take mvt_idf from.
        sauv_ligne()
        ' Editing mode: lines and products unlocked, Modifier, Nouveau and printing locked until
        ' Valider.
        Me.Modifier_Button.Enabled = False
        Me.Valider_Button.Enabled = True
        Me.Button_Inserer.Enabled = True
        Me.Mouvements_DetailDataGridView.Enabled = True
        Me.ProduitDataGridView.Enabled = True
        Me.Nouveau_Button.Enabled = False
        Me.ComboBox3.Enabled = True
        Me.Button2.Enabled = True
        Me.sauv_lignes_Button.Enabled = True
        Me.supp_lignes_Button.Enabled = True
        Me.Imp_BC.Enabled = False


    End Sub

    ''' <summary>
    ''' Validation locks editing again and writes all header changes; the header position is
    ''' restored afterwards.
    ''' </summary>
    Private Sub Valider_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Valider_Button.Click

        Me.ComboBox3.Enabled = False
        Me.Modifier_Button.Enabled = True
        Me.Button_Inserer.Enabled = False
        Me.Mouvements_DetailDataGridView.Enabled = False
        Me.ProduitDataGridView.Enabled = False
        Me.Valider_Button.Enabled = False
        Me.sauv_lignes_Button.Enabled = False
        Me.supp_lignes_Button.Enabled = False
        Me.Nouveau_Button.Enabled = True
        Me.Button2.Enabled = False
        Me.Imp_BC.Enabled = True
        Dim pos As Integer

        pos = Me.MouvementsBindingSource.Position

        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()

            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Me.MouvementsBindingSource.Position = pos
    End Sub

    ''' <summary>
    ''' Also reached through a product-grid double-click and Enter in RechTextBox. A line needs a
    ''' current voucher and a current product.
    ''' </summary>
    Private Sub Button_Inserer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Inserer.Click, ProduitDataGridView.DoubleClick
        If Me.MouvementsBindingSource.Count = 0 Then
            MsgBox("Vouliez créer le bon avant de saisie les articles.")
            Exit Sub
        End If
        If Me.ProduitBindingSource.Count = 0 Then Exit Sub
        With Me.Renvora2017DataSet.Mouvements_Detail
            ' The new line takes its header key and its product data from the two current rows:
            ' purchase price from pu_achat, sale price from pu_ht_gros. Quantities start at 0 and
            ' colisage at 1.
            .mvt_idfColumn.DefaultValue = Me.MouvementsBindingSource.Current("mvt_idf")
            .prix_achatColumn.DefaultValue = Me.ProduitBindingSource.Current("pu_achat")
            .idf_prodColumn.DefaultValue = Me.ProduitBindingSource.Current("idf_prod")
            .libelle_prodColumn.DefaultValue = Me.ProduitBindingSource.Current("libelle_prod")
            .taux_remiseColumn.DefaultValue = 0
            .taux_tvaColumn.DefaultValue = 0
            .nbr_cartonColumn.DefaultValue = 0
            .nbr_uniteColumn.DefaultValue = 0
            .montantColumn.DefaultValue = 0
            .colisageColumn.DefaultValue = 1
            .prix_venteColumn.DefaultValue = Me.ProduitBindingSource.Current("pu_ht_gros")
            .exColumn.DefaultValue = Demmarage_Form.ex
            .code_docColumn.DefaultValue = pdoc
        End With

        Dim pos As Integer
        Try
            Me.Mouvements_DetailBindingSource.AddNew()
            ' Mono leaves the position where it was: the new line is made current.
            Me.Mouvements_DetailBindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' pos is the index of the new line, used again after the save to find its grid row.
        pos = Me.Mouvements_DetailBindingSource.Position
        Try
            Me.Validate()
            ' Update writes the new line at once, before any quantity is typed; on failure nothing
            ' is refreshed.
            Me.MouvementsBindingSource.EndEdit()
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Me.Mouvements_DetailBindingSource.Position = pos
        ' Totals are reloaded because the saved line may change them.
        Me.Mouvement_toatl_busTableAdapter.Fill(DataSet_tiers.Mouvement_toatl_bus, Me.MouvementsBindingSource.Current("mvt_idf"))
        With Me
            ' The third cell of the new row is made current and the grid focused, so typing goes
            ' straight into that line.
            Me.Mouvements_DetailDataGridView.CurrentCell = Me.Mouvements_DetailDataGridView.Rows(pos).Cells(2)
            Me.Mouvements_DetailDataGridView.Select()
        End With

        Exit Sub
    End Sub

    ''' <summary>
    ''' EndEdit commits the grid's pending edit and Update writes inserted, changed and removed
    ''' lines; if that fails the method stops and the unsaved edits stay on screen.
    ''' </summary>
    Private Sub sauv_lignes_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sauv_lignes_Button.Click
        Dim pos As Integer

        Try
            Me.Validate()
            Me.Mouvements_DetailBindingSource.EndEdit()

            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' The header position is saved because the reloads below may move it.
        pos = Me.MouvementsBindingSource.Position
        Try
            ' Totals, lines and the stock state of the current product are reloaded. An exception
            ' in any fill, such as with no current product, is swallowed and skips the fills after
            ' it.
            Me.Mouvement_toatl_busTableAdapter.Fill(DataSet_tiers.Mouvement_toatl_bus, Me.MouvementsBindingSource.Current("mvt_idf"))
            Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, Me.MouvementsBindingSource.Current("mvt_idf"))
            Me.Etat_Stock_PF_par_produitTableAdapter.Fill(Me.DataSet_Divers.Etat_Stock_PF_par_produit, Me.ProduitBindingSource.Current("idf_prod"))

        Catch ex As Exception

        End Try
        Me.MouvementsBindingSource.Position = pos

        Exit Sub
    End Sub

    ''' <summary>
    ''' The line is removed in memory only; the call to sauv_lignes_Button_Click writes the deletion
    ''' and reloads.
    ''' </summary>
    Private Sub supp_lignes_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles supp_lignes_Button.Click
        Dim vv As MsgBoxResult
        vv = MsgBox("voulez vous supprimer ! ATTENTION", MsgBoxStyle.YesNo)
        If vv = MsgBoxResult.No Then Exit Sub
        Try

            Me.Mouvements_DetailBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        sauv_lignes_Button_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Fires for each committed cell change, so every edit is saved at once. The product position
    ''' is captured now and put back after the reload.
    ''' </summary>
    Private Sub Mouvements_DetailDataGridView_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Mouvements_DetailDataGridView.CellValueChanged
        Dim pos As Integer
        pos = Me.ProduitBindingSource.Position
        ' Posted, so that the grid ends its edit before the lines are saved and reloaded.
        Me.BeginInvoke(New MethodInvoker(Sub()
                                            sauv_lignes_Button_Click(sender, e)
                                            Me.ProduitBindingSource.Position = pos
                                        End Sub))
    End Sub

    ''' <summary>
    ''' Does nothing until Load has finished. A single remaining match or an arrow key moves the
    ''' focus to the product grid.
    ''' </summary>
    Private Sub RechTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RechTextBox.KeyUp
        If ok_combo = False Then Exit Sub
        If Me.ProduitBindingSource.Count = 1 Then Me.ProduitDataGridView.Select()
        If (e.KeyValue = Keys.Up Or e.KeyValue = Keys.Down) Then Me.ProduitDataGridView.Select()
        If (e.KeyValue() = Keys.Enter) Then
            ' Enter inserts the product at the current position.
            Button_Inserer_Click(sender, e)

        End If
    End Sub

    ''' <summary>
    ''' Opens the product form modally on its second tab for the selected product; pprd_idf must be
    ''' set before ShowDialog.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim idf_prod As Integer
        If Me.ProduitBindingSource.Count = 0 Then Exit Sub
        idf_prod = Me.ProduitBindingSource.Current("idf_prod")
        Dim prd As Produit_Form
        prd = Produit_Form
        prd.pprd_idf = idf_prod
        prd.TabControl1.SelectedIndex = 1
        prd.ShowDialog()
    End Sub

    ''' <summary>
    ''' Unlocks the current voucher for editing without changing it, under the same closed-year
    ''' check as Nouveau.
    ''' </summary>
    Private Sub Modifier_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Modifier_Button.Click
        Dim index As Integer
        index = Me.ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        Me.ExerciceBindingSource.Position = index
        Dim ex = Me.ExerciceBindingSource.Current
        If (ex("cloture") = True) Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If
        If PreferencesBindingSource.Current("format_un") = True Then
            Me.RechTextBox2.Select()
            Me.RechTextBox2.SelectAll()
        Else
            Me.RechTextBox.Select()
            Me.RechTextBox.SelectAll()
        End If
        Me.ComboBox3.Enabled = True
        Me.Valider_Button.Enabled = True
        Me.Button_Inserer.Enabled = True
        Me.Mouvements_DetailDataGridView.Enabled = True
        Me.ProduitDataGridView.Enabled = True
        Me.sauv_lignes_Button.Enabled = True
        Me.supp_lignes_Button.Enabled = True
        Me.Modifier_Button.Enabled = False
        Me.Button2.Enabled = True
        Me.sauv_lignes_Button.Enabled = True
        Me.supp_lignes_Button.Enabled = True
        Me.Imp_BC.Enabled = False
    End Sub

    ''' <summary>
    ''' Deletes the current voucher after the closed-year check and two confirmations; removal in
    ''' memory comes first, then Update writes it.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim index As Integer
        index = Me.ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        Me.ExerciceBindingSource.Position = index
        Dim ex = Me.ExerciceBindingSource.Current
        If (ex("cloture") = True) Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If
        Dim vv As MsgBoxResult
        vv = MsgBox("voulez vous supprimer ce Bon ! ATTENTION", MsgBoxStyle.YesNo)
        If vv = MsgBoxResult.No Then Exit Sub
        vv = MsgBox("ATTENTION !! les données vont êtres supprimés définitivement", MsgBoxStyle.YesNo)
        If vv = MsgBoxResult.No Then Exit Sub
        Try

            Me.MouvementsBindingSource.RemoveCurrent()
        Catch ex1 As Exception
            MsgBox(ex1.Message)
        End Try
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            ' Only the header table is written here; no detail line is touched in this method.
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex2 As Exception
            MsgBox(ex2.Message)
        End Try

        ' Modifier stays enabled after the deletion, so the next current voucher can be opened for
        ' editing.
        Me.Valider_Button.Enabled = False
        Me.Modifier_Button.Enabled = True

    End Sub


    ''' <summary>
    ''' Assigning Filter replaces any date filter set by RechDateMaskedTextBox.
    ''' </summary>
    Private Sub RechNBonTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechNBonTextBox.TextChanged

        Dim res2 As String
        res2 = EchapperLike(RechNBonTextBox.Text)
        res2 = "%" & res2.Replace("'", "''") & "%"
        Me.MouvementsBindingSource.Filter = "num_Bon like'" & res2 & "'"

    End Sub

    Private Sub RechDateMaskedTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechDateMaskedTextBox.TextChanged
        ' A full date keeps the vouchers of that day; an incomplete one shows them all.
        If IsDate(RechDateMaskedTextBox.Text) Then
            ' The date is written month first with the invariant culture inside #...#, so day and
            ' month are not swapped by the local culture. This also replaces any voucher-number
            ' filter.
            Me.MouvementsBindingSource.Filter = "date_bon = #" & CDate(RechDateMaskedTextBox.Text).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
        Else
            Me.MouvementsBindingSource.RemoveFilter()
        End If

    End Sub

    ''' <summary>
    ''' Empty on purpose like the other DataError handlers: the default error dialog is not shown.
    ''' </summary>
    Private Sub MouvementsDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles MouvementsDataGridView.DataError

    End Sub

    ''' <summary>
    ''' Commits the current header, writes the header table and reloads the year's headers for pdoc.
    ''' The position is then restored by index. On a failed write it returns without reloading.
    ''' </summary>
    Private Sub sauv_ligne()

        Dim pos As Integer

        pos = Me.MouvementsBindingSource.Position
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' The reload replaces the in-memory headers with those read back from the database.
        Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
        Me.MouvementsBindingSource.Position = pos

    End Sub

    ''' <summary>
    ''' Also raised by fills and filter changes. It waits for Load to finish and skips a position of
    ''' -1, when no header is current, for example after a filter matches nothing.
    ''' </summary>
    Private Sub MouvementsBindingSource_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MouvementsBindingSource.PositionChanged
        If ok_combo = False Then Exit Sub
        If Me.MouvementsBindingSource.Position = -1 Then Exit Sub
        ' Totals and lines follow the newly current header's mvt_idf.
        Me.Mouvement_toatl_busTableAdapter.Fill(DataSet_tiers.Mouvement_toatl_bus, Me.MouvementsBindingSource.Current("mvt_idf"))
        Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, Me.MouvementsBindingSource.Current("mvt_idf"))

    End Sub
End Class
