' Lets the user record supplier credit notes (document code "AF") for the current exercise: a
' header row in Mouvements and its product lines in Mouvements_Detail, with products picked from
' the Etat_Stock_MF stock view. Load points every table adapter at the shared Demmarage_Form.con
' connection, fills the lookup tables and shows the last note; only then does it raise ok_combo,
' the flag that lets position changes and key presses act. The intended order is: Nouveau creates
' and saves the header, Inserer adds lines, cell edits and the save button write the lines and
' refresh the totals and stock, and Valider copies the computed net into total_Bon and saves the
' header. FormClosed lowers the flags again.
Partial Public Class Avoir_Fournisseur_Form
    Inherits System.Windows.Forms.Form

    Private Sub Avoir_Fournisseur_Form_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ok_combo = False
        test = False
    End Sub
    ''' <summary>
    ''' The Mouvements fill is filtered by exercise and pdoc, so it must come after pdoc is set to
    ''' "AF".
    ''' </summary>
    Private Sub Avoir_Fournisseur_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pdoc = "AF"
        test = True
        Me.ProduitTableAdapter.Connection = Demmarage_Form.con
        Me.ProduitTableAdapter.Fill(Renvora2017DataSet.produit)
        Me.ExerciceTableAdapter.Connection = Demmarage_Form.con
        Me.ExerciceTableAdapter.Fill(Renvora2017DataSet.Exercice)
        Me.MagasinsTableAdapter.Connection = Demmarage_Form.con
        Me.Famille_produitTableAdapter.Connection = Demmarage_Form.con
        Me.MouvementsTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_DetailTableAdapter.Connection = Demmarage_Form.con
        Me.FournisseurTableAdapter.Connection = Demmarage_Form.con
        Me.FournisseurTableAdapter.Fill(Renvora2017DataSet.fournisseur)
        Me.Un_fournisseurTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_Stock_MFTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_Stock_MFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_MF)
        Me.Dernier_bonTableAdapter.Connection = Demmarage_Form.con
        ' dernier_bon is filtered the same way and gives the highest number used so far, which
        ' Nouveau reads to number the next note.
        Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
        Me.Un_utilisateurTableAdapter.Connection = Demmarage_Form.con
        Me.Un_utilisateurTableAdapter.Fill(Me.DataSet_tiers.un_utilisateur, Demmarage_Form.pidf_user)

        ' ok_combo is raised before the Mouvements fill below, so the PositionChanged handler
        ' already loads lines and totals for whichever note becomes current.
        ok_combo = True
        Me.MouvementsTableAdapter.Connection = Demmarage_Form.con
        Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
        ' These columns are computed by the DataSet and never typed in. For example, nbr_carton 2,
        ' prix_Achat 100, taux_tva 19 and Taux_Remise 10 give sous_total 2 × 100 × 1.19 × 0.9 =
        ' 214.2 and montant_ht 200.
        Me.Renvora2017DataSet.Mouvements_Detail.sous_totalColumn.Expression = "nbr_carton  * (prix_Achat * (1 + taux_tva / 100) * (1-Taux_Remise / 100))"
        Me.Renvora2017DataSet.Mouvements_Detail.montant_htColumn.Expression = "nbr_carton  * prix_Achat "

        ' Shows the most recent note. While no note is being edited, only Nouveau is enabled among
        ' the editing controls.
        If Me.MouvementsBindingSource.Count > 0 Then Me.MouvementsBindingSource.MoveLast()
        Me.Nouveau_Button.Enabled = True
        Me.Valider_Button.Enabled = False
        Me.Button_Inserer.Enabled = False
        Me.MVT_detailDataGridView.Enabled = False
        Me.ProduitDataGridView.Enabled = False

        Me.sauv_lignes_Button.Enabled = False
        Me.supp_lignes_Button.Enabled = False
        Me.Button2.Enabled = False
        Me.Button5.Enabled = False
    End Sub
    ''' <summary>
    ''' Having a handler, even an empty one, stops the grid from showing its default error dialog
    ''' for cell errors.
    ''' </summary>
    Private Sub ProduitDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ProduitDataGridView.DataError

    End Sub
    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles MVT_detailDataGridView.DataError

    End Sub
    Private Sub RechTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechTextBox.TextChanged
        Dim texttofind As String
        ' Quotes are doubled so the text can sit inside the quoted literals of the filter
        ' expression.
        texttofind = EchapperLike(RechTextBox.Text).Replace("'", "''")
        texttofind = "%" & texttofind & "%"
        ' Matches the text anywhere in either the product label or the reference. For example,
        ' typing "vis" keeps rows whose libelle_prod or ref_prod contains "vis".
        Me.Etat_Stock_MFBindingSource.Filter = "libelle_prod like'" & texttofind & "'Or ref_prod like'" & texttofind & "'"
    End Sub
    Private Sub Nouveau_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nouveau_Button.Click
        ' The note may be created only if the current exercise is not closed, and only if at least
        ' one supplier exists.
        Dim position As Integer = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = position
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If
        If FournisseurBindingSource.Count = 0 Then
            MsgBox("Ajouter au moin un Fournisseur !")
            Exit Sub
        End If
        If Liste_des_Fournisseurs_Form.ShowDialog = Windows.Forms.DialogResult.OK Then

            Dim fr_code As Integer = CInt(Liste_des_Fournisseurs_Form.Liste_fournisseursBindingSource.Current("idf_four"))
            Dim code_bon As String = "000001"
            ' The last number is refetched here rather than reused from Load, so notes created
            ' since then are counted. With no previous note the number stays "000001". Otherwise
            ' "000041" becomes Val 41, plus 1, padded to "000042".
            Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
            If Not DataSet_tiers.dernier_bon(0).Isnum_bonNull Then
                Dim num As Double = Int(Val(Me.DataSet_tiers.dernier_bon(0).num_bon) + 1)
                code_bon = num.ToString.PadLeft(6, "0"c)
            End If
            ' AddNew builds the new row from these column defaults, so the chosen supplier,
            ' number, exercise, date, user and zero totals must be set first.
            With Me.Renvora2017DataSet.Mouvements
                .num_BonColumn.DefaultValue = code_bon
                .idf_clientColumn.DefaultValue = Nothing
                .idf_fourColumn.DefaultValue = fr_code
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
                ' The new bon is made current so that EndEdit below commits it.
                MouvementsBindingSource.MoveLast()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Call sauv_ligne()

            Me.RechTextBox.Select()
            Me.total_ventetextbox.Text = FormatNumber(0, 2)
            Me.remise_bontextbox.Text = FormatNumber(0, 2)
            Me.remise_produitTextBox.Text = FormatNumber(0, 2)
            Me.TextBox7.Text = FormatNumber(0, 2)
            ' Loads the supplier's details for the note just created.
            Me.Un_fournisseurTableAdapter.Fill(Me.DataSet_tiers.un_fournisseur, CInt(Me.MouvementsBindingSource.Current("idf_four")))

            ' Editing mode: lines can be inserted, saved and deleted, and Nouveau and printing
            ' stay off until Valider.
            Me.Modifier_Button.Enabled = False
            Me.Valider_Button.Enabled = True
            Me.Button_Inserer.Enabled = True
            Me.MVT_detailDataGridView.Enabled = True
            Me.ProduitDataGridView.Enabled = True
            Me.Nouveau_Button.Enabled = False
            Me.Button2.Enabled = True
            Me.Button5.Enabled = True
            Me.sauv_lignes_Button.Enabled = True
            Me.supp_lignes_Button.Enabled = True
            Me.Imp_feuille_invButton.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Valider restores the read-only state and writes the header. The note's total_Bon takes
    ''' net_achat from the totals query, which is refreshed after every line save.
    ''' </summary>
    Private Sub Valider_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Valider_Button.Click

        Me.Modifier_Button.Enabled = True
        Me.Button_Inserer.Enabled = False
        Me.MVT_detailDataGridView.Enabled = False
        Me.ProduitDataGridView.Enabled = False
        Me.Valider_Button.Enabled = False
        Me.sauv_lignes_Button.Enabled = False
        Me.supp_lignes_Button.Enabled = False
        Me.Button2.Enabled = False
        Me.Button5.Enabled = False
        Me.Date_BonMaskedTextBox1.ReadOnly = True
        Me.Imp_feuille_invButton.Enabled = True
        Me.Nouveau_Button.Enabled = True
        ' The position is kept because the save can move the binding source, and it is restored
        ' afterwards.
        Dim i As Integer = Me.MouvementsBindingSource.Position
        If Me.Mouvement_toatl_busBindingSource.Count > 0 Then
            Me.MouvementsBindingSource.Current("total_Bon") = Me.Mouvement_toatl_busBindingSource.Current("net_achat")
        End If
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Me.MouvementsBindingSource.Position = i
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If Me.MouvementsBindingSource.Count <= 0 Then Exit Sub

        ' Passes the document code, the note's supplier and the amount shown in TextBox7 to the
        ' payment form, then shows it without blocking. The amount is formatted to two decimals
        ' before conversion.
        With Reglement_Fournisseur_Form
            .pdoc_val = pdoc
            .pfour_idf = CInt(Me.MouvementsBindingSource.Current("idf_four"))
            .pmontant = CDec(FormatNumber(Me.TextBox7.Text, 2))

            .Show()
        End With


    End Sub

    Private Sub Button_Inserer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProduitDataGridView.DoubleClick, Button_Inserer.Click
        ' A note must exist first, because each line takes mvt_idf from the current note.
        If Me.MouvementsBindingSource.Count = 0 Then
            MsgBox("Vouliez créer le bon avant de saisie les articles.")
            Exit Sub
        Else
            If Me.Etat_Stock_MFBindingSource.Current Is Nothing Then Exit Sub
            With Me.Renvora2017DataSet.Mouvements_Detail
                ' A product with zero or negative stock can still be added after confirmation.
                If Me.Etat_Stock_MFBindingSource.Current("Quantite_en_stock") <= 0 Then
                    If MsgBox("Stock insuffisant voulez-vous continuer Quand même ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If
                ' Each new line starts from the product's purchase price, id and label, with
                ' quantities, taxes and discounts at zero and colisage at 1.
                .mvt_idfColumn.DefaultValue = Me.MouvementsBindingSource.Current("mvt_idf")
                ' DATE COLUMN EXIST DEJA DONC NO NEED
                .prix_achatColumn.DefaultValue = Me.Etat_Stock_MFBindingSource.Current("pu_achat")
                .idf_prodColumn.DefaultValue = Me.Etat_Stock_MFBindingSource.Current("idf_prod")
                .libelle_prodColumn.DefaultValue = Me.Etat_Stock_MFBindingSource.Current("libelle_prod")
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
                Me.Mouvements_DetailBindingSource.AddNew()
                ' The new line is made current so that EndEdit below commits it.
                Me.Mouvements_DetailBindingSource.MoveLast()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' The new line's position is kept so the same row can be made current again after the
            ' reload.
            Dim i As Integer = Me.Mouvements_DetailBindingSource.Position
            Try
                Me.Validate()
                Me.Mouvements_DetailBindingSource.EndEdit()
                Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
            ' Reloaded so the new line carries the nl the database gave it before it is edited.
            Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, CInt(Me.MouvementsBindingSource.Current("mvt_idf")))
            Me.Mouvements_DetailBindingSource.Position = i
            ' The totals query is refilled so the net and the other totals include the new line.
            Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, CInt(Me.MouvementsBindingSource.Current("mvt_idf")))
            ' The cursor is put on the third cell of the new line so the user can type into it at
            ' once.
            Me.MVT_detailDataGridView.CurrentCell = Me.MVT_detailDataGridView.Rows(Me.Mouvements_DetailBindingSource.Position).Cells(2)
            Me.MVT_detailDataGridView.Select()
        End If
    End Sub


    ''' <summary>
    ''' Writes all pending line edits, then reloads the totals, the lines and the stock view, so
    ''' computed totals and stock quantities reflect the saved lines. If the write fails, nothing is
    ''' reloaded.
    ''' </summary>
    Private Sub sauv_lignes_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sauv_lignes_Button.Click
        Try
            Me.Validate()
            Me.Mouvements_DetailBindingSource.EndEdit()
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Taken after the write and before the reloads, which reset the position. It is restored
        ' below.
        Dim i As Integer = Me.Mouvements_DetailBindingSource.Position

        Try
            Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, CInt(Me.MouvementsBindingSource.Current("mvt_idf")))
            Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, CInt(Me.MouvementsBindingSource.Current("mvt_idf")))
            Me.Etat_Stock_MFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_MF)
        Catch ex As Exception

        End Try
        Me.Mouvements_DetailBindingSource.Position = i
    End Sub

    Private Sub supp_lignes_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles supp_lignes_Button.Click
        If MsgBox("voulez vous supprimer  ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        Else
            Try
                ' RemoveCurrent only marks the row as deleted in the DataSet. The save call below
                ' sends the delete to the database and reloads.
                Me.Mouvements_DetailBindingSource.RemoveCurrent()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Call sauv_lignes_Button_Click(sender, e)
        End If
    End Sub

    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MVT_detailDataGridView.CellValueChanged
        ' The save reloads Etat_Stock_MF, so the product selection is captured here and restored
        ' afterwards.
        Dim i As Integer = Me.Etat_Stock_MFBindingSource.Position
        ' Posted, so that the grid ends its edit before the lines are saved and reloaded.
        Me.BeginInvoke(New MethodInvoker(Sub()
                                            Call sauv_lignes_Button_Click(sender, e)
                                            Me.Etat_Stock_MFBindingSource.Position = i
                                        End Sub))
    End Sub
    ''' <summary>
    ''' Reloads the lines and totals of each note the user moves to. Position −1 means the list is
    ''' empty, and then nothing is loaded.
    ''' </summary>
    Private Sub MouvementsBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MouvementsBindingSource.PositionChanged
        If ok_combo Then
            If Me.MouvementsBindingSource.Position <> -1 Then
                Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, CInt(Me.MouvementsBindingSource.Current("mvt_idf")))
                Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, CInt(Me.MouvementsBindingSource.Current("mvt_idf")))
            End If
        End If
    End Sub
    Private Sub RechTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RechTextBox.KeyUp
        If ok_combo Then
            ' When the search leaves exactly one product, focus goes straight to the product grid.
            If Me.Etat_Stock_MFBindingSource.Count = 1 Then ProduitDataGridView.Select()
            ' Up and Down arrows hand focus to the product grid. Enter inserts the
            ' current product.
            If e.KeyValue = Keys.Up Or e.KeyValue = Keys.Down Then ProduitDataGridView.Select()
            If e.KeyValue = Keys.Enter Then
                Call Button_Inserer_Click(sender, e)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens the product form on its second tab for the selected stock row, and waits until it is
    ''' closed.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.Etat_Stock_MFBindingSource.Current Is Nothing Then Exit Sub
        Dim clt_idf As Integer = CInt(Me.Etat_Stock_MFBindingSource.Current("idf_prod"))
        With Produit_Form
            .pprd_idf = clt_idf
            .TabControl1.SelectedIndex = 1
            .ShowDialog()
        End With
    End Sub
End Class
