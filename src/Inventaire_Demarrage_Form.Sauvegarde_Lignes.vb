Partial Class Inventaire_Demarrage_Form
    Inherits System.Windows.Forms.Form

    Private Sub sauv_lignes_Button_Click_1(sender As Object, e As EventArgs) Handles sauv_lignes_Button.Click
        'proc sauvegarde detail
        Dim pos As Integer
        Try
            ' Validate commits a cell still being edited, so the grid's pending value reaches the
            ' row before EndEdit and Update.
            Me.Validate()
            Me.Mouvements_DetailBindingSource.EndEdit()
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        'magique ds st changement id detail pour reafichage ligne en cours
        pos = Mouvements_DetailBindingSource.Position

        Try
            ' Mouvements is refilled first, since the two fills after it read mvt_idf from its
            ' current row.
            MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, "ID")
            ' Totals and detail lines both use the same mvt_idf, so they stay in step with the
            ' reloaded movement.
            Mouvement_toatl_busTableAdapter.Fill(DataSet_tiers.Mouvement_toatl_bus, MouvementsBindingSource.Current("mvt_idf"))
            Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, MouvementsBindingSource.Current("mvt_idf"))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' This restores by index, so if saving reorders the rows it may land on a different line.
        Mouvements_DetailBindingSource.Position = pos
    End Sub

    Private Sub supp_lignes_Button_Click(sender As Object, e As EventArgs) Handles supp_lignes_Button.Click
        If MsgBox("voulez vous supprimer ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            Mouvements_DetailBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' RemoveCurrent only marks the row deleted; the save pushes the delete to the database and
        ' reloads.
        sauv_lignes_Button_Click_1(sender, e)

    End Sub

    Private Sub Mouvements_DetailDataGridView_DataError_1(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Mouvements_DetailDataGridView.DataError

    End Sub

    Private Sub Mouvements_DetailDataGridView_CellValueChanged_1(sender As Object, e As DataGridViewCellEventArgs) Handles Mouvements_DetailDataGridView.CellValueChanged
        Dim pos As Integer
        'magique
        'sauvergarde ligne en cours apres changement qui deplace ligne en cours avec changement de id
        pos = ProduitBindingSource.Position
        ' Every cell change saves at once, so each edit reaches the database without pressing the
        ' save button.
        ' Posted, so that the grid ends its edit before the lines are saved and reloaded.
        Me.BeginInvoke(New MethodInvoker(Sub()
                                            sauv_lignes_Button_Click_1(sender, e)
                                            'magique revient a ligne en cours
                                            ProduitBindingSource.Position = pos
                                        End Sub))
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim codf As Integer
        'appeler le form prod

        If ProduitBindingSource.Count = 0 Then Exit Sub
        codf = ProduitBindingSource.Current("idf_prod")

        With Produit_Form
            .pprd_idf = codf
            .ShowDialog()
        End With

    End Sub

    Private Sub Rech_TextChanged(sender As Object, e As EventArgs) Handles Rech.TextChanged
        'rechercher ……. style
        Dim chaine As String
        'le %devant designe ‘cherche a la fin du txt
        'le % en arrier designe cherche a la debut au txt
        chaine = EchapperLike(Rech.Text).Replace("'", "''")
        chaine = "%" & chaine & "%"
        Mouvements_DetailBindingSource.Filter = "libelle_prod like'" & chaine & "'"
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' changer le focus a la page des produit de inv 
        With Produit_Form
            .TabControl1.SelectedIndex = 1
            .var = True
            .ShowDialog()
        End With

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Produit_Form.ProduitDataGridView.Refresh()
    End Sub
    Private Sub Imp_feuille_invButton_Click(sender As Object, e As EventArgs) Handles Imp_feuille_invButton.Click
        Inventaire_Form.ShowDialog()
        ' ShowDialog only hides the form when it returns; Close disposes it.
        Inventaire_Form.Close()
    End Sub

    Private Sub Mouvements_DetailDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles Mouvements_DetailDataGridView.KeyUp
        'sauv lignes
        Dim pos As Integer
        pos = ProduitBindingSource.Position
        If e.KeyValue = Keys.Enter Then
            RechTextBox.Select()
            RechTextBox.SelectAll()
            sauv_lignes_Button_Click_1(sender, e)
        End If
        ProduitBindingSource.Position = pos
    End Sub

    Private Sub Rech1TextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox2.TextChanged
        'rechercher ……. style
        Dim chaine As String
        'le %devant designe ‘cherche a la fin du txt
        'le % en arrier designe cherche a la debut au txt
        chaine = EchapperLike(RechTextBox2.Text).Replace("'", "''")
        chaine = "%" & chaine & "%"
        ProduitBindingSource.Filter = "ref_prod like'" & chaine & "'"
    End Sub

    Private Sub ProduitDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles ProduitDataGridView.KeyDown
        'save pos before key enter avancement de ligne courante automqtique apres key enter
        If e.KeyValue = Keys.Enter Then pos_produit = ProduitDataGridView.CurrentRow.Index
    End Sub



    Private Sub ProduitDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles ProduitDataGridView.KeyUp
        If e.KeyValue = Keys.Enter Then
            ' The grid only advances if the row was not the last one; stepping back returns to the
            ' edited row.
            If pos_produit + 1 <> ProduitDataGridView.RowCount Then ProduitBindingSource.MovePrevious()
            Button_Inserer_Click(sender, e)
        End If
    End Sub

   
End Class
