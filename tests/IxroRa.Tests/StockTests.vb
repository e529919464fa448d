''' <summary>Stock and production (area F): inventory, stock vouchers, transfer, regularisation,
''' recipe and manufacturing order, stock card, movements, stock state and the dashboard counts.</summary>
Public Class StockTests

    ''' <summary>A finished product P001 (store 1, max 15) and raw materials M001, M002 (store 2, M002 min 60).</summary>
    Private Shared Sub Donnees()
        ' Every test starts from NouvellesDonnees() and then adds the rows below. The prices
        ' follow cost plus marge_g percent. For example, P001 bought at 100 with marge_g 50 sells
        ' at 150 wholesale, and M001 bought at 10 with marge_g 20 sells at 12.
        NouvellesDonnees()
        ' Family 2 holds the two raw materials. P001 sits in store 1 and M001 and M002 in store 2.
        ' Only P001 has a maximum (15) and only M002 has a minimum (60); a zero min or max is
        ' stored for the rest.
        Requete("INSERT INTO famille_produit (idf_fam, Lib_fam) VALUES (2, 'Matières');" &
                "INSERT INTO produit (idf_prod, ref_prod, libelle_prod, idf_fam, mag_idf, idf_um, colisage, taux_tva, pu_achat, pu_ht_gros, pu_ht_detail, pu_ht_dmgros, marge_g, marge_d, marge_dmgros, stock_min, stock_max) VALUES " &
                "(1, 'P001', 'Produit fini', 1, 1, 1, 1, 19, 100, 150, 180, 0, 50, 80, 0, 0, 15)," &
                "(2, 'M001', 'Matière un', 2, 2, 1, 1, 19, 10, 12, 14, 0, 20, 40, 0, 0, 0)," &
                "(3, 'M002', 'Matière deux', 2, 2, 1, 1, 19, 5, 6, 7, 0, 20, 40, 0, 60, 0);")
    End Sub

    ''' <summary>Seeds a voucher of the year: lines are (idf_prod, quantity).</summary>
    Private Shared Sub Bon_SQL(idf As Integer, code As String, depot As Object, ParamArray lignes()() As Double)
        ' A depot of Nothing is written as SQL NULL. The number is the id padded to six digits (3
        ' gives '000003'), and the id is also the day of the date. So ids must stay from 1 to 9 to
        ' give a valid January date, and a higher id gives a later voucher.
        Requete(String.Format("INSERT INTO Mouvements (mvt_idf, num_Bon, code_doc, ex, date_bon, idf_depo) VALUES ({0}, '{0:000000}', '{1}', '26', '2026-01-0{0} 00:00:00', {2})", idf, code, If(depot, "NULL")))
        ' Each line array holds the product id and the quantity. The quantity lands in nbr_carton,
        ' while both prices are zero.
        For Each l In lignes
            ' InvariantCulture keeps a dot as the decimal sign, so quantities such as 0.5 or -2
            ' reach the SQL text as valid numbers under any system culture.
            Requete(String.Format(Globalization.CultureInfo.InvariantCulture, "INSERT INTO Mouvements_Detail (mvt_idf, idf_prod, nbr_carton, code_doc, ex, prix_achat, prix_vente) VALUES ({0}, {1}, {2}, '{3}', '26', 0, 0)", idf, CInt(l(0)), l(1), code))
        Next
    End Sub

    ''' <summary>
    ''' Reads the computed quantity from the Etat_stock_produits view rather than summing voucher
    ''' lines here. This way each test checks the same figure the application shows.
    ''' </summary>
    Private Shared Function Stock(idf As Integer) As Double
        Return CDbl(Requete("SELECT Quantite_en_stock FROM Etat_stock_produits WHERE idf_prod = " & idf))
    End Function

    ''' <summary>
    ''' Returns the first visible open form of type T. A hidden instance does not count, and the
    ''' assertion fails with the form's name when none is shown.
    ''' </summary>
    Private Shared Function Ouvert(Of T As Form)() As T
        Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
        Assert.True(f IsNot Nothing, GetType(T).Name & " n'est pas ouverte")
        Return f
    End Function

    ''' <summary>
    ''' Uses reflection with NonPublic so that controls and binding sources of any form can be read
    ''' by name without knowing its type. In Visual Basic, WithEvents members are properties, which
    ''' is why GetProperty finds them. The result is Nothing when the form has no such member.
    ''' </summary>
    Private Shared Function Membre(f As Object, nom As String) As Object
        Dim pr = f.GetType().GetProperty(nom, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance)
        Return If(pr Is Nothing, Nothing, pr.GetValue(f, Nothing))
    End Function

    ''' <summary>As the user fills a stock voucher: lines tab, Nouveau, for each (article, quantity)
    ''' pick the article in the list, Insérer, type the quantity in the line; then Valider.</summary>
    Private Shared Sub Bon(f As Form, articles As BindingSource, ParamArray quantites()() As Double)
        ' Forms without a TabControl1 skip the tab switch. DoEvents lets the second tab come up
        ' before Nouveau is pressed.
        If Membre(f, "TabControl1") IsNot Nothing Then CType(Membre(f, "TabControl1"), TabControl).SelectedIndex = 1
        Application.DoEvents()
        ' CallByName late-binds PerformClick because the button is only known as Object. The same
        ' helper then serves every voucher form.
        CallByName(Membre(f, "Nouveau_Button"), "PerformClick", CallType.Method)
        Lignes(f, articles, quantites)
        ' Valider is clicked only once, after every line is typed, so all lines belong to the one
        ' new voucher.
        CallByName(Membre(f, "Valider_Button"), "PerformClick", CallType.Method)
    End Sub

    ''' <summary>
    ''' The grid is matched by its DataSource, not only by name, because the forms name the detail
    ''' grid in one of two ways. Only the grid bound to Mouvements_DetailBindingSource is taken;
    ''' First throws if neither exists.
    ''' </summary>
    Private Shared Sub Lignes(f As Form, articles As BindingSource, quantites()() As Double)
        Dim bs As BindingSource = Membre(f, "Mouvements_DetailBindingSource")
        Dim g = f.Controls.Find("MVT_detailDataGridView", True).Concat(f.Controls.Find("Mouvements_DetailDataGridView", True)).Cast(Of DataGridView).First(Function(x) x.DataSource Is bs)
        ' The quantity column is found by its bound field nbr_carton, so the column's position or
        ' header in each form does not matter.
        Dim col = g.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DataPropertyName = "nbr_carton")
        For Each l In quantites
            ' The article list must contain the product id. The list itself differs by form: all
            ' products, only finished products, or only raw materials.
            articles.Position = articles.Find("idf_prod", CInt(l(0)))
            CallByName(Membre(f, "Button_Inserer"), "PerformClick", CallType.Method)
            ' Writes into the row at the detail source's current position. This relies on Insérer
            ' leaving the freshly added line current, so a second line for the same product gets
            ' its own quantity.
            g.Rows(bs.Position).Cells(col.Index).Value = l(1)
            ' Pomper() runs after each line so the edit is processed before the next article is
            ' chosen.
            Pomper()
        Next
    End Sub

    ''' <summary>A click on a dashboard label or picture, as the user's.</summary>
    Private Shared Sub Clic(c As Control)
        ' OnClick is protected, so it is called through reflection. The control's Click handlers
        ' then run as on a real click; labels and pictures have no PerformClick to use instead.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub L_inventaire_initial_fixe_le_stock_et_imprime_ses_lignes()
        SurUnFil(Sub()
                     Donnees()
                     Using p As New Pilote()
                         Dim d = DemarrageTests.Demarrer(p, "1990")
                         ' Starts at -1 so that a report form that never opens fails the assertion
                         ' with a value distinct from an empty report.
                         Dim imprimees As Integer = -1
                         ' The handler is registered before printing. It records how many lines
                         ' the report received and closes the report so the test can go on.
                         p.Quand(Of Inventaire_Form)(Sub(f)
                                                         imprimees = f.DataSet_Eddition.Mouvements_rapport.Count
                                                         f.Close()
                                                     End Sub)
                         d.E2.PerformClick()
                         Dim inv = Ouvert(Of Inventaire_Demarrage_Form)()
                         ' Three lines are typed: P001 at 10, M001 at 100 and M002 at 60. Each is
                         ' checked below as the resulting stock.
                         Bon(inv, inv.ProduitBindingSource, {1, 10}, {2, 100}, {3, 60})
                         inv.Imp_feuille_invButton.PerformClick()
                         Assert.Equal(3, imprimees)
                         Assert.Equal(10.0, Stock(1))
                         Assert.Equal(100.0, Stock(2))
                         Assert.Equal(60.0, Stock(3))
                         ' A single voucher exists after the inventory, so the scalar query
                         ' returns its document code alone.
                         Assert.Equal("ID", Requete("SELECT code_doc FROM Mouvements"))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub L_inventaire_initial_reporte_chaque_cout_saisi_sur_son_article()
        SurUnFil(Sub()
                     Donnees()
                     ' With pv_pachat set, a cost typed on an inventory line is carried onto the
                     ' article's purchase price and its wholesale price.
                     Requete("UPDATE preferences SET pv_pachat = 1")
                     Using p As New Pilote()
                         Dim d = DemarrageTests.Demarrer(p, "1990")
                         d.E2.PerformClick()
                         Dim inv = Ouvert(Of Inventaire_Demarrage_Form)()
                         Dim g = inv.Mouvements_DetailDataGridView
                         inv.Nouveau_Button.PerformClick()
                         ' Each pair is a product id and the unit cost typed on its line.
                         For Each l In {New Integer() {1, 120}, New Integer() {2, 11}, New Integer() {3, 6}}
                             inv.ProduitBindingSource.Position = inv.ProduitBindingSource.Find("idf_prod", l(0))
                             inv.Button_Inserer.PerformClick()
                             Taper(g, "prix_achat", l(1).ToString())
                         Next
                         ' The lines sorted by name, and a search that hides the finished product.
                         g.Sort(g.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DataPropertyName = "libelle_prod"), System.ComponentModel.ListSortDirection.Ascending)
                         ' The search text hides P001's line, while the sort reorders the rest.
                         ' Validation must still update all three articles, including the hidden
                         ' one.
                         inv.RechTextBox.Text = "Mati"
                         ' Answers Yes to the confirmation that validation raises.
                         p.Reponse = DialogResult.Yes
                         inv.Valider_Button.PerformClick()
                         ' Wholesale price is cost plus marge_g percent. 120 at 50% gives 180, 11
                         ' at 20% gives 13.2, and 6 at 20% gives 7.2.
                         Assert.Equal("120/180 11/13.2 6/7.2", String.Join(" ", {1, 2, 3}.Select(Function(i) Requete("SELECT CAST(pu_achat AS TEXT) || '/' || CAST(pu_ht_gros AS TEXT) FROM produit WHERE idf_prod = " & i))))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Les_bons_d_entree_de_sortie_et_d_avarie_bougent_le_stock_et_s_impriment()
        SurUnFil(Sub()
                     Donnees()
                     ' The opening inventory gives 10 of P001, 100 of M001 and 60 of M002.
                     Bon_SQL(1, "ID", Nothing, {1, 10}, {2, 100}, {3, 60})
                     Using p As New Pilote()
                         Dim d = DemarrageTests.Demarrer(p, "1990")
                         d.E4.PerformClick()
                         Dim bp = Ouvert(Of Bon_Production_Form)()
                         ' The entry voucher adds 5 to P001, so 10 becomes 15.
                         Bon(bp, bp.ProduitBindingSource, {1, 5})
                         bp.Imp_BC.PerformClick()
                         Dim bs = Ouvert(Of BS_Form)()
                         ' Each printed voucher's report holds exactly its own single line.
                         Assert.Equal(1, bs.DataSet_Eddition.Mouvements_rapport.Count)
                         bs.Close()
                         bp.Close()
                         Assert.Equal(15.0, Stock(1))

                         d.E5.PerformClick()
                         Dim so = Ouvert(Of Bon_sortie_Form)()
                         ' The exit voucher lists raw materials only and takes 10 from M001, so
                         ' 100 becomes 90.
                         Bon(so, so.Etat_Stock_MFBindingSource, {2, 10})
                         so.Imp_BR.PerformClick()
                         bs = Ouvert(Of BS_Form)()
                         Assert.Equal(1, bs.DataSet_Eddition.Mouvements_rapport.Count)
                         bs.Close()
                         so.Close()
                         Assert.Equal(90.0, Stock(2))

                         d.BAv.PerformClick()
                         Dim cb = Ouvert(Of Bon_casse_Form)()
                         ' The breakage voucher takes 1 from P001, so 15 becomes 14.
                         Bon(cb, cb.Etat_Stock_PFBindingSource, {1, 1})
                         cb.Imp_BC.PerformClick()
                         Dim bpf = Ouvert(Of BP_Form)()
                         Assert.Equal(1, bpf.DataSet_Eddition.Mouvements_rapport.Count)
                         bpf.Close()
                         Assert.Equal(14.0, Stock(1))
                         ' Ids above 1 skip the seeded inventory. The three vouchers must be
                         ' stored in click order with codes BP, BS and CB.
                         Assert.Equal("BP BS CB", Requete("SELECT group_concat(code_doc, ' ') FROM (SELECT code_doc FROM Mouvements WHERE mvt_idf > 1 ORDER BY mvt_idf)"))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Un_second_bon_d_entree_de_sortie_ou_d_avarie_garde_ses_propres_lignes()
        SurUnFil(Sub()
                     Donnees()
                     ' Vouchers 1 to 4 are seeded so that the new ones get ids 5 to 7. The check
                     ' below then shows that old and new lines stay apart.
                     Bon_SQL(1, "ID", Nothing, {1, 10}, {2, 100}, {3, 60})
                     Bon_SQL(2, "BP", Nothing, {1, 5})
                     Bon_SQL(3, "BS", Nothing, {2, 10})
                     Bon_SQL(4, "CB", Nothing, {1, 1})
                     Using p As New Pilote()
                         Dim d = DemarrageTests.Demarrer(p, "1990")
                         d.E4.PerformClick()
                         Dim bp = Ouvert(Of Bon_Production_Form)()
                         ' The same product is inserted twice with different quantities. The
                         ' expected result keeps two separate lines (1x3 1x4) rather than merging
                         ' them.
                         Bon(bp, bp.ProduitBindingSource, {1, 3}, {1, 4})
                         bp.Close()
                         d.E5.PerformClick()
                         Dim so = Ouvert(Of Bon_sortie_Form)()
                         Bon(so, so.Etat_Stock_MFBindingSource, {2, 3}, {3, 4})
                         so.Close()
                         d.BAv.PerformClick()
                         Dim cb = Ouvert(Of Bon_casse_Form)()
                         Bon(cb, cb.Etat_Stock_PFBindingSource, {1, 2}, {1, 1})
                         cb.Close()
                         ' Each voucher is listed with its lines as product x quantity. Any line
                         ' moved to the wrong voucher, or copied from the previous one, would
                         ' change this string.
                         Assert.Equal("2 BP:1x5 / 3 BS:2x10 / 4 CB:1x1 / 5 BP:1x3 1x4 / 6 BS:2x3 3x4 / 7 CB:1x2 1x1",
                                      Requete("SELECT group_concat(v, ' / ') FROM (SELECT m.mvt_idf || ' ' || m.code_doc || ':' || (SELECT group_concat(idf_prod || 'x' || CAST(nbr_carton AS INT), ' ') FROM Mouvements_Detail l WHERE l.mvt_idf = m.mvt_idf) AS v FROM Mouvements m WHERE m.mvt_idf > 1 ORDER BY m.mvt_idf)"))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Entree_dans_la_recherche_insere_l_article_choisi()
        SurUnFil(Sub()
                     Donnees()
                     Using p As New Pilote()
                         DemarrageTests.Demarrer(p, "1990").E4.PerformClick()
                         Dim bp = Ouvert(Of Bon_Production_Form)()
                         bp.TabControl1.SelectedIndex = 1
                         Application.DoEvents()
                         bp.Nouveau_Button.PerformClick()
                         ' Position 1 is the second row of the article list. The expected result
                         ' uses whatever product sits there rather than a fixed id.
                         bp.ProduitBindingSource.Position = 1
                         Dim choisi = bp.ProduitBindingSource.Current("idf_prod").ToString
                         ' OnKeyUp is protected, so Enter is sent through reflection. This drives
                         ' the search box's key handler, which must insert the current article
                         ' just as Insérer would.
                         GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bp.RechTextBox, {New KeyEventArgs(Keys.Enter)})
                         Pomper()
                         Taper(bp.Mouvements_DetailDataGridView, "nbr_carton", "2")
                         ' Only the new voucher has lines, so the single detail row must be the
                         ' chosen product with quantity 2.
                         Assert.Equal(choisi & "x2", Requete("SELECT group_concat(idf_prod || 'x' || CAST(nbr_carton AS INT)) FROM Mouvements_Detail"))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub La_date_cherchee_filtre_les_bons_d_entree()
        SurUnFil(Sub()
                     Donnees()
                     ' Voucher 1 is dated 1 January 2026 and voucher 2 is dated 2 January 2026,
                     ' because Bon_SQL uses the id as the day.
                     Bon_SQL(1, "BP", Nothing, {1, 5})
                     Bon_SQL(2, "BP", Nothing, {1, 3})
                     Using p As New Pilote()
                         DemarrageTests.Demarrer(p, "1990").E4.PerformClick()
                         Dim bp = Ouvert(Of Bon_Production_Form)()
                         ' The date is typed day first. Only voucher 2 matches, and its number
                         ' comes back padded as 000002.
                         bp.RechDateMaskedTextBox.Text = "02/01/2026"
                         Assert.Equal(1, bp.MouvementsBindingSource.Count)
                         Assert.Equal("000002", bp.MouvementsBindingSource.Current("num_Bon"))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Le_transfert_passe_le_stock_a_l_article_du_magasin_cible()
        SurUnFil(Sub()
                     Donnees()
                     ' Only M002 is stocked, with 60 units in store 2.
                     Bon_SQL(1, "ID", Nothing, {3, 60})
                     Using p As New Pilote()
                         Dim d = DemarrageTests.Demarrer(p, "1990")
                         d.BT.PerformClick()
                         Dim bt = Ouvert(Of Bon_Transfert_Form)()
                         bt.TabControl1.SelectedIndex = 1
                         Application.DoEvents()
                         bt.Nouveau_Button.PerformClick()
                         ' Sets the destination store to 1, which differs from M002's store 2.
                         Saisir(bt.ComboBox3, "SelectedValue", 1)
                         Lignes(bt, bt.EtatstockTousproduitssansParamBindingSource, {New Double() {3, 5}})
                         bt.Valider_Button.PerformClick()
                         bt.Imp_BR.PerformClick()
                         Assert.Equal(1, Ouvert(Of BS_Form)().DataSet_Eddition.Mouvements_rapport.Count)
                         ' Donnees creates no M002 in store 1. The test finds it by reference and
                         ' store because the transfer must provide that article.
                         Dim copie = CInt(Requete("SELECT idf_prod FROM produit WHERE ref_prod = 'M002' AND mag_idf = 1"))
                         ' The 5 moved units leave the source article (60 becomes 55) and appear
                         ' on the store-1 article (0 becomes 5).
                         Assert.Equal(55.0, Stock(3))
                         Assert.Equal(5.0, Stock(copie))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Le_magasin_de_destination_affiche_est_celui_du_bon()
        SurUnFil(Sub()
                     Donnees()
                     Using p As New Pilote()
                         DemarrageTests.Demarrer(p, "1990").BT.PerformClick()
                         Dim bt = Ouvert(Of Bon_Transfert_Form)()
                         bt.TabControl1.SelectedIndex = 1
                         Application.DoEvents()
                         bt.Nouveau_Button.PerformClick()
                         ' Both parts must be empty: a new transfer shows no destination store,
                         ' and its idf_depo is still unset, so the joined text is just the
                         ' separator.
                         Assert.Equal("|", bt.ComboBox3.Text & "|" & bt.MouvementsBindingSource.Current("idf_depo").ToString)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub La_regularisation_porte_l_ecart_signe_sur_le_stock()
        SurUnFil(Sub()
                     Donnees()
                     Bon_SQL(1, "ID", Nothing, {2, 90})
                     Using p As New Pilote()
                         Dim d = DemarrageTests.Demarrer(p, "1990")
                         d.ST8.PerformClick()
                         Dim rs = Ouvert(Of Bon_de_Equart_Stock_Form)()
                         ' A negative quantity records a shortfall. The signed line takes 2 from
                         ' M001, so 90 becomes 88.
                         Bon(rs, rs.Produit_matiereBindingSource, {2, -2})
                         rs.Imp_BR.PerformClick()
                         Assert.Equal(1, Ouvert(Of Bon_Reglarisation_stock_Form)().DataSet_Eddition.Mouvements_rapport.Count)
                         Assert.Equal(88.0, Stock(2))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub La_recette_puis_l_ordre_de_fabrication_consomment_les_matieres()
        SurUnFil(Sub()
                     Donnees()
                     ' The starting stock is P001 14, M001 88 and M002 55.
                     Bon_SQL(1, "ID", Nothing, {1, 14}, {2, 88}, {3, 55})
                     Using p As New Pilote()
                         Dim d = DemarrageTests.Demarrer(p, "1990")
                         ' The finished-product picker is answered automatically with P001
                         ' whenever the recipe form asks for one.
                         p.Quand(Of Liste_produits_fini_Form)(Sub(l)
                                                                  l.Etat_Stock_PFBindingSource.Position = l.Etat_Stock_PFBindingSource.Find("idf_prod", 1)
                                                                  l.Confirmer_Button.PerformClick()
                                                              End Sub)
                         d.F_Recette.PerformClick()
                         Dim rc = Ouvert(Of Recette_produit_Fini_Form)()
                         rc.Nouveau_btn.PerformClick()
                         ' Focus is given before typing so that any handler tied to entering the
                         ' box runs as it would for the user.
                         rc.Recette_refTextBox.Focus()
                         rc.Recette_refTextBox.Text = "R-1"
                         rc.enregistrer_btn.PerformClick()
                         ' Each array is a raw material id, the quantity per unit and the breakage
                         ' per unit: M001 needs 2 plus 0.5, and M002 needs 1 with no breakage.
                         For Each m In {New Double() {2, 2, 0.5}, New Double() {3, 1, 0}}
                             ' Copies the array into a local so each picker handler keeps its own
                             ' line's values.
                             Dim mp = m
                             p.Quand(Of Liste_MF_Form)(Sub(l)
                                                           l.Etat_Stock_MFBindingSource.Position = l.Etat_Stock_MFBindingSource.Find("idf_prod", CInt(mp(0)))
                                                           l.Confirmer_Button.PerformClick()
                                                       End Sub)
                             rc.ToolStripButton5.PerformClick()
                             rc.Recette_detail_MPBindingSource.Current("qte_mp") = mp(1)
                             rc.Recette_detail_MPBindingSource.Current("qte_casse") = mp(2)
                             rc.sauv_ligne.PerformClick()
                         Next
                         ' With a search text that matches no recipe reference shown, a further
                         ' add click must not create a third line, as the count of 2 below checks.
                         rc.Recherche.Text = "Aucune"
                         rc.ToolStripButton5.PerformClick()
                         rc.Close()
                         Assert.Equal(2L, Requete("SELECT COUNT(*) FROM Recette_detail_MP d JOIN recette_produit r ON r.Recette_idf = d.recette_idf WHERE r.idf_prod = 1 AND r.recette_ref = 'R-1'"))

                         d.F_Ordre_Fab.PerformClick()
                         Dim ofab = Ouvert(Of ordre_de_Fabrication_Form)()
                         ofab.Button1.PerformClick()
                         ' Two units of P001 are to be made with recipe R-1.
                         ofab.qtiteTextBox.Text = "2"
                         ofab.Button2.PerformClick()
                         ' The order lists one row per recipe material, which makes two rows.
                         Assert.Equal(2, ofab.Ordre_de_fabricationBindingSource.Count)
                         Assert.Contains("Le Stock Disponible est suffisant pour lancer cette Production", p.Messages)
                         p.Reponse = DialogResult.Yes
                         ofab.Button4.PerformClick()
                         Assert.Contains(p.Messages, Function(m) m.StartsWith("Fabrication lancée"))
                         ' Consumption is quantity times (need plus breakage). M001 loses 2 x (2 +
                         ' 0.5) = 5, so 88 becomes 83. M002 loses 2 x 1 = 2, so 55 becomes 53, and
                         ' P001 gains 2, so 14 becomes 16.
                         Assert.Equal(83.0, Stock(2))
                         Assert.Equal(53.0, Stock(3))
                         Assert.Equal(16.0, Stock(1))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub L_ordre_de_fabrication_signale_le_stock_insuffisant_et_l_absence_de_recette()
        SurUnFil(Sub()
                     Donnees()
                     ' M001 holds only 3, while making 2 units of P001 needs 2 x (2 + 0.5) = 5.
                     Bon_SQL(1, "ID", Nothing, {2, 3}, {3, 55})
                     ' Seeds the recipe directly in SQL, with the same materials and quantities as
                     ' the previous test.
                     Requete("INSERT INTO recette_produit (Recette_idf, idf_prod, lib_prod) VALUES (1, 1, 'Produit fini');" &
                             "INSERT INTO Recette_detail_MP (recette_idf, idf_prod, qte_mp, qte_casse) VALUES (1, 2, 2, 0.5), (1, 3, 1, 0);")
                     Using p As New Pilote()
                         Dim d = DemarrageTests.Demarrer(p, "1990")
                         ' Kept in a variable that the picker handler reads when it runs, rather
                         ' than a fixed number inside the handler.
                         Dim choix = 1
                         p.Quand(Of Liste_produits_fini_Form)(Sub(l)
                                                                  l.Etat_Stock_PFBindingSource.Position = l.Etat_Stock_PFBindingSource.Find("idf_prod", choix)
                                                                  l.Confirmer_Button.PerformClick()
                                                              End Sub)
                         d.F_Ordre_Fab.PerformClick()
                         Dim ofab = Ouvert(Of ordre_de_Fabrication_Form)()
                         ' Launching before any product or quantity is chosen must only show a
                         ' message.
                         ofab.Button4.PerformClick()
                         Assert.Contains("Sélectionner le Produit et renseigner la Quantité SVP !", p.Messages)
                         ofab.Button2.PerformClick()
                         ' Checking stock without an article gives its own message.
                         Assert.Contains("Choisir un article SVP !", p.Messages)
                         ofab.Button1.PerformClick()
                         ofab.qtiteTextBox.Text = "2"
                         ofab.Button2.PerformClick()
                         Assert.Contains("Attention ! Le stock de Matière un est insuffisant pour cette Production", p.Messages)
                         ' One short material is enough to suppress the sufficient-stock message.
                         Assert.DoesNotContain("Le Stock Disponible est suffisant pour lancer cette Production", p.Messages)
                         ' Removing the recipe after the check makes the launch hit the
                         ' missing-recipe branch.
                         Requete("DELETE FROM recette_produit")
                         p.Reponse = DialogResult.Yes
                         ofab.Button4.PerformClick()
                         Assert.Contains("Aucune Recette n'est définie pour ce Produit !", p.Messages)
                         ' Only the seeded inventory remains, so a failed launch writes no
                         ' voucher.
                         Assert.Equal(1L, Requete("SELECT COUNT(*) FROM Mouvements"))
                     End Using
                 End Sub)
    End Sub

    ''' <summary>The year's vouchers of the scenario: P ends at 16, M1 at 83, M2 at 53 (+5 moved to store 1).</summary>
    Private Shared Sub Annee()
        ' Product 4 is M002's copy in store 1, which receives the 5 units of transfer 5.
        Requete("INSERT INTO produit (idf_prod, ref_prod, libelle_prod, idf_fam, mag_idf, idf_um, colisage, stock_min, stock_max) VALUES (4, 'M002', 'Matière deux', 2, 1, 1, 1, 0, 0)")
        ' Over the year, P001 goes 10 + 5 - 1 + 2 = 16. M001 goes 100 - 10 - 2 - 5 = 83, and M002
        ' goes 60 - 5 - 2 = 53.
        Bon_SQL(1, "ID", Nothing, {1, 10}, {2, 100}, {3, 60})
        Bon_SQL(2, "BP", Nothing, {1, 5})
        Bon_SQL(3, "BS", Nothing, {2, 10})
        Bon_SQL(4, "CB", Nothing, {1, 1})
        Bon_SQL(5, "BT", 1, {3, 5})
        Bon_SQL(6, "RS", Nothing, {2, -2})
        Bon_SQL(7, "BS", Nothing, {2, 5}, {3, 2})
        Bon_SQL(8, "BP", Nothing, {1, 2})
    End Sub

    <Fact>
    Public Sub La_fiche_les_mouvements_et_l_etat_de_stock_suivent_les_bons()
        SurUnFil(Sub()
                     Donnees()
                     Annee()
                     Using p As New Pilote()
                         Dim d = DemarrageTests.Demarrer(p, "1990")
                         p.Quand(Of Liste_Tous_Article_Form)(Sub(l)
                                                                 l.Etat_stock_Tous_produits_sansParamBindingSource.Position = l.Etat_stock_Tous_produits_sansParamBindingSource.Find("idf_prod", 1)
                                                                 l.Confirmer_Button.PerformClick()
                                                             End Sub)
                         d.E3.PerformClick()
                         Dim fs = Ouvert(Of FormFiche_de_Stock)()
                         fs.Button1.PerformClick()
                         ' P001 appears on four vouchers (ID, BP, CB and a second BP), and its
                         ' running stock ends at 16.
                         Assert.Equal(4, fs.DataSet_tiers.Fiche_Stock.Count)
                         Assert.Equal(16, fs.DataSet_tiers.Fiche_Stock.Last().Stock)
                         Assert.Equal("16", fs.Qtite_restant_prodTextBox.Text)

                         d.ST11.PerformClick()
                         Dim mv = Ouvert(Of Mouvements_de_Stock_Form)()
                         mv.d1.Text = "01/01/2026"
                         mv.d2.Text = "31/12/2026"
                         mv.valider_Button.PerformClick()
                         Dim lp = mv.DataSet_Divers.Etat_mvt_stock.First(Function(r) r.idf_prod = 1)
                         ' For P001, the opening 10 comes from the inventory. Entries are 5 + 2 =
                         ' 7, consumption is the breakage of 1, and the final figure is 10 + 7 - 1
                         ' = 16.
                         Assert.Equal({10.0, 7, 1, 16}, {lp.stock_init, lp.stock_entree, lp.stock_consom, lp.stock_final})

                         d.E1.PerformClick()
                         Dim es = Ouvert(Of Etat_de_Stock_Form)()
                         ' Recomputed on each call, so it sums the rows visible under the current
                         ' store filter.
                         Dim total = Function() es.Etat_stock_Tous_les_produitsBindingSource.Cast(Of DataRowView).Sum(Function(r) CDbl(r("Quantite_en_stock")))
                         es.ComboBox1.SelectedValue = 1
                         ' Store 1 holds P001 at 16 plus the transferred copy of M002 at 5, which
                         ' makes 21.
                         Assert.Equal(21.0, total())
                         es.ComboBox1.SelectedValue = 2
                         ' Store 2 holds M001 at 83 plus M002 at 53, which makes 136.
                         Assert.Equal(136.0, total())
                         es.Imp_stock_Button.PerformClick()
                         ' The print carries the store-2 filter, so it lists only M001 and M002.
                         Assert.Equal(2, Ouvert(Of Etat_Stock_Form)().Etat_stock_Tous_produits_sansParamBindingSource.Count)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub L_etat_de_stock_s_ouvre_et_revient_sans_filtre_sur_tous_les_magasins()
        SurUnFil(Sub()
                     Donnees()
                     Bon_SQL(1, "ID", Nothing, {1, 10}, {2, 100}, {3, 60})
                     Using p As New Pilote()
                         DemarrageTests.Demarrer(p, "1990").E1.PerformClick()
                         Dim es = Ouvert(Of Etat_de_Stock_Form)()
                         Dim vu = Function() es.Etat_stock_Tous_les_produitsBindingSource.Count & "|" & es.ComboBox1.Text & "|" & es.ComboBox2.Text
                         ' On opening, all three stocked products show and both filter boxes are
                         ' empty.
                         Assert.Equal("3||", vu())
                         es.ComboBox1.SelectedValue = 2 : es.ComboBox2.SelectedValue = 2
                         ' Store 2 with family 2 leaves the two raw materials.
                         Assert.Equal("2|Dépôt matières premières|Matières", vu())
                         es.Annul_Filtre_Button.PerformClick()
                         ' Clearing the filter must restore both the full list and the empty
                         ' boxes.
                         Assert.Equal("3||", vu())
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Les_etats_de_production_et_de_casse_totalisent_la_periode()
        SurUnFil(Sub()
                     Donnees()
                     Annee()
                     Using p As New Pilote()
                         Dim d = DemarrageTests.Demarrer(p, "1990")
                         d.F_Etat_Production.PerformClick()
                         Dim ep = Ouvert(Of Etat_de_la_Prodcution_Form)()
                         ep.d1.Text = "01/01/2026"
                         ep.d2.Text = "31/12/2026"
                         ep.Button1.PerformClick()
                         ' Production over 2026 is the two entry vouchers of P001, 5 + 2 = 7.
                         Assert.Equal("7", ep.tot_qte.Text)
                         ep.RechTextBox.Text = "Matière"
                         ' The search hides P001, the only product made, so the total drops to 0.
                         Assert.Equal("0", ep.tot_qte.Text)
                         d.F_Etat_Casse.PerformClick()
                         Dim ec = Ouvert(Of Etat_de_la_Casse_Form)()
                         ec.d1.Text = "01/01/2026"
                         ec.d2.Text = "31/12/2026"
                         ec.Button1.PerformClick()
                         ' Breakage over 2026 is voucher 4's single unit of P001.
                         Assert.Equal("1", ec.tot_qte.Text)
                         ec.d1.Text = "01/01/2025" : ec.d2.Text = "31/12/2025" : ec.Button1.PerformClick()
                         ' A period with no vouchers totals 0.
                         Assert.Equal("0", ec.tot_qte.Text)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Le_tableau_de_bord_montre_les_articles_sous_le_min_et_sur_le_max()
        SurUnFilNeuf(Sub()
                     Donnees()
                     ' M002 at 40 is under its minimum of 60, and P001 at 20 is over its maximum
                     ' of 15. M001 at 100 with a zero maximum is not counted, so a zero max is not
                     ' a ceiling here.
                     Bon_SQL(1, "ID", Nothing, {1, 20}, {2, 100}, {3, 40})
                     Using p As New Pilote()
                         Dim d = DemarrageTests.Demarrer(p, "1990")
                         Assert.Contains("1  Produit (s) Inférieur au Stock Min", d.prod_min.Text)
                         Assert.Contains("1  Produit (s) supperieur au Stock Max", d.prod_max.Text)
                         ' Clicking the count label opens the list of articles under their
                         ' minimum.
                         Clic(d.prod_min)
                         Dim l1 = Ouvert(Of liste_prod_infer_stock_min_Form)().Produit_inferieur_MinBindingSource
                         Assert.Equal({"Matière deux"}, l1.Cast(Of DataRowView).Select(Function(r) r("libelle_prod")))
                         Clic(d.prod_max)
                         Dim l2 = Ouvert(Of Liste_prod_sup_max_Form)().Produits_superieur_MaxBindingSource
                         Assert.Equal({"Produit fini"}, l2.Cast(Of DataRowView).Select(Function(r) r("libelle_prod")))
                     End Using
                 End Sub)
    End Sub

End Class
