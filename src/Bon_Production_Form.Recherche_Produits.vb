' Handles product search and related buttons on the production voucher form. It opens a document
' form for the current movement, and refreshes the stock label whenever the selected product
' changes. As text is typed, it filters the product list and the movement detail list. Key
' handlers move focus between the search boxes and the product grid. A preference flag and the
' ok_combo field decide which box or grid receives focus.
Partial Public Class Bon_Production_Form
    Inherits System.Windows.Forms.Form

    Private Sub Imp_BC_Click(sender As Object, e As EventArgs) Handles Imp_BC.Click
        ' With no movement rows nothing happens; otherwise the current movement's mvt_idf is
        ' handed over.
        If MouvementsBindingSource.Count = 0 Then
        Else
            With BS_Form
                ' pmov and type_doc are assigned before Show, so they already hold these values
                ' when the form appears.
                .pmov = MouvementsBindingSource.Current("mvt_idf")
                .type_doc = "BON D'ENTREE"

                .Show()
            End With
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Imputation_Form.Show()
    End Sub

    ''' <summary>
    ''' Handling DataError with no action keeps the grid from showing its default error dialog.
    ''' </summary>
    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError

    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        If MouvementsBindingSource.Count = 0 Then
        Else
            With BS_Form
                .pmov = MouvementsBindingSource.Current("mvt_idf")
                .type_doc = "BON D'ENTREE"

                .Show()
            End With
        End If
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        With Produit_Form
            ' The second tab is selected before the modal ShowDialog call, so the product form
            ' opens on that tab.
            .TabControl1.SelectedIndex = 1
            .ShowDialog()
        End With
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Produit_Form.ProduitDataGridView.Refresh()
    End Sub

    Private Sub ProduitBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles ProduitBindingSource.PositionChanged
        If ProduitBindingSource.Count > 0 Then
            ' Reloads the stock table with only the current product's rows, keyed by idf_prod.
            Etat_Stock_PF_par_produitTableAdapter.Fill(DataSet_Divers.Etat_Stock_PF_par_produit, ProduitBindingSource.Current("idf_prod"))
            ' When the product has no stock row, the label keeps its prefix with no quantity after
            ' it.
            If Etat_Stock_PF_par_produitBindingSource.Count > 0 Then
                Qtite_Stock.Text = "Qtité en Stock :  " + Etat_Stock_PF_par_produitBindingSource.Current("quantite_en_stock").ToString
            Else
                Qtite_Stock.Text = "Qtité en Stock :  "
            End If
        End If
    End Sub

    ''' <summary>
    ''' Repeats the PositionChanged refresh, so the stock query runs again on every cell state
    ''' change.
    ''' </summary>
    Private Sub ProduitDataGridView_CellStateChanged(sender As Object, e As DataGridViewCellStateChangedEventArgs) Handles ProduitDataGridView.CellStateChanged
        If ProduitBindingSource.Count > 0 Then
            Etat_Stock_PF_par_produitTableAdapter.Fill(DataSet_Divers.Etat_Stock_PF_par_produit, ProduitBindingSource.Current("idf_prod"))
            If Etat_Stock_PF_par_produitBindingSource.Count > 0 Then
                Qtite_Stock.Text = "Qtité en Stock :  " + Etat_Stock_PF_par_produitBindingSource.Current("quantite_en_stock").ToString
            Else
                Qtite_Stock.Text = "Qtité en Stock :  "
            End If
        End If
    End Sub

    Private Sub DataGridView1_DoubleClick(sender As Object, e As EventArgs) Handles DataGridView1.DoubleClick
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub RechTextBox2_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox2.TextChanged

        ' Apostrophes are doubled because the filter puts the text inside a quoted literal; for
        ' example, l'eau becomes the filter ref_prod like'%l''eau%'.
        Dim rech = EchapperLike(RechTextBox2.Text).Replace("'", "''")

        rech = "%" & rech & "%"
        ProduitBindingSource.Filter = "ref_prod like'" & rech & "'"
    End Sub

    Private Sub Mouvements_DetailDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles Mouvements_DetailDataGridView.KeyUp
        ' The format_un preference picks which search box takes focus; SelectAll makes the next
        ' keystrokes replace the old search.
        If PreferencesBindingSource.Current("format_un") = True Then
            RechTextBox2.Select()
            RechTextBox2.SelectAll()
        Else
            RechTextBox.Select()
            RechTextBox.SelectAll()
        End If

    End Sub

    Private Sub RechTextBox2_KeyUp(sender As Object, e As KeyEventArgs) Handles RechTextBox2.KeyUp
        ' All keyboard navigation here depends on ok_combo being True.
        If ok_combo = True Then


            ' A single remaining match moves focus to the grid at once.
            If ProduitBindingSource.Count = 1 Then
                ProduitDataGridView.Select()

            End If


            If e.KeyValue = Keys.Up Or e.KeyValue = Keys.Down Then
                ProduitDataGridView.Select()
            ElseIf e.KeyValue = Keys.Enter Then
                ' Enter reuses the insert button's handler, passing this key event on.
                Button_Inserer_Click(sender, e)

            End If

        End If
    End Sub

    Private Sub rech_1_TextChanged(sender As Object, e As EventArgs) Handles rech_1.TextChanged
        ' Same escaping as the product search, applied to libelle_prod in the movement details.
        Dim rech = EchapperLike(rech_1.Text).Replace("'", "''")

        rech = "%" & rech & "%"
        Mouvements_DetailBindingSource.Filter = "libelle_prod like'" & rech & "'"
    End Sub

End Class
