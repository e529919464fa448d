''' <summary>
''' Manages purchase-request documents: header rows in Mouvements, filtered by the document code in
''' pdoc, and their product lines in Mouvements_Detail. Load fills the lookup and stock tables and
''' then the headers. Nouveau_Button adds a numbered header and saves it through sauv_ligne.
''' Button_Inserer adds a line from the selected stock row, saves it and reloads it, and cell edits
''' are saved through sauv_lignes_Button_Click. Valider commits the header. Enabling and disabling
''' the buttons switches the form between viewing and editing, and ok_combo keeps the
''' PositionChanged and KeyUp handlers idle until Load has set pdoc and filled the headers.
''' </summary>
Public Class demande_Achat_Form
    ''' <summary>
    ''' Document code used to filter Mouvements, stamp new headers and lines and look up the last
    ''' number; Load sets it to "DA".
    ''' </summary>
    Dim pdoc As String
    ''' <summary>
    ''' Stays False until Load has filled the headers, so PositionChanged and KeyUp do nothing while
    ''' the form is still loading.
    ''' </summary>
    Dim ok_combo As Boolean = False

    Private Sub demande_Achat_Form_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Cleared on close so that, if the same form instance is shown again, the handlers stay
        ' idle until Load has run again.
        ok_combo = False

    End Sub

    Private Sub demande_Achat_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every adapter is pointed at the shared connection from Demmarage_Form before any Fill or
        ' Update uses it.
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
        Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
        pdoc = "DA"
        ' From here PositionChanged reacts, so the Fill below and the MoveLast later reload the
        ' details and totals of whichever header becomes current.
        ok_combo = True

        Me.MouvementsTableAdapter.Connection = Demmarage_Form.con
        Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)

        Dim idf_mvt As Integer
        ' Loads the lines and totals of the current header explicitly; nothing is loaded when no
        ' header exists for pdoc.
        If Me.MouvementsBindingSource.Count > 0 Then
            idf_mvt = Me.MouvementsBindingSource.Current("mvt_idf")
            Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, idf_mvt)
            Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, idf_mvt)

        End If
        ' Computed line total, for example 2 cartons at 100 with 20 VAT and 10 discount: 2 * (100
        ' * 1.2 * 0.9) = 216.
        Me.Renvora2017DataSet.Mouvements_Detail.sous_totalColumn.Expression = "nbr_carton  * (prix_Achat * (1 + taux_tva / 100) * (1-Taux_Remise / 100))"
        If Me.MouvementsBindingSource.Count > 0 Then
            ' Shows the last header, which fires PositionChanged and reloads its lines.
            Me.MouvementsBindingSource.MoveLast()
        End If


        ' Starting state: only creating a request is allowed, and lines stay locked until Nouveau
        ' or Modifier is used.
        Nouveau_Button.Enabled = True
        Valider_Button.Enabled = False
        Button_Inserer.Enabled = False
        Me.MVT_detailDataGridView.Enabled = False
        Me.ProduitDataGridView.Enabled = False
        Me.sauv_lignes_Button.Enabled = False
        Me.supp_lignes_Button.Enabled = False
        Me.Button2.Enabled = False
    End Sub

    ''' <summary>
    ''' An empty handler stops the grid from showing its default error dialog for values it cannot
    ''' display or parse; the two other DataError handlers do the same.
    ''' </summary>
    Private Sub ProduitDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ProduitDataGridView.DataError

    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles MVT_detailDataGridView.DataError

    End Sub


    Private Sub RechTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RechTextBox.TextChanged
        Dim sr As String

        ' Single quotes are doubled so the text cannot close the literal in the filter expression,
        ' and the % signs on both sides match the text anywhere in libelle_prod.
        sr = EchapperLike(Me.RechTextBox.Text).Replace("'", "''")
        sr = "%" + sr + "%"
        Me.Etat_Stock_MFBindingSource.Filter = "libelle_prod like'" + sr + "'"

    End Sub

    Private Sub Nouveau_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nouveau_Button.Click
        Dim numb As String
        ' Numbering rule: when the last number read back is "000041", Val gives 41, adding 1 gives
        ' 42, and padding gives "000042"; with no number, the default "000001" is used.
        numb = "000001"
        Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
        ' Reads row 0, so the dernier_bon query has to return at least one row.
        If Not DataSet_tiers.dernier_bon(0).Isnum_bonNull Then

            numb = Int(Val(Me.DataSet_tiers.dernier_bon(0).num_bon) + 1).ToString.PadLeft(6, "0"c)
        End If

        ' Column defaults make AddNew create a header that is already stamped with its number,
        ' date and document code.
        With Renvora2017DataSet.Mouvements
            .num_BonColumn.DefaultValue = numb.ToString
            .exColumn.DefaultValue = Demmarage_Form.ex
            .date_bonColumn.DefaultValue = (Demmarage_Form.dj)
            .code_docColumn.DefaultValue = pdoc
            .montant_remiseColumn.DefaultValue = 0

        End With
        Try
            MouvementsBindingSource.AddNew()
            ' The new bon is made current so that EndEdit below commits it.
            MouvementsBindingSource.MoveLast()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Saving at once and refilling gives the header row the mvt_idf value that the lines added
        ' afterwards copy.
        sauv_ligne()

        ' Switches to editing mode for the new header.
        Me.Modifier_Button.Enabled = False
        Me.Valider_Button.Enabled = True
        Me.Button_Inserer.Enabled = True
        Me.MVT_detailDataGridView.Enabled = True
        Me.ProduitDataGridView.Enabled = True
        Me.Nouveau_Button.Enabled = False
        Me.Button2.Enabled = True
        Me.sauv_lignes_Button.Enabled = True
        Me.supp_lignes_Button.Enabled = True
    End Sub

    Private Sub Valider_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Valider_Button.Click
        ' Sauvegarde global 
        Me.Modifier_Button.Enabled = True
        Me.Button_Inserer.Enabled = False
        Me.MVT_detailDataGridView.Enabled = False
        Me.ProduitDataGridView.Enabled = False
        Me.Valider_Button.Enabled = False
        Me.sauv_lignes_Button.Enabled = False
        Me.supp_lignes_Button.Enabled = False
        Me.Nouveau_Button.Enabled = True
        Me.Button2.Enabled = False
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Also runs on a double-click in the product grid and on Enter in RechTextBox.
    ''' </summary>
    Private Sub Button_Inserer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Inserer.Click, ProduitDataGridView.DoubleClick
        If Me.MouvementsBindingSource.Count = 0 Then
            MsgBox("Vouliez créer le bon avant de saisie les articles.")
            Exit Sub
        End If

        ' Needs a selected stock row, because the line defaults are copied from it.
        If Me.Etat_Stock_MFBindingSource.Current Is Nothing Then Exit Sub
        With Renvora2017DataSet.Mouvements_Detail
            ' The new line is tied to the current header and takes its price, product id and label
            ' from the selected stock row; colisage starts at 1 and the quantities and amounts at
            ' 0.
            .mvt_idfColumn.DefaultValue = Me.MouvementsBindingSource.Current("mvt_idf")
            .prix_achatColumn.DefaultValue = Me.Etat_Stock_MFBindingSource.Current("pu_achat")
            .idf_prodColumn.DefaultValue = Me.Etat_Stock_MFBindingSource.Current("idf_prod")
            .libelle_prodColumn.DefaultValue = Me.Etat_Stock_MFBindingSource.Current("libelle_prod")
            .taux_remiseColumn.DefaultValue = 0

            .nbr_cartonColumn.DefaultValue = 0
            .nbr_uniteColumn.DefaultValue = 0
            .montantColumn.DefaultValue = 0
            .colisageColumn.DefaultValue = 1
            .prix_venteColumn.DefaultValue = 0

            .exColumn.DefaultValue = Demmarage_Form.ex
            .code_docColumn.DefaultValue = pdoc

        End With

        With Me
            Try
                Mouvements_DetailBindingSource.AddNew()
                ' The new line is made current so that EndEdit below commits it.
                Mouvements_DetailBindingSource.MoveLast()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Dim pos As Int32
            ' Fill resets the binding position, so it is kept and restored after the reload.
            pos = Mouvements_DetailBindingSource.Position
            Try
                .Validate()
                .Mouvements_DetailBindingSource.EndEdit()
                .Mouvements_DetailTableAdapter.Update(.Renvora2017DataSet.Mouvements_Detail)
            Catch ex As Exception
                MsgBox(ex.Message)
                ' Returns before the reload when the save fails.
                Exit Sub
            End Try
            ' Reloaded so the new line carries the nl the database gave it before it is edited.
            .Mouvements_DetailTableAdapter.Fill(.Renvora2017DataSet.Mouvements_Detail, .MouvementsBindingSource.Current("mvt_idf"))
            Mouvements_DetailBindingSource.Position = pos
            Mouvement_toatl_busTableAdapter.Fill(DataSet_tiers.Mouvement_toatl_bus, Me.MouvementsBindingSource.Current("mvt_idf"))
        End With

        ' Puts the cursor in the third column of the new line so it can be edited at once.
        Me.MVT_detailDataGridView.CurrentCell = Me.MVT_detailDataGridView.Rows(Mouvements_DetailBindingSource.Position).Cells(2)
        Me.MVT_detailDataGridView.Select()


    End Sub

    ''' <summary>
    ''' Commits and saves the lines, then reloads the totals, the lines and the stock table; reload
    ''' errors are ignored, and the header position is restored afterwards.
    ''' </summary>
    Private Sub sauv_lignes_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sauv_lignes_Button.Click
        Dim pos As Int32
        Try
            Me.Validate()
            Me.Mouvements_DetailBindingSource.EndEdit()
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        pos = Me.MouvementsBindingSource.Position
        Try
            Mouvement_toatl_busTableAdapter.Fill(DataSet_tiers.Mouvement_toatl_bus, Me.MouvementsBindingSource.Current("mvt_idf"))

            Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, Me.MouvementsBindingSource.Current("mvt_idf"))
            Me.Etat_Stock_MFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_MF)
        Catch ex As Exception

        End Try
        Me.MouvementsBindingSource.Position = pos
    End Sub

    Private Sub supp_lignes_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles supp_lignes_Button.Click
        ' After confirmation the line is marked as deleted, and the deletion reaches the database
        ' through the save handler below, which also refreshes the totals.
        If MsgBox("voulez vous supprimer  ! ATTENTION", MsgBoxStyle.YesNo) = vbNo Then Exit Sub

        Try
            Me.Mouvements_DetailBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        sauv_lignes_Button_Click(sender, e)
    End Sub

    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MVT_detailDataGridView.CellValueChanged
        Dim pos As Int32
        ' The save refills the stock table, so the stock position is captured here and restored
        ' after the posted save.
        pos = Me.Etat_Stock_MFBindingSource.Position
        ' Posted, so that the grid ends its edit before the lines are saved and reloaded.
        Me.BeginInvoke(New MethodInvoker(Sub()
                                            sauv_lignes_Button_Click(sender, e)
                                            Me.Etat_Stock_MFBindingSource.Position = pos
                                        End Sub))

    End Sub

    ''' <summary>
    ''' Each change of header reloads its lines and totals; it is skipped before Load finishes and
    ''' when no row is current (position -1).
    ''' </summary>
    Private Sub MouvementsBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MouvementsBindingSource.PositionChanged
        If ok_combo = True Then
            If Me.MouvementsBindingSource.Position <> -1 Then
                Mouvement_toatl_busTableAdapter.Fill(DataSet_tiers.Mouvement_toatl_bus, Me.MouvementsBindingSource.Current("mvt_idf"))
                Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, Me.MouvementsBindingSource.Current("mvt_idf"))
            End If

        End If
    End Sub


    Private Sub RechTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RechTextBox.KeyUp
        If ok_combo = False Then Exit Sub


        ' The arrow keys move focus to the product grid, and Enter inserts the current product as
        ' a line.
        If e.KeyValue = Keys.Up Or e.KeyValue = Keys.Down Then

            ProduitDataGridView.Select()
        ElseIf e.KeyValue = Keys.Enter Then
            Button_Inserer_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Opens the product form for the selected stock row as a modal dialog, on its second tab.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim idf_prod As Integer
        If Etat_Stock_MFBindingSource.Current Is Nothing Then Exit Sub
        idf_prod = Etat_Stock_MFBindingSource.Current("idf_prod")
        With Produit_Form
            .pprd_idf = idf_prod
            .TabControl1.SelectedIndex = 1
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Reopens editing for the current header without creating a new number.
    ''' </summary>
    Private Sub Modifier_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Modifier_Button.Click
        Valider_Button.Enabled = True
        Button_Inserer.Enabled = True
        MVT_detailDataGridView.Enabled = True
        ProduitDataGridView.Enabled = True
        sauv_lignes_Button.Enabled = True
        supp_lignes_Button.Enabled = True
        Modifier_Button.Enabled = False
        Button2.Enabled = True
    End Sub

    ''' <summary>
    ''' After confirmation, RemoveCurrent marks the header as deleted and Update sends the deletion;
    ''' the buttons then go back to viewing mode.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If MsgBox("voulez vous supprimer cet enregistrement ! ATTENTION", MsgBoxStyle.YesNo) = vbNo Then Exit Sub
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

    Private Sub RechNBonTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechNBonTextBox.TextChanged
        Dim sr As String

        ' Same escaping as the product search; setting Filter replaces any date filter in force.
        sr = EchapperLike(Me.RechNBonTextBox.Text).Replace("'", "''")
        sr = "%" + sr + "%"
        Me.MouvementsBindingSource.Filter = "num_Bon like'" + sr + "'"
    End Sub

    Private Sub RechDateMaskedTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RechDateMaskedTextBox.TextChanged
        ' A full date keeps the requests of that day; an incomplete one shows them all.
        If IsDate(RechDateMaskedTextBox.Text) Then
            ' The date is written in invariant MM/dd/yyyy between # signs, so the filter reads it
            ' the same way on any system culture.
            Me.MouvementsBindingSource.Filter = "date_bon = #" & CDate(RechDateMaskedTextBox.Text).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
        Else
            Me.MouvementsBindingSource.RemoveFilter()
        End If
    End Sub

    ''' <summary>
    ''' Commits and saves the header table, then refills the headers for pdoc and restores the
    ''' position; on failure it returns before the refill.
    ''' </summary>
    Sub sauv_ligne()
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
        Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
        Me.MouvementsBindingSource.Position = pos

    End Sub

    Private Sub Imp_BR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Imp_BR.Click
        ' appel du formulaire pour imprimer bon sortie
        If Me.MouvementsBindingSource.Count = 0 Then Exit Sub


        With BS_Form
            ' Hands the current header's mvt_idf and a document label to the print form, which is
            ' shown without blocking this one.
            .pmov = Me.MouvementsBindingSource.Current("mvt_idf")
            .type_doc = "Demande Achat"
            .Show()
        End With
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Imputation_Form.Show()
    End Sub

    Private Sub MouvementsDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles MouvementsDataGridView.DataError

    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' appel du formulaire pour imprimer bon sortie
        If Me.MouvementsBindingSource.Count = 0 Then Exit Sub

        With BS_Form
            .pmov = Me.MouvementsBindingSource.Current("mvt_idf")
            .type_doc = "Demande Achat"

            .Show()
        End With
    End Sub

    Private Sub MouvementsDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles MouvementsDataGridView.DoubleClick
        ' A double-click on a header switches to the second tab.
        TabControl1.SelectedIndex = 1


    End Sub
End Class
