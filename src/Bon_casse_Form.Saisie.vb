' Manages vouchers on one form: it creates a voucher with the next number, adds product lines to
' it, saves and deletes lines and vouchers, filters the voucher list, and opens the print form.
' Each voucher row is keyed by mvt_idf, which ties it to its detail lines, to the totals table
' Mouvement_toatl_bus and to the print form. Column default values are set just before each
' AddNew, so the new row is born filled in. After each TableAdapter.Update, the changed tables are
' refilled and the remembered BindingSource position is put back. Button Enabled states switch the
' form between a new or editing mode and a validated, read-only mode.
Partial Public Class Bon_casse_Form
    Inherits System.Windows.Forms.Form

    Private Sub Nouveau_Button_Click(sender As Object, e As EventArgs) Handles Nouveau_Button.Click

        Dim ni As String = "000001"
        ' Loads the last voucher number for this document code pdoc and exercise ex, so numbering
        ' runs separately for each pair.
        Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)

        If Me.DataSet_tiers.dernier_bon.Item(0).Isnum_bonNull = False Then

            ' Val drops the zero padding before adding one, and PadLeft puts it back: "000041"
            ' becomes 41, then 42, then "000042". When num_bon is null, ni keeps "000001".
            ni = Int(Val(Me.DataSet_tiers.dernier_bon.Item(0).num_bon) + 1).ToString.PadLeft(6, "0"c)

        End If

        ' These defaults are copied into the row that AddNew creates below, so the new voucher
        ' already has its number, exercise, date, user and zeroed totals.
        With Renvora2017DataSet.Mouvements
            .num_BonColumn.DefaultValue = ni.ToString
            .exColumn.DefaultValue = Demmarage_Form.ex
            .date_bonColumn.DefaultValue = Demmarage_Form.dj
            .idf_userColumn.DefaultValue = Demmarage_Form.pidf_user
            .code_docColumn.DefaultValue = pdoc
            .montant_remiseColumn.DefaultValue = 0
            .montant_timbreColumn.DefaultValue = 0
            .Total_HTColumn.DefaultValue = 0
            .Total_TVAColumn.DefaultValue = 0


        End With ' REMPLISSAGE PAR DEFAUT DES CHAMPS DES DATAGRID
        Try
            MouvementsBindingSource.AddNew()
            ' The new voucher is made current so that sauv_ligne commits it.
            MouvementsBindingSource.MoveLast()
        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

        ' Saves the new voucher at once, so it has a stored mvt_idf before any line refers to it.
        sauv_ligne()

        ' Puts the form into editing mode. Nouveau stays off until Valider is pressed.
        Modifier_Button.Enabled = False
        Valider_Button.Enabled = True
        Button_Inserer.Enabled = True
        Mouvements_DetailDataGridView.Enabled = True
        ProduitDataGridView.Enabled = True
        Nouveau_Button.Enabled = False
        Button2.Enabled = True
    End Sub

    ''' <summary>
    ''' Ends editing: the grids and line buttons are locked, then the voucher table is saved.
    ''' Valider and Modifier switch these same controls back and forth.
    ''' </summary>
    Private Sub Valider_Button_Click(sender As Object, e As EventArgs) Handles Valider_Button.Click


        Modifier_Button.Enabled = True
        Button_Inserer.Enabled = False
        Mouvements_DetailDataGridView.Enabled = False
        ProduitDataGridView.Enabled = False
        Valider_Button.Enabled = False

        sauv_lignes_Button.Enabled = False

        supp_lignes_Button.Enabled = False
        Nouveau_Button.Enabled = True
        Button2.Enabled = False


        ' Update can change the list position, so the current voucher's index is kept and restored
        ' afterwards.
        Dim i As Integer = MouvementsBindingSource.Position
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Me.MouvementsBindingSource.Position = i
    End Sub

    Private Sub Button_Inserer_Click(sender As Object, e As EventArgs) Handles Button_Inserer.Click, ProduitDataGridView.DoubleClick
        ' Lines need a parent voucher. With no voucher, only a message is shown. With no product
        ' selected, nothing happens.
        If MouvementsBindingSource.Count = 0 Then
            MsgBox("Vouliez créer le bon avant de saisie les articles.")
        ElseIf Etat_Stock_PFBindingSource.Count > 0 Then
            Dim i As Integer
            With Renvora2017DataSet.Mouvements_Detail
                ' The new line is linked to the current voucher through mvt_idf. Its price
                ' defaults to the selected product's cout_revient, with colisage 1 and zero
                ' quantities.
                .mvt_idfColumn.DefaultValue = MouvementsBindingSource.Current("mvt_idf")
                .prix_achatColumn.DefaultValue = 0
                .idf_prodColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("idf_prod")
                .libelle_prodColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("libelle_prod")
                .taux_remiseColumn.DefaultValue = 0
                .nbr_cartonColumn.DefaultValue = 0
                .nbr_uniteColumn.DefaultValue = 0
                .montantColumn.DefaultValue = 0
                .colisageColumn.DefaultValue = 1
                .prix_venteColumn.DefaultValue = Etat_Stock_PFBindingSource.Current("cout_revient")
                .exColumn.DefaultValue = Demmarage_Form.ex
                .code_docColumn.DefaultValue = pdoc
            End With ' REMPLISSAGE PAR DEFAUT DES CHAMPS DES DATAGRID

            Try
                Mouvements_DetailBindingSource.AddNew()
                ' Mono leaves the position where it was: the new line is made current.
                Mouvements_DetailBindingSource.MoveLast()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Keeps the new line's index, so it can be made current again after the save and used
            ' to place the grid cell.
            i = Mouvements_DetailBindingSource.Position

            Try
                Me.Validate()
                Me.MouvementsBindingSource.EndEdit()
                Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
            Catch ex As Exception
                MsgBox(ex.Message)
                Return
            End Try
            Mouvements_DetailBindingSource.Position = i

            ' Reloads the voucher totals so they include the line just added.
            Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))

            ' Selects the second cell of the new line, so the user can start typing in the line at
            ' once.
            Mouvements_DetailDataGridView.CurrentCell = Mouvements_DetailDataGridView.Rows(i).Cells(1)
            Mouvements_DetailDataGridView.Select()
        End If


    End Sub
    ''' <summary>
    ''' Commits the edited lines, then reloads the totals, the lines and the product stock list, so
    ''' the displayed amounts and stock come from the database.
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


        ' The refills below may move the voucher position, so it is saved and restored.
        Dim i As Integer = MouvementsBindingSource.Position
        Try
            Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
            Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
            Etat_Stock_PFTableAdapter.Fill(DataSet_tiers.Etat_Stock_PF)

        Catch ex As Exception

        End Try

        MouvementsBindingSource.Position = i

    End Sub

    ''' <summary>
    ''' Deletion needs an explicit Yes. The row is removed from the binding list only, and the call
    ''' to sauv_lignes_Button_Click below sends the delete to the database.
    ''' </summary>
    Private Sub supp_lignes_Button_Click(sender As Object, e As EventArgs) Handles supp_lignes_Button.Click
        If MsgBox("voulez vous supprimer ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If

        Try
            Mouvements_DetailBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

        sauv_lignes_Button_Click(sender, e)

    End Sub

    Private Sub Mouvements_DetailDataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles Mouvements_DetailDataGridView.CellValueChanged

        ' The save reloads Etat_Stock_PF, which can move the product selection. The product
        ' position is therefore kept here and restored after the posted save.
        Dim i As Integer = Etat_Stock_PFBindingSource.Position
        ' Posted, so that the grid ends its edit before the lines are saved and reloaded.
        Me.BeginInvoke(New MethodInvoker(Sub()
                                            sauv_lignes_Button_Click(sender, e)
                                            Etat_Stock_PFBindingSource.Position = i
                                        End Sub))

    End Sub

    Private Sub RechTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles RechTextBox.KeyUp
        ' Keys are handled only while ok_combo is True.
        If ok_combo = True Then
            ' Up or Down moves focus into the product grid.
            If (e.KeyValue = Keys.Up Or e.KeyValue = Keys.Down) Then
                ProduitDataGridView.Select()
                Exit Sub
            End If

            ' Enter inserts the product as a line.
            If e.KeyValue = Keys.Enter Then
                Button_Inserer_Click(sender, e)
            End If

        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Opens the selected product in Produit_Form, on its second tab, as a modal dialog.
        If Etat_Stock_PFBindingSource.Current Is Nothing Then Exit Sub
        Dim iprd As Integer
        iprd = Etat_Stock_PFBindingSource.Current("idf_prod")

        With Produit_Form
            .pprd_idf = iprd
            .TabControl1.SelectedIndex = 1
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Reopens a validated voucher for editing. Unlike Nouveau, it also turns on the line save and
    ''' delete buttons.
    ''' </summary>
    Private Sub Modifier_Button_Click(sender As Object, e As EventArgs) Handles Modifier_Button.Click
        Valider_Button.Enabled = True
        Button_Inserer.Enabled = True
        Mouvements_DetailDataGridView.Enabled = True
        ProduitDataGridView.Enabled = True
        sauv_lignes_Button.Enabled = True
        supp_lignes_Button.Enabled = True
        Modifier_Button.Enabled = False
        Button2.Enabled = True
    End Sub

    ''' <summary>
    ''' Two confirmations are needed before the current voucher is removed. The Update then deletes
    ''' it in the database.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If MsgBox("voulez vous supprimer ce Bon ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If
        If MsgBox("ATTENTION !! les données vont êtres supprimés définitivement", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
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
    End Sub

    Private Sub RechNBonTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechNBonTextBox.TextChanged
        Dim st As String
        st = EchapperLike(RechNBonTextBox.Text)
        ' Doubling single quotes keeps the typed text inside the filter's string literal. The %
        ' signs on both sides turn it into a contains match, so typing 12 gives num_Bon like
        ' '%12%'.
        st = "%" & st.Replace("'", "''") & "%"
        MouvementsBindingSource.Filter = "num_Bon like'" & st & "'"
    End Sub

    Private Sub RechDateMaskedTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechDateMaskedTextBox.TextChanged
        ' A full date keeps the vouchers of that day; an incomplete one shows them all.
        If IsDate(RechDateMaskedTextBox.Text) Then
            ' DataView filter date literals between # are read in month/day/year order, so the
            ' date is formatted with the invariant culture whatever the user's locale is.
            MouvementsBindingSource.Filter = "date_bon = #" & CDate(RechDateMaskedTextBox.Text).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
        Else
            MouvementsBindingSource.RemoveFilter()
        End If
    End Sub

    ''' <summary>
    ''' Having this handler, even empty, stops the grid from showing its default error dialog for
    ''' bad cell values.
    ''' </summary>
    Private Sub MouvementsDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles MouvementsDataGridView.DataError

    End Sub

    ''' <summary>
    ''' Saves the voucher table, then refills it for the current exercise and document code. The
    ''' Fill rebuilds the list, so the saved index is put back. On a failed save, nothing is
    ''' reloaded.
    ''' </summary>
    Private Sub sauv_ligne()
        Dim i As Integer
        i = MouvementsBindingSource.Position
        Try
            Me.Validate()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
        Me.MouvementsBindingSource.Position = i
    End Sub

    ''' <summary>
    ''' Each time the current voucher changes, its totals and detail lines are reloaded, but only
    ''' while ok_combo is True. Position -1 means the list is empty and there is no Current row to
    ''' read.
    ''' </summary>
    Private Sub MouvementsBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles MouvementsBindingSource.PositionChanged
        If ok_combo = True Then
            If MouvementsBindingSource.Position <> -1 Then
                Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
                Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sends the current voucher's mvt_idf and the title "Bon d'Avarie" to BP_Form, which is shown
    ''' modeless. ToolStripButton5 below does the same.
    ''' </summary>
    Private Sub Imp_BC_Click(sender As Object, e As EventArgs) Handles Imp_BC.Click
        If MouvementsBindingSource.Count = 0 Then
            Exit Sub
        End If
        With BP_Form
            .pmov = MouvementsBindingSource.Current("mvt_idf")
            .var = "Bon d'Avarie"
            .Show()
        End With
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)
        Imputation_Form.Show()
    End Sub

    ''' <summary>
    ''' As for the voucher grid, this empty handler stops the default data-error dialog.
    ''' </summary>
    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError

    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        If MouvementsBindingSource.Count = 0 Then
            Exit Sub
        End If
        With BP_Form
            .pmov = MouvementsBindingSource.Current("mvt_idf")
            .var = "Bon d'Avarie"
            .Show()
        End With

    End Sub

    ''' <summary>
    ''' Double-clicking the grid switches the form to its second tab.
    ''' </summary>
    Private Sub DataGridView1_DoubleClick(sender As Object, e As EventArgs) Handles DataGridView1.DoubleClick
        TabControl1.SelectedIndex = 1
    End Sub
End Class
