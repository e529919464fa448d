Partial Public Class Bon_de_Réception1_Form
    Inherits System.Windows.Forms.Form

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Opens the article form on its entry tab to add a new article.
        With Produit_Form
            .TabControl1.SelectedIndex = 1
            .var = True
            .ShowDialog()
        End With
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Reloads the article list, e.g. after an article was added.
        Me.Produit_matiereTableAdapter.Fill(Me.DataSet_Divers.produit_matiere)
    End Sub

    ''' <summary>
    ''' The list shows Liste_BR; the bon clicked there becomes the current bon of the detail tab.
    ''' </summary>
    Private Sub Liste_BRDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Liste_BRDataGridView.CellClick
        If Liste_BRBindingSource.Count = 0 Then Exit Sub
        If MouvementsBindingSource.Count = 0 Then
            Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
        End If
        MouvementsBindingSource.Position = MouvementsBindingSource.Find("mvt_idf", Liste_BRBindingSource.Current("mvt_idf"))
        Call MouvementsBindingSource_PositionChanged(sender, e)
    End Sub

    Private Sub Liste_BRDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Liste_BRDataGridView.DataError

    End Sub

    Private Sub Liste_BRDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles Liste_BRDataGridView.DoubleClick, ToolStripButton6.Click
        Call Liste_BRDataGridView_CellClick(sender, Nothing)
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click
        ' Deletes the bon selected in the list, with the checks of the Supprimer button.
        If Liste_BRBindingSource.Count = 0 Then Exit Sub
        Call Liste_BRDataGridView_CellClick(sender, Nothing)
        Call Button2_Click(sender, e)
        Me.Liste_BRTableAdapter.Fill(Me.DataSet_Divers.Liste_BR, Demmarage_Form.ex)
    End Sub

    Private Sub MVT_detailDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles MVT_detailDataGridView.KeyUp
        ' Enter after a quantity goes back to the article search for the next line.
        If e.KeyValue = Keys.Enter Then
            RechTextBox.Select()
            RechTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Shows the stock of the article selected in the list.
    ''' </summary>
    Private Sub Qtite_en_stock()
        ' Also raised while the list is being refilled or filtered, when the position may not be
        ' valid yet.
        If ok_combo = False Or Produit_matiereBindingSource.Position < 0 Or Produit_matiereBindingSource.Position >= Produit_matiereBindingSource.Count Then Exit Sub
        Etat_Stock_MFTableAdapter.Fill(DataSet_Divers.Etat_Stock_MF, Produit_matiereBindingSource.Current("idf_prod"))
        If Etat_Stock_MFBindingSource.Count > 0 Then
            Qtite_Stock.Text = "Qtité en Stock :  " & Etat_Stock_MFBindingSource.Current("Quantite_en_stock").ToString
        Else
            Qtite_Stock.Text = "Qtité en Stock :  0"
        End If
    End Sub

    Private Sub ProduitDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles ProduitDataGridView.CellClick
        Qtite_en_stock()
    End Sub

    Private Sub ProduitDataGridView_CellStateChanged(sender As Object, e As DataGridViewCellStateChangedEventArgs) Handles ProduitDataGridView.CellStateChanged
        Qtite_en_stock()
    End Sub

    Private Sub Produit_matiereBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles Produit_matiereBindingSource.PositionChanged
        Qtite_en_stock()
    End Sub

    Private Sub ProduitDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles ProduitDataGridView.KeyDown
        ' Enter moves the grid to the next row; the row is kept to insert it on key up.
        If e.KeyValue = Keys.Enter And ProduitDataGridView.CurrentRow IsNot Nothing Then pos_produit = ProduitDataGridView.CurrentRow.Index
    End Sub

    Private Sub ProduitDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles ProduitDataGridView.KeyUp
        If e.KeyValue = Keys.Enter Then
            Produit_matiereBindingSource.Position = pos_produit
            Call Button_Inserer_Click(sender, e)
        End If
    End Sub

    Private Sub TextBox6_TextChanged(sender As Object, e As EventArgs) Handles TextBox6.TextChanged
        ' Search by date of the bon: a full date (jj/mm/aaaa) keeps the bons of that day.
        If TextBox6.Text = "" Then
            Liste_BRBindingSource.RemoveFilter()
        ElseIf IsDate(TextBox6.Text) Then
            Liste_BRBindingSource.Filter = "date_bon = #" & CDate(TextBox6.Text).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
        End If
    End Sub

    Private Sub TextBox8_TextChanged(sender As Object, e As EventArgs) Handles TextBox8.TextChanged
        Dim rech As String = "%" & EchapperLike(TextBox8.Text).Replace("'", "''") & "%"
        Produit_matiereBindingSource.Filter = "ref_prod like'" & rech & "'"
    End Sub

    Private Sub rech_1_TextChanged(sender As Object, e As EventArgs) Handles rech_1.TextChanged
        Dim rech As String = "%" & EchapperLike(rech_1.Text).Replace("'", "''") & "%"
        Mouvements_DetailBindingSource.Filter = "libelle_prod like'" & rech & "'"
    End Sub

End Class
