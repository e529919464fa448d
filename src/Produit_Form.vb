Public Class Produit_Form
    ''' <summary>
    ''' -1 means no article is preselected. A caller sets the idf_prod of the article to show.
    ''' </summary>
    Public pprd_idf As Integer = -1
    ''' <summary>
    ''' A caller sets var to True to open the form directly on a new article.
    ''' </summary>
    Public var As Boolean = False
    ' Set by enregistrer_btn_Click when the required fields were there.
    Dim sauve As Boolean

    Private Sub Produit_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.PreferencesTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)
        Me.Famille_produitTableAdapter.Connection = Demmarage_Form.con
        Me.Famille_produitTableAdapter.Fill(Me.Renvora2017DataSet.famille_produit)
        Me.Unite_mesureTableAdapter.Connection = Demmarage_Form.con
        Me.Unite_mesureTableAdapter.Fill(Me.Renvora2017DataSet.unite_mesure)
        Me.MagasinsTableAdapter.Connection = Demmarage_Form.con
        Me.MagasinsTableAdapter.Fill(Me.Renvora2017DataSet.magasins)
        Me.ProduitTableAdapter.Connection = Demmarage_Form.con
        Me.ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)
        RechTextBox.Text = ""
        ProduitBindingSource.RemoveFilter()
        Nouveau_btn.Enabled = True
        supprimer_btn.Enabled = True
        ' The tab page is left as the caller chose it.
        If pprd_idf <> -1 Then
            ProduitBindingSource.Position = ProduitBindingSource.Find("idf_prod", pprd_idf)
        ElseIf var = True Then
            Nouveau_btn_Click(sender, e)
        Else
            ProduitBindingSource.MoveLast()
        End If
    End Sub

    ''' <summary>
    ''' The form stays alive after ShowDialog: the next opening starts again on the list.
    ''' </summary>
    Private Sub Produit_Form_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ProduitBindingSource.CancelEdit()
        pprd_idf = -1
        var = False
        TabControl1.SelectedIndex = 0
    End Sub

    Private Sub ProduitDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ProduitDataGridView.DataError

    End Sub

    Private Sub ProduitDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles ProduitDataGridView.DoubleClick
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        ' Searches the designation or the reference; quotes are doubled to stay inside the literal.
        Dim str As String = "%" & EchapperLike(RechTextBox.Text).Replace("'", "''") & "%"
        ' The first row is made current before the list shortens, so the bound fields stay on a row.
        ProduitBindingSource.Position = 0
        ProduitBindingSource.Filter = "libelle_prod like'" & str & "' or ref_prod like'" & str & "'"
    End Sub

    Private Sub Nouveau_btn_Click(sender As Object, e As EventArgs) Handles Nouveau_btn.Click
        Nouveau_btn.Enabled = False
        supprimer_btn.Enabled = False
        TabControl1.SelectedIndex = 1
        ' With automatic codes the next reference is the highest one + 1 on 5 digits: "00041" gives "00042".
        Dim code As Double = 0
        For Each r As DataRow In Renvora2017DataSet.produit.Rows
            If r.RowState <> DataRowState.Deleted AndAlso Not IsDBNull(r("ref_prod")) Then code = Math.Max(code, Int(Val(r("ref_prod"))))
        Next
        With Renvora2017DataSet.produit
            If PreferencesBindingSource.Current("code_prod_auto") = True Then
                .ref_prodColumn.DefaultValue = (code + 1).ToString.PadLeft(5, "0"c)
            Else
                .ref_prodColumn.DefaultValue = ""
            End If
            .libelle_prodColumn.DefaultValue = ""
            .ref_piece_fourColumn.DefaultValue = ""
            .colisageColumn.DefaultValue = 1
            .taux_tvaColumn.DefaultValue = PreferencesBindingSource.Current("tva_max")
            .pu_achatColumn.DefaultValue = 0
            .pu_ht_grosColumn.DefaultValue = 0
            .marge_gColumn.DefaultValue = 0
            .pu_ht_detailColumn.DefaultValue = 0
            .marge_dColumn.DefaultValue = 0
            .pu_ht_dmgrosColumn.DefaultValue = 0
            .marge_dmgrosColumn.DefaultValue = 0
            .pu_ht_rvdColumn.DefaultValue = 0
            .marge_rvdColumn.DefaultValue = 0
            .stock_minColumn.DefaultValue = 0
            .stock_maxColumn.DefaultValue = 0
            .blocageColumn.DefaultValue = False
            .perissableColumn.DefaultValue = False
        End With
        Try
            RechTextBox.Text = ""
            ProduitBindingSource.RemoveFilter()
            ProduitBindingSource.AddNew()
            ' Mono's AddNew leaves the position on the old row: the new row is the last one.
            ProduitBindingSource.Position = ProduitBindingSource.Count - 1
            If PreferencesBindingSource.Current("code_prod_auto") = True Then
                Ref_prodTextBox.ReadOnly = True
                Libelle_prodTextBox.Select()
            Else
                Ref_prodTextBox.ReadOnly = False
                Ref_prodTextBox.Select()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub enregistrer_btn_Click(sender As Object, e As EventArgs) Handles enregistrer_btn.Click
        Dim pos As Integer = ProduitBindingSource.Position
        sauve = False
        ' The designation, family, unit and warehouse are required; nothing is written until they are there.
        If Libelle_prodTextBox.Text = "" Then
            MsgBox(" Attention ! Veuillez renseigner le champ <Désignation>")
            Libelle_prodTextBox.Select()
            Exit Sub
        End If
        If ComboBox1.SelectedIndex = -1 Then
            MsgBox(" Attention ! Veuillez renseigner le champ <Famille>")
            ComboBox1.Select()
            Exit Sub
        End If
        If ComboBox2.SelectedIndex = -1 Then
            MsgBox(" Attention ! Veuillez renseigner le champ <Unité de mesure>")
            ComboBox2.Select()
            Exit Sub
        End If
        If ComboBox3.SelectedIndex = -1 Then
            MsgBox(" Attention ! Veuillez renseigner le champ <Magasin>")
            ComboBox3.Select()
            Exit Sub
        End If
        Try
            Me.ValidateChildren()
            Me.ProduitBindingSource.EndEdit()
            Me.ProduitTableAdapter.Update(Me.Renvora2017DataSet.produit)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Me.ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)
        ProduitBindingSource.Position = pos
        Nouveau_btn.Enabled = True
        supprimer_btn.Enabled = True
        var = False
        sauve = True
    End Sub

    Private Sub supprimer_btn_Click(sender As Object, e As EventArgs) Handles supprimer_btn.Click
        If ProduitBindingSource.Count = 0 Then Exit Sub
        If MsgBox("voulez vous supprimer cet enregistrement ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            ' RemoveCurrent only marks the row; the Update below writes the delete. An article
            ' still used by documents is refused by the database and stays after the reload.
            Me.ProduitBindingSource.RemoveCurrent()
            Me.ValidateChildren()
            Me.ProduitBindingSource.EndEdit()
            Me.ProduitTableAdapter.Update(Me.Renvora2017DataSet.produit)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Me.ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)
    End Sub

    ''' <summary>
    ''' A margin gives its price from the purchase price: marge_g 25 on pu_achat 60 gives pu_ht_gros 75.
    ''' </summary>
    Private Sub Marge_Validated(sender As Object, e As EventArgs) Handles Pu_achatTextBox.Validated, Marge_gTextBox.Validated, Marge_dTextBox.Validated, Marge_dmgrosTextBox.Validated, Marge_rvdTextBox.Validated
        If ProduitBindingSource.Count = 0 Then Exit Sub
        Dim r As DataRowView = ProduitBindingSource.Current
        If IsDBNull(r("pu_achat")) Then Exit Sub
        Dim marges() As String = {"marge_g", "marge_d", "marge_dmgros", "marge_rvd"}
        Dim prix() As String = {"pu_ht_gros", "pu_ht_detail", "pu_ht_dmgros", "pu_ht_rvd"}
        For i As Integer = 0 To 3
            If Not IsDBNull(r(marges(i))) AndAlso r(marges(i)) <> 0 Then
                r(prix(i)) = Math.Round(CDec(r("pu_achat")) * (1 + CDec(r(marges(i))) / 100), 2)
            End If
        Next
        ProduitBindingSource.ResetCurrentItem()
        ' Mono's ResetCurrentItem does not repaint the bound price boxes.
        For Each c As Control In {Pu_ht_grosTextBox, Pu_ht_detailTextBox, Pu_ht_dmgrosTextBox, Pu_ht_rvdTextBox}
            c.DataBindings(0).ReadValue()
        Next
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedIndex = 1 AndAlso PreferencesBindingSource.Count > 0 Then
            Ref_prodTextBox.ReadOnly = (PreferencesBindingSource.Current("code_prod_auto") = True)
        End If
    End Sub

    Private Sub Famille_Button_Click(sender As Object, e As EventArgs) Handles Famille_Button.Click
        Familles_de_produit_Form.Show()
    End Sub

    Private Sub Unite_Button_Click(sender As Object, e As EventArgs) Handles Unite_Button.Click
        Unite_mesure_Form.Show()
    End Sub

    Private Sub Magasin_Button_Click(sender As Object, e As EventArgs) Handles Magasin_Button.Click
        magasins_produit_Form.Show()
    End Sub

    Private Sub imp_listing_button_Click(sender As Object, e As EventArgs) Handles imp_listing_button.Click
        Imprimer_listing_Form.ShowDialog()
    End Sub

    Private Sub ok_Button_Click(sender As Object, e As EventArgs) Handles ok_Button.Click
        enregistrer_btn_Click(sender, e)
        If Not sauve Then Exit Sub
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub cancel_Button_Click(sender As Object, e As EventArgs) Handles cancel_Button.Click, fermer_btn.Click
        Me.Close()
    End Sub
End Class
