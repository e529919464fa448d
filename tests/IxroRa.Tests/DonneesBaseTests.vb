''' <summary>Master data (Données): articles, clients, suppliers and their reference tables.</summary>
Public Class DonneesBaseTests

    <Fact>
    Public Sub Un_article_se_cree_avec_sa_marge_et_se_retrouve()
        SurUnFil(Sub()
                     NouvellesDonnees()
                     Using p As New Pilote()
                         Dim f = DemarrageTests.Demarrer(p, "1990")
                         ' The -1 sentinel tells a handler that never ran apart from a search that
                         ' found nothing.
                         Dim vu As Integer = -1, ref As String = "", prix As String = ""
                         ' The handler runs while the form opened by D3 is shown, so results are
                         ' kept in locals and checked after the click returns; an exception's text
                         ' goes into prix so the last assertion shows it, and the Finally close
                         ' lets the opening click end.
                         p.Quand(Of Produit_Form)(Sub(x)
                                                      Try
                                                          x.Nouveau_btn.PerformClick()
                                                          ref = x.Ref_prodTextBox.Text
                                                          ' The first save with no designation must be refused
                                                          ' with the designation warning.
                                                          x.enregistrer_btn.PerformClick()
                                                          Saisir(x.Libelle_prodTextBox, "Text", "Clou de 8")
                                                          ' Clearing the family makes the next save stop on
                                                          ' the family warning, which is the second of the two
                                                          ' expected messages.
                                                          x.ComboBox1.SelectedIndex = -1
                                                          x.enregistrer_btn.PerformClick()
                                                          x.ComboBox1.SelectedValue = 1 : x.ComboBox2.SelectedValue = 1 : x.ComboBox3.SelectedValue = 1
                                                          ' The decimal comma follows the French number format
                                                          ' the form reads.
                                                          Saisir(x.Pu_achatTextBox, "Text", "60,5")
                                                          Saisir(x.Marge_gTextBox, "Text", "20")
                                                          ' Validation computes the wholesale price from
                                                          ' purchase price and margin: 60,5 × (1 + 20/100) =
                                                          ' 72,6.
                                                          x.ValidateChildren()
                                                          prix = x.Pu_ht_grosTextBox.Text
                                                          Saisir(x.Stock_minTextBox, "Text", "10")
                                                          Saisir(x.Stock_maxTextBox, "Text", "100")
                                                          x.enregistrer_btn.PerformClick()
                                                          ' The lower-case search still finds "Clou de 8", so
                                                          ' the filter ignores case; the count is the number
                                                          ' of matching articles.
                                                          x.RechTextBox.Text = "clou"
                                                          vu = x.ProduitBindingSource.Count
                                                      Catch ex As Exception
                                                          prix = ex.ToString()
                                                      Finally
                                                          x.fermer_btn.PerformClick()
                                                      End Try
                                                  End Sub)
                         f.D3.PerformClick()
                         Assert.Equal("00001", ref)
                         Assert.Equal(1, vu)
                         ' Only the messages containing "Attention" are compared, and both their
                         ' order and their count must match exactly.
                         Assert.Equal({" Attention ! Veuillez renseigner le champ <Désignation>", " Attention ! Veuillez renseigner le champ <Famille>"}, p.Messages.Where(Function(m) m.Contains("Attention")).ToArray())
                         ' The concatenation shows the stored values: 60.5 and 72.6 with a decimal
                         ' point, the margin and stock bounds as reals such as 20.0 and 10.0, and
                         ' the three list ids as 1.
                         Assert.Equal("00001|Clou de 8|1|1|1|60.5|20.0|72.6|10.0|100.0", Requete("SELECT ref_prod||'|'||libelle_prod||'|'||idf_fam||'|'||idf_um||'|'||mag_idf||'|'||pu_achat||'|'||marge_g||'|'||pu_ht_gros||'|'||stock_min||'|'||stock_max FROM produit"))
                         ' The text box may show trailing zeros, so "72,600" becomes "72,6" by
                         ' dropping zeros and then a bare comma; an exception's text will not
                         ' match and comes out in the failure.
                         Assert.Equal("72,6", prix.TrimEnd("0"c).TrimEnd(","c))
                     End Using
                 End Sub)
    End Sub


    <Fact>
    Public Sub Un_fournisseur_se_cree_avec_son_solde_initial()
        SurUnFil(Sub()
                     NouvellesDonnees()
                     Using p As New Pilote()
                         Dim f = DemarrageTests.Demarrer(p, "1990")
                         f.D6.PerformClick()
                         Dim x = IxroRa.My.MyProject.Forms.Fournisseur_Form
                         x.Nouveau_btn.PerformClick()
                         ' An empty save must raise the company-name warning and write nothing,
                         ' leaving one supplier row at the end.
                         x.enregistrer_btn.PerformClick()
                         Saisir(x.Nom_fourTextBox, "Text", "Quincaillerie Nord")
                         x.enregistrer_btn.PerformClick()
                         Assert.Contains(" Attention ! Veuillez renseigner le champ <Raison Social>", p.Messages)
                         Assert.Equal("Quincaillerie Nord", Requete("SELECT nom_four FROM fournisseur"))
                         ' bt3 opens the supplier credit sheet, and from there the initial-balance
                         ' window; both are reached through their My.Forms default instances.
                         f.bt3.PerformClick()
                         IxroRa.My.MyProject.Forms.Fiche_credit_Fournisseur_Form.solde_init_Button.PerformClick()
                         Saisir(IxroRa.My.MyProject.Forms.solde_init_four_Form.MontantTextBox, "Text", "150000")
                         IxroRa.My.MyProject.Forms.solde_init_four_Form.Button1.PerformClick()
                         ' The balance is tied to the only supplier and to exercise '26'; the
                         ' subquery needs exactly one supplier row, or it would not pick a single
                         ' id.
                         Assert.Equal(150000.0, CDbl(Requete("SELECT montant FROM credit_init_four WHERE idf_four = (SELECT idf_four FROM fournisseur) AND ex = '26'")))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Deux_clients_de_wilayas_zones_et_categories_differentes_et_la_recherche_par_nom()
        SurUnFil(Sub()
                     NouvellesDonnees()
                     Requete("INSERT INTO wilaya (wil_idf, code_wil, lib_wil) VALUES (1, '16', 'Alger'), (2, '31', 'Oran');" &
                             "INSERT INTO Zone (code_zone, libelle) VALUES (1, 'Centre'), (2, 'Ouest');" &
                             "INSERT INTO categorie_client (Idf_cat, Code_cat, Lib_cat) VALUES (1, 'G', 'Grossiste'), (2, 'D', 'Détaillant');")
                     Using p As New Pilote()
                         Dim f = DemarrageTests.Demarrer(p, "1990")
                         Dim trouve As String = ""
                         p.Quand(Of Client_Form)(Sub(x)
                                                     Try
                                                         ' Each pair holds a name and an id used for wilaya,
                                                         ' zone and category alike, so the first client takes
                                                         ' every id 1 and the second every id 2.
                                                         For Each c In {({"Epicerie Amine", 1}), ({"Superette Oranaise", 2})}
                                                             x.Nouveau_btn.PerformClick()
                                                             Saisir(x.Nom_clientTextBox, "Text", c(0))
                                                             x.ComboBox2.SelectedValue = c(1) : x.ComboBox3.SelectedValue = c(1) : x.ComboBox4.SelectedValue = c(1)
                                                             x.enregistrer_btn.PerformClick()
                                                         Next
                                                         ' Searching from the second (last) client: the form must still close after it.
                                                         x.RechTextBox.Text = "oran"
                                                         ' "oran" occurs only in "Superette Oranaise", so a
                                                         ' correct filter leaves a count of 1 and that client
                                                         ' as the current record.
                                                         trouve = x.ClientBindingSource.Count & " " & x.Nom_clientTextBox.Text
                                                     Catch ex As Exception
                                                         trouve = ex.ToString()
                                                     Finally
                                                         x.ToolStripButton2.PerformClick()
                                                         ' A form still visible after its close button is
                                                         ' marked in the result and disposed, so that the
                                                         ' click that opened it can return.
                                                         If x.Visible Then trouve &= " (ne se ferme pas)" : x.Dispose()
                                                     End Try
                                                 End Sub)
                         f.D4.PerformClick()
                         Assert.Equal("1 Superette Oranaise", trouve)
                         ' Codes are numbered 00001 and 00002 in order of entry, and the ids show
                         ' that each client kept its own three selections.
                         Assert.Equal("00001|Epicerie Amine|1|1|1 00002|Superette Oranaise|2|2|2", Requete("SELECT group_concat(code_client||'|'||nom_client||'|'||wil_idf||'|'||code_zone||'|'||Idf_cat, ' ') FROM client"))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub La_famille_l_unite_et_le_magasin_ajoutes_depuis_la_fiche_article_s_y_choisissent()
        SurUnFil(Sub()
                     NouvellesDonnees()
                     ' An existing article taking every first entry shows that the new selections
                     ' are not simply the defaults.
                     Requete("INSERT INTO produit (idf_prod, ref_prod, libelle_prod, idf_fam, idf_um, mag_idf) VALUES (1, '00001', 'Clou de 8', 1, 1, 1)")
                     Using p As New Pilote()
                         Dim f = DemarrageTests.Demarrer(p, "1990")
                         Dim err As String = ""
                         p.Quand(Of Produit_Form)(Sub(x)
                                                      Try
                                                          ' Each list gets its new entry from the new article's own sheet.
                                                          x.Nouveau_btn.PerformClick()
                                                          Saisir(x.Libelle_prodTextBox, "Text", "Vis de 6")
                                                          x.Famille_Button.PerformClick()
                                                          Dim fa = IxroRa.My.MyProject.Forms.Familles_de_produit_Form
                                                          fa.Nouveau_btn.PerformClick()
                                                          Saisir(fa.Lib_famTextBox, "Text", "Quincaillerie")
                                                          fa.enregistrer_btn.PerformClick()
                                                          x.Unite_Button.PerformClick()
                                                          Dim um = IxroRa.My.MyProject.Forms.Unite_mesure_Form
                                                          um.Nouveau_btn.PerformClick()
                                                          Saisir(um.Lib_famTextBox, "Text", "Boîte")
                                                          um.enregistrer_btn.PerformClick()
                                                          x.Magasin_Button.PerformClick()
                                                          Dim mg = IxroRa.My.MyProject.Forms.magasins_produit_Form
                                                          mg.Nouveau_btn.PerformClick()
                                                          Saisir(mg.DesignationTextBox, "Text", "Dépôt Est")
                                                          mg.enregistrer_btn.PerformClick()
                                                          ' The first store save, with no nature chosen, is
                                                          ' refused with the only expected warning; choosing
                                                          ' nature 1 lets the second save go through.
                                                          mg.ComboBox1.SelectedValue = 1
                                                          mg.enregistrer_btn.PerformClick()
                                                          ' FindStringExact gives -1 when the text is absent,
                                                          ' which clears the selection, so each new entry must
                                                          ' already be in the article's lists.
                                                          x.ComboBox1.SelectedIndex = x.ComboBox1.FindStringExact("Quincaillerie")
                                                          x.ComboBox2.SelectedIndex = x.ComboBox2.FindStringExact("Boîte")
                                                          x.ComboBox3.SelectedIndex = x.ComboBox3.FindStringExact("Dépôt Est")
                                                          x.enregistrer_btn.PerformClick()
                                                          ' Searching for the new (last) article: the form must still close after it.
                                                          x.RechTextBox.Text = "vis"
                                                          err = x.ProduitBindingSource.Count & " " & x.Libelle_prodTextBox.Text
                                                      Catch ex As Exception
                                                          err = ex.ToString()
                                                      Finally
                                                          x.fermer_btn.PerformClick()
                                                          If x.Visible Then err &= " (ne se ferme pas)" : x.Dispose()
                                                      End Try
                                                  End Sub)
                         f.D3.PerformClick()
                         ' The count and the current designation show that the search on the last
                         ' article left a single match as the current record.
                         Assert.Equal("1 Vis de 6", err)
                         Assert.Equal({" Attention ! Veuillez renseigner le champ <Nature produit>,ce champ est obligatoire"}, p.Messages.Where(Function(m) m.Contains("Attention")).ToArray())
                         ' The new article is idf_prod 2 because article 1 was inserted
                         ' beforehand; the joins prove its ids point at the three newly created
                         ' rows.
                         Assert.Equal("Vis de 6|Quincaillerie|Boîte|Dépôt Est", Requete("SELECT libelle_prod||'|'||Lib_fam||'|'||Lib_um||'|'||m.designation FROM produit p JOIN famille_produit f ON f.idf_fam = p.idf_fam " &
                                                                                         "JOIN unite_mesure u ON u.idf_um = p.idf_um JOIN magasins m ON m.mag_idf = p.mag_idf WHERE p.idf_prod = 2"))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Un_mode_de_paiement_et_une_categorie_se_creent_se_modifient_et_se_suppriment()
        SurUnFil(Sub()
                     NouvellesDonnees()
                     Using p As New Pilote()
                         ' Every confirmation is answered Yes, which both deletions below rely on.
                         p.Reponse = DialogResult.Yes
                         Dim f = DemarrageTests.Demarrer(p, "1990")
                         ' Payment modes are typed in the grid.
                         f.D8.PerformClick()
                         Dim mp = IxroRa.My.MyProject.Forms.Mode_PMT_Form
                         Dim g = mp.Mode_pmtDataGridView
                         mp.Nouveau_btn.PerformClick()
                         Taper(g, "libelle_mp", "Virement")
                         ' Column 2 is the bank flag, which the stored row shows as 0|1|0 for
                         ' cash, bank and deferred payment.
                         g.CurrentRow.Cells(2).Value = True
                         mp.enregistrer_btn.PerformClick()
                         ' Three payment modes are there beforehand, so the new one gets idf_mp 4.
                         Assert.Equal("Virement|0|1|0", Requete("SELECT libelle_mp||'|'||caisse||'|'||banque||'|'||aterme FROM mode_pmt WHERE idf_mp = 4"))
                         ' Row 3 is the fourth line of the grid, the mode just added; making it
                         ' current sets which record the edit and the deletion touch.
                         g.CurrentCell = g.Rows(3).Cells(0)
                         Taper(g, "libelle_mp", "Virement bancaire")
                         mp.enregistrer_btn.PerformClick()
                         Assert.Equal("Virement bancaire", Requete("SELECT libelle_mp FROM mode_pmt WHERE idf_mp = 4"))
                         g.CurrentCell = g.Rows(3).Cells(0)
                         mp.supprimer_btn.PerformClick()
                         ' Only the three original modes remain, in id order.
                         Assert.Equal("Espèces Chèque A terme", Requete("SELECT group_concat(libelle_mp, ' ') FROM mode_pmt"))
                         ' Client categories are typed in the text boxes of the second tab.
                         Requete("INSERT INTO categorie_client (Idf_cat, Code_cat, Lib_cat) VALUES (1, 'D', 'Détaillant')")
                         f.D5.PerformClick()
                         Dim ca = IxroRa.My.MyProject.Forms.Categorie_clientForm
                         ca.Nouveau_btn.PerformClick()
                         Saisir(ca.Code_catTextBox, "Text", "G")
                         Saisir(ca.Lib_catTextBox, "Text", "Grossiste")
                         ca.enregistrer_btn.PerformClick()
                         ' Saving the current record again changes it in place, so the table still
                         ' holds two categories.
                         Saisir(ca.Lib_catTextBox, "Text", "Grossiste agréé")
                         ca.enregistrer_btn.PerformClick()
                         Assert.Equal("D|Détaillant G|Grossiste agréé", Requete("SELECT group_concat(Code_cat||'|'||Lib_cat, ' ') FROM categorie_client"))
                         ' The search leaves "Grossiste agréé" as the current record, making it
                         ' the one removed.
                         ca.RechTextBox.Text = "gross"
                         ca.supprimer_btn.PerformClick()
                         Assert.Equal("Détaillant", Requete("SELECT group_concat(Lib_cat) FROM categorie_client"))
                         ca.Close()
                         Assert.False(ca.Visible)
                         ' Each deletion asks one question containing "supprimer", so two
                         ' deletions give two messages.
                         Assert.Equal(2, p.Messages.Where(Function(m) m.Contains("supprimer")).Count())
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Une_nature_de_charge_refusee_reste_a_l_ecran_pour_etre_corrigee()
        SurUnFil(Sub()
                     NouvellesDonnees()
                     ' The existing "LO" code makes the first save of the new nature a duplicate.
                     Requete("INSERT INTO nature_charges (code_doc, libelle_doc) VALUES ('LO', 'Loyer')")
                     Using p As New Pilote()
                         DemarrageTests.Demarrer(p, "1990").D9.PerformClick()
                         Dim n = IxroRa.My.MyProject.Forms.Nature__des_Charges_Form
                         n.Nouveau_btn.PerformClick()
                         Saisir(n.Code_docTextBox, "Text", "LO")
                         Saisir(n.Libelle_docTextBox, "Text", "Location du dépôt")
                         n.enregistrer_btn.PerformClick()
                         ' After the refusal the typed label stays on screen, so only the code
                         ' needs correcting.
                         Assert.Equal("Location du dépôt", n.Libelle_docTextBox.Text)
                         Saisir(n.Code_docTextBox, "Text", "LD")
                         n.enregistrer_btn.PerformClick()
                         ' The inner ORDER BY fixes the group_concat order as LD before LO.
                         Assert.Equal("LD|Location du dépôt LO|Loyer", Requete("SELECT group_concat(code_doc||'|'||libelle_doc, ' ') FROM (SELECT * FROM nature_charges ORDER BY code_doc)"))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Le_listing_des_produits_s_imprime_par_famille_avec_les_articles_saisis()
        SurUnFil(Sub()
                     NouvellesDonnees()
                     ' Family 2 holds two articles and family 1 holds one, so each view of the
                     ' report has a different row count.
                     Requete("INSERT INTO famille_produit (idf_fam, Lib_fam) VALUES (2, 'Quincaillerie');" &
                             "INSERT INTO produit (idf_prod, ref_prod, libelle_prod, idf_fam, idf_um, mag_idf, pu_achat, pu_ht_gros, pu_ht_detail) VALUES " &
                             "(1, '00001', 'Clou de 8', 2, 1, 1, 60, 72, 90), (2, '00002', 'Vis de 6', 2, 1, 1, 10, 12, 15), (3, '00003', 'Ficelle', 1, 1, 1, 5, 6, 8);")
                     Using p As New Pilote()
                         Dim f = DemarrageTests.Demarrer(p, "1990")
                         Dim lu As New List(Of String)
                         p.Quand(Of Produit_Form)(Sub(x)
                                                      x.imp_listing_button.PerformClick()
                                                      x.fermer_btn.PerformClick()
                                                  End Sub)
                         ' The handlers are chained: bt1 opens the article form, its listing
                         ' button opens the print choice, and confirming that opens the report.
                         p.Quand(Of Imprimer_listing_Form)(Sub(x)
                                                               x.T.Checked = True
                                                               x.Button1.PerformClick()
                                                           End Sub)
                         p.Quand(Of Listing_produit_Form)(Sub(x)
                                                              Try
                                                                  ' It opens on the first family, then shows the chosen one, then all.
                                                                  Dim r = x.ReportViewer1.LocalReport
                                                                  ' The same BindingSource is read again after each
                                                                  ' filter, so the checks rely on the form filtering
                                                                  ' this object and not swapping in a new one.
                                                                  Dim lignes = CType(r.DataSources("liste_des_produits").Value, BindingSource)
                                                                  ' The report opens on the first family, which holds
                                                                  ' only "Ficelle", hence a count of 1.
                                                                  lu.Add(r.ReportEmbeddedResource & " " & lignes.Count)
                                                                  x.ComboBox1.SelectedValue = 2
                                                                  x.OK.PerformClick()
                                                                  ' Family 2 yields its two articles with their
                                                                  ' wholesale prices, 72 and 12.
                                                                  lu.Add(String.Join(" ", lignes.Cast(Of DataRowView).Select(Function(l) l("designation") & "/" & l("famille") & "/" & l("pu_ht_gros"))))
                                                                  x.Annuler.PerformClick()
                                                                  ' Annuler shows every article, giving 3, and the
                                                                  ' company source supplies the name printed on the
                                                                  ' report.
                                                                  lu.Add(lignes.Count & " " & CType(r.DataSources("societe").Value, BindingSource).Current("NOM"))
                                                              Catch ex As Exception
                                                                  lu.Add(ex.ToString())
                                                              Finally
                                                                  ' The report is closed in Finally so that the chain
                                                                  ' of modal forms unwinds even after a failure.
                                                                  x.Close()
                                                              End Try
                                                          End Sub)
                         f.bt1.PerformClick()
                         Assert.Equal({"IxroRa.Listing_Produit_Report.rdlc 1", "Clou de 8/Quincaillerie/72 Vis de 6/Quincaillerie/12", "3 SARL Renvora Distribution"}, lu.ToArray())
                     End Using
                 End Sub)
    End Sub

End Class
