Public Class Etat_de_Stock_Form
    Dim ok_combo As Boolean = False
    Private Sub Etat_de_Stock_Form_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ok_combo = False
    End Sub

    Private Sub Etat_de_Stock_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Every table adapter uses the shared Demmarage_Form.con connection, so each connection is
        ' set before its Fill call.
        Me.Famille_produitTableAdapter.Connection = Demmarage_Form.con
        Me.Famille_produitTableAdapter.Fill(Me.Renvora2017DataSet.famille_produit)
        Me.MagasinsTableAdapter.Connection = Demmarage_Form.con
        Me.MagasinsTableAdapter.Fill(Me.Renvora2017DataSet.magasins)
        Etat_stock_Tous_les_produitsTableAdapter.Connection = Demmarage_Form.con
        Valeur_stock_FinanciereTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_stock_Tous_les_produitsTableAdapter.Fill(Me.DataSet_tiers.Etat_stock_Tous_les_produits)
        Valeur_stock_FinanciereTableAdapter.Fill(Me.Tresorerie_DataSet.valeur_stock_Financiere)
        Me.Un_utilisateurTableAdapter.Connection = Demmarage_Form.con
        Me.Un_utilisateurTableAdapter.Fill(Me.DataSet_tiers.un_utilisateur, Demmarage_Form.pidf_user)
        ' When "gerant" is False, grid column 4, Montant_prix_achatTextBox and Label5 are hidden.
        If Un_utilisateurBindingSource.Current("gerant") = False Then
            Me.DataGridView1.Columns(4).Visible = False
            Me.Montant_prix_achatTextBox.Visible = False
            Me.Label5.Visible = False
        End If

        RechTextBox.Select()

        ' The year text is "20" followed by Demmarage_Form.ex, so an ex of 17 shows "2017".
        annee_en_cours.Text = "20" & Demmarage_Form.ex.ToString

        ' ok_combo is still False here, so these resets do not run Filtrer.
        ComboBox2.SelectedIndex = -1
        ComboBox1.SelectedIndex = -1
        ' Neither combo shows a choice until one is picked.
        ComboBox2.Text = ""
        ComboBox1.Text = ""

        ' This is the same filter Filtrer builds when no combo choice is made and CheckBox1 is
        ' unchecked.
        Etat_stock_Tous_les_produitsBindingSource.Filter = ("quantite_en_stock >'0'")

        ' From here on, combo changes run Filtrer, and the hint text starts changing on each timer
        ' tick.
        ok_combo = True
        Timer1.Start()


    End Sub

    ''' <summary>
    ''' Because this handler exists, the grid does not show its default error dialog for cell data
    ''' errors.
    ''' </summary>
    Private Sub DataGridView1_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError

    End Sub
    Private Sub RechTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RechTextBox.TextChanged
        Dim recharg As String
        recharg = EchapperLike(RechTextBox.Text)
        ' Doubling single quotes keeps the search text inside the quoted literal, and the
        ' surrounding % signs match it anywhere in the field.
        recharg = "%" & recharg.Replace("'", "''") & "%"

        ' This replaces the whole filter, so warehouse, family and stock conditions from Filtrer
        ' stop applying until Filtrer runs again.
        Me.Etat_stock_Tous_les_produitsBindingSource.Filter = "libelle_prod like'" & recharg & "'" & "Or ref_prod like '" & recharg & "'" & "Or code_barre like '" & recharg & "'"

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged, ComboBox1.SelectedIndexChanged
        If ok_combo = True Then Filtrer()
    End Sub

    ''' <summary>
    ''' Keeps the products of the chosen warehouse (ComboBox1) and family (ComboBox2) and, unless
    ''' "Afficher Stock &lt; = 0" is ticked, only those in stock.
    ''' </summary>
    Private Sub Filtrer()
        Dim f As New List(Of String)
        ' For example, warehouse value 3 with no family and CheckBox1 unchecked gives "mag_idf =
        ' '3' AND quantite_en_stock > '0'". With no conditions the filter is empty and every row
        ' shows.
        If ComboBox1.SelectedIndex <> -1 Then f.Add("mag_idf = '" & ComboBox1.SelectedValue.ToString & "'")
        If ComboBox2.SelectedIndex <> -1 Then f.Add("idf_fam = '" & ComboBox2.SelectedValue.ToString & "'")
        If CheckBox1.Checked = False Then f.Add("quantite_en_stock > '0'")
        Etat_stock_Tous_les_produitsBindingSource.Filter = String.Join(" AND ", f)
    End Sub

    Private Sub Annul_Filtre_Button_Click(sender As System.Object, e As System.EventArgs) Handles Annul_Filtre_Button.Click
        ' Each reset also fires the SelectedIndexChanged handler, and the CheckBox1 condition
        ' still applies in Filtrer.
        ComboBox2.SelectedIndex = -1
        ComboBox1.SelectedIndex = -1
        ComboBox2.SelectedIndex = -1
        ComboBox1.SelectedIndex = -1
        Filtrer()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Filtrer()
    End Sub

    Private Sub Imp_stock_Button_Click(sender As System.Object, e As System.EventArgs) Handles Imp_stock_Button.Click
        Etat_Stock_Form.Show()

    End Sub

    Private Sub DataGridView1_DoubleClick(sender As Object, e As System.EventArgs) Handles DataGridView1.DoubleClick


        ' Without rows or a current position there is no product to open.
        If Etat_stock_Tous_les_produitsBindingSource.Count = 0 Or Etat_stock_Tous_les_produitsBindingSource.Position = -1 Then

        Else

            With FormFiche_de_Stock
                ' The product id and verif are set before Show, so the stock form has them when it
                ' opens.
                .prod_id = CInt(Etat_stock_Tous_les_produitsBindingSource.Current("idf_prod"))
                .verif = True
                .Show()
            End With

        End If
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        ' Each tick switches between the hint and an empty text, so the hint blinks.
        If YASMINE.Text = "" Then
            YASMINE.Text = "NB: Double click sur le produit pour Obtenir la fiche de stock"
        Else
            YASMINE.Text = ""
        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        'liste des prodiuit  à l infirieur du stock minimum
        liste_prod_infer_stock_min_Form.Show()

    End Sub
End Class
