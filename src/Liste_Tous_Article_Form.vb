Public Class Liste_Tous_Article_Form
    ''' <summary>
    ''' Gate for the two combo box handlers; it stays False until Load has filled every table, so
    ''' selection changes raised while the lists are being bound do not apply a filter.
    ''' </summary>
    Dim ok_combo As Boolean = False
    Private Sub Liste_Tous_Article_Form_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Reset so that if this instance is shown again, combo events are ignored until Load has
        ' refilled the data.
        ok_combo = False
    End Sub

    Private Sub Liste_Tous_Article_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ComboBox1.SelectedIndex = -1
            ComboBox2.SelectedIndex = -1
        Catch ex As Exception

        End Try

        ' Each adapter uses the connection held by Demmarage_Form and must get it before its Fill.
        Me.Etat_stock_Tous_produits_sansParamTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_stock_Tous_produits_sansParamTableAdapter.Fill(Me.DataSet_tiers.Etat_stock_Tous_produits_sansParam)
        Me.Famille_produitTableAdapter.Connection = Demmarage_Form.con
        Me.Famille_produitTableAdapter.Fill(Me.Renvora2017DataSet.famille_produit)
        Me.MagasinsTableAdapter.Connection = Demmarage_Form.con
        Me.MagasinsTableAdapter.Fill(Me.Renvora2017DataSet.magasins)
        ok_combo = True

        Rech_TextBox.Text = ""
        Rech_TextBox.Select()
    End Sub

    Private Sub Rech_TextBox_TextChanged(sender As Object, e As EventArgs) Handles Rech_TextBox.TextChanged
        ' Doubling single quotes keeps the typed text inside the filter literal, e.g. l'eau
        ' becomes %l''eau%.
        Dim txt As String = EchapperLike(Rech_TextBox.Text).Replace("'", "''")
        txt = "%" & txt & "%"
        ' Assigning Filter replaces any family or store filter; the three filters never combine.
        Etat_stock_Tous_produits_sansParamBindingSource.Filter = "libelle_prod like'" & txt & "'or ref_prod like'" & txt & "'"
    End Sub

    Private Sub Etat_stock_Tous_produits_sansParamDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Etat_stock_Tous_produits_sansParamDataGridView.DataError

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ok_combo = True Then
            ' An empty selection clears every filter rather than matching nothing.
            If ComboBox1.Text <> "" Then
                ' The family id is compared as text by quoting SelectedValue.
                Etat_stock_Tous_produits_sansParamBindingSource.Filter = "idf_fam = '" & ComboBox1.SelectedValue.ToString & "'"
            Else
                Etat_stock_Tous_produits_sansParamBindingSource.RemoveFilter()
            End If
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ok_combo = True Then
            If ComboBox2.Text <> "" Then
                Etat_stock_Tous_produits_sansParamBindingSource.Filter = "mag_idf = '" & ComboBox2.SelectedValue.ToString & "'"
            Else
                Etat_stock_Tous_produits_sansParamBindingSource.RemoveFilter()
            End If
        End If
    End Sub


    Private Sub Fermer_Button_Click(sender As Object, e As EventArgs) Handles Fermer_Button.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A double-click on the grid confirms too; the caller reads the OK result and the current row
    ''' of the binding source.
    ''' </summary>
    Private Sub Confirmer_Button_Click(sender As Object, e As EventArgs) Handles Confirmer_Button.Click, Etat_stock_Tous_produits_sansParamDataGridView.DoubleClick
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Annul_Filtre_Button_Click(sender As Object, e As EventArgs) Handles Annul_Filtre_Button.Click
        ' Only the binding source is reset; the search box and combo boxes keep their values.
        Etat_stock_Tous_produits_sansParamBindingSource.RemoveFilter()
    End Sub
End Class
