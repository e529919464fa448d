' Handles exit vouchers for the current exercise. Each voucher is a header row in Mouvements with
' product lines in Mouvements_Detail, and every table adapter runs on the shared connection
' Demmarage_Form.con. Loading fills the lookup tables and the vouchers for Demmarage_Form.ex and
' pdoc, then leaves the form read-only. Nouveau and Modifier unlock editing after checking that
' the exercise is not closed, and Valider locks it again and saves the header. Each product line
' is picked from the Etat_Stock_MF grid and saved at once, and every line save reloads the lines,
' the voucher totals and the stock view.
Imports System.Data.OleDb

Partial Public Class Bon_sortie_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every adapter is pointed at Demmarage_Form.con before its first Fill. ok_combo is set to
    ''' True before the vouchers are filled, so from then on each position change reloads that
    ''' voucher's lines and totals through MouvementsBindingSource_PositionChanged.
    ''' </summary>
    Private Sub Bon_sortie_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        pdoc = "BS"
        Me.ProduitTableAdapter.Connection = Demmarage_Form.con
        Me.ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)
        Me.ExerciceTableAdapter.Connection = Demmarage_Form.con
        Me.ExerciceTableAdapter.Fill(Me.Renvora2017DataSet.Exercice)
        Me.ImputationTableAdapter.Connection = Demmarage_Form.con
        Me.ImputationTableAdapter.Fill(Me.Renvora2017DataSet.Imputation)
        Me.FournisseurTableAdapter.Connection = Demmarage_Form.con
        Me.FournisseurTableAdapter.Fill(Me.Renvora2017DataSet.fournisseur)
        Me.MagasinsTableAdapter.Connection = Demmarage_Form.con
        Me.MagasinsTableAdapter.Fill(Me.Renvora2017DataSet.magasins)
        Me.Famille_produitTableAdapter.Connection = Demmarage_Form.con
        Me.Famille_produitTableAdapter.Fill(Me.Renvora2017DataSet.famille_produit)
        Me.MouvementsTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_DetailTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_Stock_MFTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_Stock_MFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_MF)
        Me.Dernier_bonTableAdapter.Connection = Demmarage_Form.con
        ' dernier_bon is filled again in Nouveau_Button_Click just before numbering, so the number
        ' used there reflects the database at that moment.
        Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
        Me.PreferencesTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)
        pdoc = "BS"
        ok_combo = True
        Me.MouvementsTableAdapter.Connection = Demmarage_Form.con
        Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
        If MouvementsBindingSource.Count > 0 Then
            Dim mvt_idf1 As Integer
            ' Here Current is still the first voucher, before MoveLast, and its mvt_idf selects
            ' which lines and totals are loaded.
            mvt_idf1 = MouvementsBindingSource.Current("mvt_idf")
            Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, mvt_idf1)
            Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, mvt_idf1)
        End If
        ' The DataTable computes sous_total itself. For example, 2 cartons at prix_Achat 100 with
        ' 19% VAT and 10% discount give 2 * (100 * 1.19 * 0.9) = 214.2. Only nbr_carton enters the
        ' product, not nbr_unite.
        Me.Renvora2017DataSet.Mouvements_Detail.sous_totalColumn.Expression = "nbr_carton  * (prix_Achat * (1 + taux_tva / 100) * (1-Taux_Remise / 100))"
        If MouvementsBindingSource.Count > 0 Then
            MouvementsBindingSource.MoveLast()
        End If
        ' The form opens read-only, and only Nouveau or Modifier turn the editing controls on.
        Nouveau_Button.Enabled = True
        Valider_Button.Enabled = False
        Button_Inserer.Enabled = False
        MVT_detailDataGridView.Enabled = False
        ProduitDataGridView.Enabled = False
        sauv_lignes_Button.Enabled = False
        supp_lignes_Button.Enabled = False
        Button2.Enabled = False
        ComboBox3.Enabled = False

    End Sub

    ''' <summary>
    ''' Handling the event, even with an empty body, stops the grid from showing its default error
    ''' dialog for bad cell values.
    ''' </summary>
    Private Sub ProduitDataGridView_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ProduitDataGridView.DataError

    End Sub

    Private Sub DataGridView1_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles MVT_detailDataGridView.DataError

    End Sub

    ''' <summary>
    ''' The text returned by EchapperLike has each single quote doubled and is wrapped in %, so a
    ''' label matches when it contains the typed text anywhere. For example, l'eau becomes
    ''' libelle_prod like'%l''eau%'.
    ''' </summary>
    Private Sub RechTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles RechTextBox.TextChanged
        Dim str As String
        str = EchapperLike(RechTextBox.Text)
        str = "%" + str.Replace("'", "''") + "%"
        Etat_Stock_MFBindingSource.Filter = "libelle_prod like'" & str & "'"
    End Sub

    Private Sub Nouveau_Button_Click(sender As System.Object, e As System.EventArgs) Handles Nouveau_Button.Click
        Dim NumBon As String
        Dim I As Integer
        Dim X As Double
        ' A voucher may only be created when the current exercise's cloture flag is not True.
        I = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = I
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If
        ' The next number is the last num_bon plus one, padded to six digits. For example,
        ' "000041" gives Val 41, then 42, then "000042". When num_bon is null the count starts at
        ' 000001.
        NumBon = "000001"
        Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
        If Not Me.DataSet_tiers.dernier_bon(0).Isnum_bonNull Then
            X = Int(Val(Me.DataSet_tiers.dernier_bon.Item(0).num_bon) + 1)
            NumBon = X.ToString.PadLeft(6, "0"c)
        End If
        ' These defaults fill the row that AddNew creates below: number, exercise, day date, user,
        ' document code and zeroed amounts.
        With Renvora2017DataSet.Mouvements
            .num_BonColumn.DefaultValue = NumBon.ToString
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
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The new header is written and the vouchers are reloaded right away, so the lines
        ' inserted next take the mvt_idf of the stored row.
        sauv_ligne()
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
    End Sub

    ''' <summary>
    ''' Controls are locked before the save, so they stay locked even when Update fails and only the
    ''' message is shown.
    ''' </summary>
    Private Sub Valider_Button_Click(sender As System.Object, e As System.EventArgs) Handles Valider_Button.Click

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
    End Sub

    ''' <summary>
    ''' Runs from the button, from a double-click on the product grid and from Enter in RechTextBox.
    ''' A voucher must exist first, and stock at or below zero asks for confirmation. The new line
    ''' copies the product id, label and purchase price, with quantities at 0 and colisage at 1.
    ''' </summary>
    Private Sub Button_Inserer_Click(sender As System.Object, e As System.EventArgs) Handles Button_Inserer.Click, ProduitDataGridView.DoubleClick
        Dim p As Integer
        Dim I As Integer
        If MouvementsBindingSource.Count = 0 Then
            MsgBox("Vouliez créer le bon avant de saisie les articles.")
            Exit Sub
        End If
        With Renvora2017DataSet.Mouvements_Detail
            If Etat_Stock_MFBindingSource.Current Is Nothing Then Exit Sub
            If Etat_Stock_MFBindingSource.Current("Quantite_en_stock") <= 0 Then
                If MsgBox("Stock insuffisant voulez-vous continuer Quand méme ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
            End If
            .mvt_idfColumn.DefaultValue = MouvementsBindingSource.Current("mvt_idf")
            .prix_achatColumn.DefaultValue = Etat_Stock_MFBindingSource.Current("pu_achat")
            .idf_prodColumn.DefaultValue = Etat_Stock_MFBindingSource.Current("idf_prod")
            .libelle_prodColumn.DefaultValue = Etat_Stock_MFBindingSource.Current("libelle_prod")
            .taux_remiseColumn.DefaultValue = 0
            .taux_tvaColumn.DefaultValue = 0
            .nbr_cartonColumn.DefaultValue = 0
            .nbr_uniteColumn.DefaultValue = 0
            .montantColumn.DefaultValue = 0
            .colisageColumn.DefaultValue = 1
            .prix_venteColumn.DefaultValue = 0
            .exColumn.DefaultValue = Demmarage_Form.ex
            .code_docColumn.DefaultValue = pdoc
        End With
        Try
            Me.Mouvements_DetailBindingSource.AddNew()
            ' Mono leaves the position where it was: the new line is made current.
            Me.Mouvements_DetailBindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The position is taken before the save and reused as a grid row index, so the cursor
        ' lands on the third cell of the new line.
        p = Mouvements_DetailBindingSource.Position
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)

        Catch ex As Exception
            MsgBox(ex.Message)
            ' On a failed save the method stops before refreshing the totals or moving the cursor.
            Exit Sub
        End Try
        Mouvements_DetailBindingSource.Position = p
        Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
        MVT_detailDataGridView.CurrentCell = MVT_detailDataGridView.Rows(p).Cells(2)
        MVT_detailDataGridView.Select()
    End Sub

    ''' <summary>
    ''' Commits the grid edits and sends the line changes. On failure it returns before reloading,
    ''' so the rejected edits stay visible. The reload errors in the second block are ignored.
    ''' </summary>
    Private Sub sauv_lignes_Button_Click(sender As System.Object, e As System.EventArgs) Handles sauv_lignes_Button.Click
        Dim I As Integer
        Try
            Me.Validate()
            Me.Mouvements_DetailBindingSource.EndEdit()
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        I = MouvementsBindingSource.Position
        Try
            Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
            Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
            ' The stock view is refilled so that quantities reflect the saved lines.
            Me.Etat_Stock_MFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_MF)
        Catch ex As Exception

        End Try
        ' The voucher position is put back by index after the reloads.
        MouvementsBindingSource.Position = I
    End Sub

    ''' <summary>
    ''' After confirmation the current line is removed, and sauv_lignes_Button_Click sends the
    ''' deletion and refreshes the totals and stock.
    ''' </summary>
    Private Sub supp_lignes_Button_Click(sender As System.Object, e As System.EventArgs) Handles supp_lignes_Button.Click
        If MsgBox("voulez vous supprimer ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

        Try
            Me.Mouvements_DetailBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        sauv_lignes_Button_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Every cell change saves all lines. P keeps the stock grid on the same product after
    ''' Etat_Stock_MF is refilled.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MVT_detailDataGridView.CellValueChanged
        Dim P As Integer
        P = Etat_Stock_MFBindingSource.Position
        ' Posted, so that the grid ends its edit before the lines are saved and reloaded.
        Me.BeginInvoke(New MethodInvoker(Sub()
                                            sauv_lignes_Button_Click(sender, e)
                                            Etat_Stock_MFBindingSource.Position = P
                                        End Sub))
    End Sub

    Private Sub MouvementsBindingSource_PositionChanged(sender As System.Object, e As System.EventArgs) Handles MouvementsBindingSource.PositionChanged
        If ok_combo = False Then Exit Sub
        ' Position is -1 when no voucher is visible, for example when a filter matches nothing,
        ' and then nothing is loaded.
        If MouvementsBindingSource.Position <> -1 Then
            Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
            Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
        End If
    End Sub

    Private Sub RechTextBox_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles RechTextBox.KeyUp
        If ok_combo = False Then Exit Sub
        ' A search that leaves exactly one product moves focus to the product grid. Up and Down do
        ' the same, and Enter inserts the current product.
        If Etat_Stock_MFBindingSource.Count = 1 Then
            ProduitDataGridView.Select()
        End If
        If e.KeyValue = Keys.Up Or e.KeyValue = Keys.Down Then
            ProduitDataGridView.Select()
        ElseIf e.KeyValue = Keys.Enter Then
            Button_Inserer_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Opens Produit_Form modally on its second tab for the selected product's idf_prod.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If Etat_Stock_MFBindingSource.Current Is Nothing Then Exit Sub
        Dim P As Integer
        P = Etat_Stock_MFBindingSource.Current("idf_prod")
        With Produit_Form
            .pprd_idf = P
            .TabControl1.SelectedIndex = 1
            .ShowDialog()
        End With
    End Sub


    ''' <summary>
    ''' Unlocks the same editing controls as Nouveau, after the same closed-exercise check, but does
    ''' not create a voucher.
    ''' </summary>
    Private Sub Modifier_Button_Click(sender As System.Object, e As System.EventArgs) Handles Modifier_Button.Click
        Dim I As Integer
        I = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = I
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If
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
    End Sub

    ''' <summary>
    ''' Deletes the current voucher after the closed-exercise check and two confirmations. The
    ''' removed row is sent to the database at once.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim I As Integer
        I = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = I
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If
        If MsgBox("voulez vous supprimer ce Bon ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        If MsgBox("ATTENTION !! les données vont êtres supprimés définitivement", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            Me.MouvementsBindingSource.RemoveCurrent()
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
    End Sub


    ''' <summary>
    ''' Uses the same escaping as the product search. This filter and the date filter both assign
    ''' MouvementsBindingSource.Filter, so each replaces the other.
    ''' </summary>
    Private Sub RechNBonTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles RechNBonTextBox.TextChanged
        Dim str As String
        str = EchapperLike(RechNBonTextBox.Text)
        str = "%" + str.Replace("'", "''") + "%"
        Me.MouvementsBindingSource.Filter = "num_Bon like'" & str & "'"
    End Sub

    Private Sub RechDateMaskedTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles RechDateMaskedTextBox.TextChanged
        ' A full date keeps the vouchers of that day; an incomplete one shows them all.
        If IsDate(RechDateMaskedTextBox.Text) Then
            ' The date is written month first in invariant culture because the filter parser reads
            ' # literals that way, whatever the user's locale.
            Me.MouvementsBindingSource.Filter = "date_bon = #" & CDate(RechDateMaskedTextBox.Text).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
        Else
            Me.MouvementsBindingSource.RemoveFilter()
        End If
    End Sub

    ''' <summary>
    ''' Saves the header table and reloads the vouchers for this exercise and pdoc. The previous
    ''' position is restored by index, so the same row is selected only if the reload keeps the
    ''' order.
    ''' </summary>
    Private Sub sauv_ligne()
        Dim xx As Integer
        xx = MouvementsBindingSource.Position
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
        MouvementsBindingSource.Position = xx

    End Sub

    ''' <summary>
    ''' Passes the current voucher's mvt_idf and the document title to BS_Form, which is shown
    ''' without blocking this form. Nothing happens when no voucher is visible.
    ''' </summary>
    Private Sub Imp_BR_Click(sender As System.Object, e As System.EventArgs) Handles Imp_BR.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        With BS_Form
            .pmov = MouvementsBindingSource.Current("mvt_idf")
            .type_doc = "BON DE SORTIE"
            .Show()
        End With
    End Sub

    Private Sub Button3_Click_1(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Imputation_Form.Show()
    End Sub

    Private Sub MouvementsDataGridView_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles MouvementsDataGridView.DataError

    End Sub

    ''' <summary>
    ''' Same print path as Imp_BR, reached from the toolbar.
    ''' </summary>
    Private Sub ToolStripButton5_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton5.Click
        If MouvementsBindingSource.Count = 0 Then Exit Sub
        With BS_Form
            .pmov = MouvementsBindingSource.Current("mvt_idf")
            .type_doc = "BON DE SORTIE"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Double-clicking a voucher switches to the second tab to show its detail.
    ''' </summary>
    Private Sub MouvementsDataGridView_DoubleClick(sender As Object, e As System.EventArgs) Handles MouvementsDataGridView.DoubleClick
        TabControl1.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Filters the current voucher's lines by product label, with the same escaping as the product
    ''' search.
    ''' </summary>
    Private Sub rech_1_TextChanged(sender As System.Object, e As System.EventArgs) Handles rech_1.TextChanged
        Dim str As String
        str = EchapperLike(rech_1.Text)
        str = "%" + str.Replace("'", "''") + "%"
        Me.Mouvements_DetailBindingSource.Filter = "libelle_prod like'" & str & "'"
    End Sub

End Class
