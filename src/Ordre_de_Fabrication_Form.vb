''' <summary>
''' Lets the user pick a finished product and a quantity, check whether raw-material stock covers
''' that production, and then record the production. Button1 stores the picked product's id in
''' code_prod, which both the check and the launch require before they run. The check fills
''' ordre_de_fabrication for the quantity and product, then warns about each returned row whose
''' equart_stock is negative. The launch reads the product's recipe, saves an exit voucher and an
''' entry voucher through Nouveau_bon, adds their detail rows through Ligne, and writes all detail
''' rows in one Update at the end. Every adapter uses the connection held on Demmarage_Form.
''' </summary>
Public Class ordre_de_Fabrication_Form

    ''' <summary>
    ''' Stays -1 until a product is picked; Tester asks for a product while it is -1.
    ''' </summary>
    Dim code_prod As Integer = -1

    Private Sub ordre_de_Fabrication_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Ordre_de_fabricationTableAdapter.Connection = Demmarage_Form.con
        Button1.Select()
        ' A default of 1 gives the check and the launch a valid quantity before the user types
        ' one.
        qtiteTextBox.Text = "1"
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim article As String
        If (Liste_produits_fini_Form.ShowDialog = Windows.Forms.DialogResult.OK) Then
            ' code_prod changes only when the dialog returns OK, so a cancelled dialog keeps the
            ' product chosen before.
            code_prod = Liste_produits_fini_Form.Etat_Stock_PFBindingSource.Current("idf_prod")
            article = Liste_produits_fini_Form.Etat_Stock_PFBindingSource.Current("libelle_prod")
            Article_TextBox.Text = article.ToString
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim Qtite, i, a As Integer
        Dim cpt As Integer = 0
        If qtiteTextBox.Text = "" Then
            MsgBox("Renseigner le champ Quantité SVP !")
        ElseIf Not IsNumeric(qtiteTextBox.Text) Then
            MsgBox("La Quantité doit être un nombre SVP !")
        ElseIf code_prod = -1 Then
            MsgBox("Choisir un article SVP !")
        Else
            Qtite = CInt(qtiteTextBox.Text)
            ' The quantity fills four query parameters and the product id the last one; the
            ' returned rows feed the binding source walked below.
            Me.Ordre_de_fabricationTableAdapter.Fill(Me.Statistiques_DataSet.ordre_de_fabrication, Qtite, Qtite, Qtite, Qtite, code_prod)
            For i = 0 To Ordre_de_fabricationBindingSource.Count - 1
                ' Setting Position makes Current return row i, so the loop leaves the binding
                ' source on the last row.
                Ordre_de_fabricationBindingSource.Position = i
                If Ordre_de_fabricationBindingSource.Current("equart_stock") < 0 Then
                    MsgBox("Attention ! Le stock de " & Ordre_de_fabricationBindingSource.Current("lib_prod_matiere").ToString & " est insuffisant pour cette Production")
                    cpt = cpt + 1
                End If
            Next
            ' cpt counts the shortages found. An empty result also reaches this message, because
            ' cpt stays 0.
            If cpt = 0 Then
                MsgBox("Le Stock Disponible est suffisant pour lancer cette Production")
            End If
        End If
        
    End Sub

    ''' <summary>
    ''' An empty DataError handler stops the grid from showing its default error dialog.
    ''' </summary>
    Private Sub Fiche_StockDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Fiche_StockDataGridView.DataError

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Ordre_Fab_Form.Show()
    End Sub

    ''' <summary>
    ''' Launches the order: a Bon de Sortie (BS) takes the recipe's raw materials out of stock, the
    ''' quantity to make times the net and waste quantities of each, and a Bon d'Entrée (BP) puts
    ''' the finished product in, at the cost of the materials used.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Val reads leading digits only, so "abc" gives 0 and is refused, while "12abc" gives 12
        ' and is accepted.
        If code_prod = -1 Or Val(qtiteTextBox.Text) <= 0 Then
            MsgBox("Sélectionner le Produit et renseigner la Quantité SVP !")
            Exit Sub
        End If
        Dim Qtite As Double = Val(qtiteTextBox.Text)
        Dim ds As New Renvora2017DataSet
        Dim recette As New Renvora2017DataSetTableAdapters.recette_produitTableAdapter With {.Connection = Demmarage_Form.con}
        Dim detail_mp As New Renvora2017DataSetTableAdapters.Recette_detail_MPTableAdapter With {.Connection = Demmarage_Form.con}
        Dim produit As New Renvora2017DataSetTableAdapters.produitTableAdapter With {.Connection = Demmarage_Form.con}
        Dim lignes As New Renvora2017DataSetTableAdapters.Mouvements_DetailTableAdapter With {.Connection = Demmarage_Form.con}
        recette.Fill(ds.recette_produit)
        ' The filter keeps this product's recipes sorted by descending Recette_idf, so r(0) is the
        ' recipe with the highest id.
        Dim r() As DataRow = ds.recette_produit.Select("idf_prod = " & code_prod, "Recette_idf DESC")
        If r.Length = 0 Then
            MsgBox("Aucune Recette n'est définie pour ce Produit !")
            Exit Sub
        End If
        detail_mp.Fill(ds.Recette_detail_MP, r(0)("Recette_idf"))
        ' Answering No here stops the launch before anything is written.
        If MsgBox("Voulez vous lancer la Fabrication de " & Qtite & " " & Article_TextBox.Text & " ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        produit.Fill(ds.produit)

        Dim num_sortie As String = "", num_entree As String = ""
        ' Nouveau_bon saves the voucher header at once, while detail rows stay in ds until the
        ' Update below.
        Dim sortie As Integer = Nouveau_bon("BS", Qtite, num_sortie)
        Dim cout As Decimal = 0
        For Each mp As Renvora2017DataSet.Recette_detail_MPRow In ds.Recette_detail_MP
            ' With Qtite 10, qte_mp 2 and qte_casse 0.5, q = 10 × 2.5 = 25; Nombre turns a null
            ' quantity into 0.
            Dim q As Double = Qtite * (Nombre(mp("qte_mp")) + Nombre(mp("qte_casse")))
            Dim p As Renvora2017DataSet.produitRow = ds.produit.FindByidf_prod(mp.idf_prod)
            Ligne(ds, sortie, "BS", p, q, Nombre(p("pu_achat")), 0)
            ' Continuing the example, a pu_achat of 4 adds 25 × 4 = 100 to cout.
            cout += q * Nombre(p("pu_achat"))
        Next
        Dim entree As Integer = Nouveau_bon("BP", Qtite, num_entree)
        Dim pf As Renvora2017DataSet.produitRow = ds.produit.FindByidf_prod(code_prod)
        ' The unit cost is cout / Qtite, so 100 over 10 units gives 10. The check at the top keeps
        ' Qtite above 0.
        Ligne(ds, entree, "BP", pf, Qtite, cout / Qtite, Nombre(pf("pu_ht_gros")))
        Try
            ' One Update writes the BS and BP lines together. On failure the headers saved by
            ' Nouveau_bon remain in the database.
            lignes.Update(ds.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        MsgBox("Fabrication lancée : Bon de Sortie N° " & num_sortie & " et Bon d'Entrée N° " & num_entree)
    End Sub

    ''' <summary>
    ''' Converts a database value to Double and reads DBNull as 0.
    ''' </summary>
    Private Function Nombre(v As Object) As Double
        If IsDBNull(v) Then Return 0
        Return CDbl(v)
    End Function

    ''' <summary>
    ''' Saves a new voucher of the given code, numbered after the last one of the year, and returns
    ''' its mvt_idf.
    ''' </summary>
    Private Function Nouveau_bon(code As String, Qtite As Double, ByRef num As String) As Integer
        Dim ds As New Renvora2017DataSet
        Dim dernier As New DataSet_tiersTableAdapters.dernier_bonTableAdapter With {.Connection = Demmarage_Form.con}
        Dim mvt As New Renvora2017DataSetTableAdapters.MouvementsTableAdapter With {.Connection = Demmarage_Form.con}
        Dim tiers As New DataSet_tiers
        dernier.Fill(tiers.dernier_bon, code, Demmarage_Form.ex)
        num = "000001"
        ' The number is the year's last num_bon plus one, padded to six digits, so "000041"
        ' becomes "000042". A null num_bon keeps "000001".
        If tiers.dernier_bon(0).Isnum_bonNull = False Then num = Int(Val(tiers.dernier_bon(0).num_bon) + 1).ToString.PadLeft(6, "0"c)
        Dim m As Renvora2017DataSet.MouvementsRow = ds.Mouvements.NewMouvementsRow
        m.num_Bon = num
        m.code_doc = code
        m.ex = Demmarage_Form.ex
        m.date_bon = Demmarage_Form.dj
        m.idf_user = Demmarage_Form.pidf_user
        m.Observation = "Ordre de Fabrication : " & Qtite & " " & Article_TextBox.Text
        m.montant_remise = 0
        m.montant_timbre = 0
        m.Total_HT = 0
        m.Total_TVA = 0
        ds.Mouvements.AddMouvementsRow(m)
        mvt.Update(ds.Mouvements)
        ' Reloads this year's vouchers of this code and finds the new one by its number to read
        ' its mvt_idf.
        mvt.Fill(ds.Mouvements, Demmarage_Form.ex, code)
        Return ds.Mouvements.Select("num_Bon = '" & num & "'")(0)("mvt_idf")
    End Function

    ''' <summary>
    ''' Adds one detail row to ds without saving it. The quantity goes in nbr_carton with colisage
    ''' 1, and remise, TVA and montant are 0.
    ''' </summary>
    Private Sub Ligne(ds As Renvora2017DataSet, mvt_idf As Integer, code As String, p As Renvora2017DataSet.produitRow, q As Double, prix_achat As Decimal, prix_vente As Decimal)
        Dim l As Renvora2017DataSet.Mouvements_DetailRow = ds.Mouvements_Detail.NewMouvements_DetailRow
        l.mvt_idf = mvt_idf
        l.code_doc = code
        l.ex = Demmarage_Form.ex
        l.idf_prod = p.idf_prod
        l.libelle_prod = p.libelle_prod
        l.nbr_carton = q
        l.nbr_unite = 0
        l.colisage = 1
        l.taux_remise = 0
        l.taux_tva = 0
        l.prix_achat = prix_achat
        l.prix_vente = prix_vente
        l.montant = 0
        ds.Mouvements_Detail.AddMouvements_DetailRow(l)
    End Sub
End Class
