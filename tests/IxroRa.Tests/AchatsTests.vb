''' <summary>Purchases: request, supplier order, goods receipt, return to the supplier.</summary>
Public Class AchatsTests

    ''' <summary>A supplier and two raw-material articles (store 2): 100 at 19 % VAT, 200 at 9 %.</summary>
    Private Const Donnees As String =
        "INSERT INTO fournisseur (idf_four, code_Four, nom_four) VALUES (1, 'F0001', 'Fournisseur Alpha');" &
        "INSERT INTO produit (idf_prod, ref_prod, libelle_prod, mag_idf, taux_tva, pu_achat, marge_g, marge_d, marge_dmgros, marge_rvd) VALUES " &
        "(1, 'P001', 'Farine 50kg', 2, 19, 100, 25, 50, 30, 40), (2, 'P002', 'Sucre 25kg', 2, 9, 200, 25, 50, 30, 40);"

    ''' <summary>A fresh dossier with the articles and this data, the supplier picker answered, the main window open.</summary>
    Private Shared Function Ouvrir(p As Pilote, Optional sql As String = "") As Demmarage_Form
        ' The extra SQL is appended to Donnees and runs after it, so it can refer to supplier 1
        ' and articles 1 and 2, change them, or add triggers.
        NouvellesDonnees()
        Requete(Donnees & sql)
        ' Registered before the main window starts, so the supplier picker that a new purchase bon
        ' brings up is answered with OK on whatever supplier it has selected; in most tests
        ' supplier 1 is the only one.
        p.Quand(Of Liste_des_Fournisseurs_Form)(Sub(l) l.OK_Button.PerformClick())
        Return DemarrageTests.Demarrer(p, "1990")
    End Function

    <Fact>
    Public Sub Le_bon_de_reception_entre_le_stock_le_prix_et_la_dette()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         ' The discount dialog gets 5, a percentage: 5 % of the 2 250 HT of both
                         ' lines (10 × 100 + 5 × 250) is the 112.5 checked after Button5.
                         p.Quand(Of Remise_Bon)(Sub(r)
                                                    r.TextBox3.Text = "5"
                                                    r.OK_Button.PerformClick()
                                                End Sub)
                         ' bt2 here and A1 in the other tests both bring up
                         ' Bon_de_Réception1_Form, which is then read through its default
                         ' instance.
                         Ouvrir(p).bt2.PerformClick()
                         Dim br = IxroRa.My.MyProject.Forms.Bon_de_Réception1_Form
                         ' Tab 1 is the entry side, with Nouveau, the search box and the detail
                         ' grid; the tests go back to tab 0 to search the list of bons.
                         br.TabControl1.SelectedIndex = 1
                         br.Nouveau_Button.PerformClick()
                         ' Articles are found by label here and by reference through TextBox8
                         ' below; each Button_Inserer click adds one detail line.
                         br.RechTextBox.Text = "Farine"
                         br.Button_Inserer.PerformClick()
                         ' A quantity the base refuses to save stays typed, and the next save takes it.
                         Requete("CREATE TRIGGER refus BEFORE UPDATE ON Mouvements_Detail BEGIN SELECT RAISE(ABORT, 'base occupée'); END")
                         Taper(br.MVT_detailDataGridView, "nbr_carton", "10")
                         Requete("DROP TRIGGER refus")
                         Assert.Contains("base occupée", String.Join("|", p.Messages))
                         ' The stock of 10 checked later for article 1 shows that this kept value
                         ' was written once the trigger was dropped.
                         Assert.Equal(10D, CDec(br.Mouvements_DetailBindingSource.Current("nbr_carton")))
                         br.TextBox8.Text = "P002"
                         br.Button_Inserer.PerformClick()
                         Taper(br.MVT_detailDataGridView, "nbr_carton", "5")
                         ' The typed 250 replaces Sucre's purchase price of 200, and validation
                         ' carries it into produit.
                         Taper(br.MVT_detailDataGridView, "prix_achat", "250")
                         br.Button5.PerformClick()
                         Assert.Equal(112.5D, CDec(br.remise_bontextbox.Text))
                         ' 2 440 = 2 250 HT − 112.5 discount + VAT taken on the undiscounted
                         ' lines: 1 000 × 19 % = 190 and 1 250 × 9 % = 112.5.
                         Assert.Equal(2440D, CDec(br.TextBox7.Text))
                         br.Valider_Button.PerformClick()
                         Assert.Equal(2440D, CDec(Requete("SELECT Total_Bon FROM Mouvements WHERE code_doc = 'BR'")))
                         Assert.Equal(250D, CDec(Requete("SELECT pu_achat FROM produit WHERE idf_prod = 2")))
                         ' Stock equals the quantities received: 10 for article 1, including the
                         ' value first refused, and 5 for article 2.
                         Assert.Equal(10L, Requete("SELECT Quantite_en_stock FROM Etat_stock_produits WHERE idf_prod = 1"))
                         Assert.Equal(5L, Requete("SELECT Quantite_en_stock FROM Etat_stock_produits WHERE idf_prod = 2"))
                         ' Supplier 1 has no other bon in this data, so its whole balance is this
                         ' one receipt.
                         Assert.Equal(2440D, CDec(Requete("SELECT solde_final FROM Etat_des_dettes_Global WHERE idf_four = 1")))
                     End Using
                 End Sub)
    End Sub

    ''' <summary>Two receipts of supplier 1: 000001 of the working day with both articles (2 280 TTC), 000002 of 15/12/2025.</summary>
    Private Const Receptions As String =
        "INSERT INTO Mouvements (mvt_idf, num_Bon, date_bon, code_doc, ex, idf_four, montant_remise, montant_timbre) VALUES " &
        "(1, '000001', date('now', 'localtime') || ' 00:00:00', 'BR', '26', 1, 0, 0), (2, '000002', '2025-12-15 00:00:00', 'BR', '26', 1, 0, 0);" &
        "INSERT INTO Mouvements_Detail (mvt_idf, code_doc, ex, idf_prod, libelle_prod, nbr_carton, prix_achat, taux_tva, taux_remise, colisage) VALUES " &
        "(1, 'BR', '26', 1, 'Farine 50kg', 10, 100, 19, 0, 1), (1, 'BR', '26', 2, 'Sucre 25kg', 5, 200, 9, 0, 1), (2, 'BR', '26', 1, 'Farine 50kg', 3, 100, 19, 0, 1);"

    <Fact>
    Public Sub Le_bon_de_reception_se_retrouve_par_numero_et_date_et_se_reimprime()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         ' Receptions give 000001 = 10 × 100 at 19 % plus 5 × 200 at 9 %, that is
                         ' 2 000 HT + 280 VAT = 2 280, and 000002 = 3 × 100 + 19 % = 357.
                         Ouvrir(p, Receptions).A1.PerformClick()
                         Dim br = IxroRa.My.MyProject.Forms.Bon_de_Réception1_Form
                         ' Each search box filters the list as it is typed. The number is cleared
                         ' below so that the date 15/12/2025 alone picks out 000002.
                         br.RechNBonTextBox.Text = "000001"
                         Assert.Equal(1, br.Liste_BRBindingSource.Count)
                         br.RechNBonTextBox.Text = ""
                         br.TextBox6.Text = "15/12/2025"
                         Assert.Equal(1, br.Liste_BRBindingSource.Count)
                         Assert.Equal("000002", br.Liste_BRBindingSource.Current("num_Bon"))
                         br.TextBox6.Text = ""
                         br.RechNBonTextBox.Text = "000001"
                         ' ToolStripButton6 loads the bon that is current in the list into the
                         ' entry side, together with its two detail lines.
                         br.ToolStripButton6.PerformClick()
                         Assert.Equal("000001", br.Num_BonTextBox.Text)
                         Assert.Equal(2, br.Mouvements_DetailBindingSource.Count)
                         br.Imp_BR.PerformClick()
                         ' The print form is read only after Pomper has let the pending window
                         ' work run.
                         Pomper()
                         Dim r = IxroRa.My.MyProject.Forms.Bon_reception_Form.ReportViewer1.LocalReport
                         Assert.Equal("IxroRa.Bon_reception_Report.rdlc", r.ReportEmbeddedResource)
                         ' Both data sources come from the same bon: mouvements holds its two
                         ' lines, and mvt_bis holds a row of totals whose net_achat is 2 280.
                         Assert.Equal(2, CType(r.DataSources("mouvements").Value, BindingSource).Count)
                         Assert.Equal(2280D, CType(r.DataSources("mvt_bis").Value, BindingSource).Current("net_achat"))
                         ' p1 carries the TTC total of 2 280 written out in words.
                         Assert.Contains("DEUX MILLE DEUX CENT  QUATRE VINGT DINAR", r.GetParameters()("p1").Values(0))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub L_etat_des_achats_par_produit_porte_sur_le_fournisseur_affiche()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         ' vu is filled inside the handler, before the state form is closed, so
                         ' the assertion can read what the form showed.
                         Dim vu = ""
                         p.Quand(Of Masque_Achats_Form)(Sub(m)
                                                            m.C2.Checked = True
                                                            m.Button1.PerformClick()
                                                        End Sub)
                         p.Quand(Of Etat_Achats_Fournisseur_Form)(Sub(x)
                                                                      x.Button1.PerformClick()
                                                                      vu = x.ComboBox1.Text & " " & x.Etat_des_AchatsBindingSource.Count
                                                                      x.Close()
                                                                  End Sub)
                         ' Supplier 2 has no receipts. The count of 2 is one row per article
                         ' bought from Alpha: Farine, received in both receipts, counts once, and
                         ' Sucre once.
                         Ouvrir(p, Receptions & "INSERT INTO fournisseur (idf_four, code_Four, nom_four) VALUES (2, 'F0002', 'Fournisseur Beta');").A5.PerformClick()
                         Assert.Equal("Fournisseur Alpha 2", vu)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub La_demande_d_achat_se_saisit_et_s_imprime()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Ouvrir(p).A7.PerformClick()
                         Dim da = IxroRa.My.MyProject.Forms.demande_Achat_Form
                         da.TabControl1.SelectedIndex = 1
                         da.Nouveau_Button.PerformClick()
                         da.RechTextBox.Text = "Farine"
                         da.Button_Inserer.PerformClick()
                         Taper(da.MVT_detailDataGridView, "nbr_carton", "12")
                         ' Enter in the search box inserts the article chosen in the list.
                         da.RechTextBox.Text = ""
                         ' Find gives the list position of article 2 (Sucre), and setting Position
                         ' makes it the current choice that Enter inserts.
                         da.Etat_Stock_MFBindingSource.Position = da.Etat_Stock_MFBindingSource.Find("idf_prod", 2)
                         ' OnKeyUp is protected, so it is reached through reflection to deliver an
                         ' Enter key-up to the search box.
                         GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(da.RechTextBox, {New KeyEventArgs(Keys.Enter)})
                         Taper(da.MVT_detailDataGridView, "nbr_carton", "4")
                         da.Valider_Button.PerformClick()
                         Assert.Equal("000001", Requete("SELECT num_Bon FROM Mouvements WHERE code_doc = 'DA'"))
                         ' idf_prod x quantity, joined in nl order, checks both lines and that the
                         ' line inserted with Enter came second.
                         Assert.Equal("1x12 2x4", Requete("SELECT group_concat(idf_prod || 'x' || CAST(nbr_carton AS INTEGER), ' ') FROM (SELECT * FROM Mouvements_Detail WHERE code_doc = 'DA' ORDER BY nl)"))
                         da.Imp_BR.PerformClick()
                         Pomper()
                         Dim r = IxroRa.My.MyProject.Forms.BS_Form.ReportViewer1.LocalReport
                         ' This printout goes through BS_Form, and p1 holds the document title
                         ' rather than an amount.
                         Assert.Equal("Demande Achat", r.GetParameters()("p1").Values(0))
                         Assert.Equal(2, CType(r.DataSources("mouvements").Value, BindingSource).Count)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub La_commande_fournisseur_de_deux_articles_s_imprime_avec_ses_totaux()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Ouvrir(p).A8.PerformClick()
                         Dim cf = IxroRa.My.MyProject.Forms.commande_fournisseur_Form
                         cf.TabControl1.SelectedIndex = 1
                         cf.Nouveau_Button.PerformClick()
                         cf.RechTextBox.Text = "Farine"
                         cf.Button_Inserer.PerformClick()
                         Taper(cf.MVT_detailDataGridView, "nbr_carton", "10")
                         cf.RechTextBox.Text = "Sucre"
                         cf.Button_Inserer.PerformClick()
                         Taper(cf.MVT_detailDataGridView, "nbr_carton", "5")
                         ' Farine 10 × 100 and Sucre 5 × 200, both at their purchase price, make
                         ' the 2 000 HT.
                         cf.Valider_Button.PerformClick()
                         ' Every line of an order is at 19 % VAT: 2 000 HT + 380.
                         Assert.Equal(2380D, CDec(Requete("SELECT Total_Bon FROM Mouvements WHERE code_doc = 'CF' AND idf_four = 1")))
                         ' Validating an order writes no Lignes_stock row, so stock is untouched.
                         Assert.Equal(0L, Requete("SELECT COUNT(*) FROM Lignes_stock"))
                         cf.Imp_BR.PerformClick()
                         Pomper()
                         Dim r = IxroRa.My.MyProject.Forms.Bon_commande_fournisseur_Form.ReportViewer1.LocalReport
                         Assert.Equal(2, CType(r.DataSources("mvt").Value, BindingSource).Count)
                         ' mvt_bis holds the totals row: Tot_achat before VAT and net_achat after
                         ' it.
                         Dim totaux = CType(r.DataSources("mvt_bis").Value, BindingSource).Current
                         Assert.Equal(2000D, totaux("Tot_achat"))
                         Assert.Equal(2380D, totaux("net_achat"))
                         Assert.Contains("DEUX MILLE TROIS CENT  QUATRE VINGT DINAR", r.GetParameters()("p1").Values(0))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Le_retour_fournisseur_baisse_le_stock_et_la_dette()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Ouvrir(p, Receptions).A2.PerformClick()
                         ' Before the return, the balance is 2 280 for 000001 plus 357 for 000002.
                         Assert.Equal(2637D, CDec(Requete("SELECT solde_final FROM Etat_des_dettes_Global WHERE idf_four = 1")))
                         Dim af = IxroRa.My.MyProject.Forms.Avoir_Fournisseur_Form
                         af.TabControl1.SelectedIndex = 1
                         af.Nouveau_Button.PerformClick()
                         af.RechTextBox.Text = "Farine"
                         af.Button_Inserer.PerformClick()
                         Taper(af.MVT_detailDataGridView, "nbr_carton", "1")
                         af.Valider_Button.PerformClick()
                         ' 13 Farine received in the two receipts, minus the 1 returned.
                         Assert.Equal(12L, Requete("SELECT Quantite_en_stock FROM Etat_stock_produits WHERE idf_prod = 1"))
                         ' A return line is at the purchase price, without VAT.
                         Assert.Equal(2537D, CDec(Requete("SELECT solde_final FROM Etat_des_dettes_Global WHERE idf_four = 1")))
                         ' The return prints through Bon_Retour_Four_Form, whose mouvements source
                         ' holds only the one line returned.
                         af.Imp_feuille_invButton.PerformClick()
                         Pomper()
                         Dim r = IxroRa.My.MyProject.Forms.Bon_Retour_Four_Form.ReportViewer1.LocalReport
                         Assert.Equal("IxroRa.Bon_Retour_Four_Report.rdlc", r.ReportEmbeddedResource)
                         Dim lignes = CType(r.DataSources("mouvements").Value, BindingSource)
                         Assert.Equal(1, lignes.Count)
                         Assert.Equal("Farine 50kg", lignes.Current("libelle_prod"))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Chaque_nouveau_bon_prend_le_numero_suivant_de_son_document()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         ' Seeded numbers in exercise 26 are DA 000001, CF 000041, BR 000007 and
                         ' AF 000001. The BR 000099 of exercise 25 is not counted, so BR goes on
                         ' from 000007 to 000008.
                         Dim f = Ouvrir(p, "INSERT INTO Mouvements (num_Bon, date_bon, code_doc, ex, idf_four) VALUES " &
                                        "('000001', '2025-12-15 00:00:00', 'DA', '26', NULL), ('000041', '2025-12-15 00:00:00', 'CF', '26', 1), " &
                                        "('000007', '2025-12-15 00:00:00', 'BR', '26', 1), ('000001', '2025-12-15 00:00:00', 'AF', '26', 1), ('000099', '2025-12-15 00:00:00', 'BR', '25', 1);")
                         ' A7, A8, A1 and A2 bring up the request, order, receipt and return
                         ' forms; each new bon takes the next number of its own code_doc.
                         f.A7.PerformClick()
                         Dim da = IxroRa.My.MyProject.Forms.demande_Achat_Form
                         da.TabControl1.SelectedIndex = 1
                         da.Nouveau_Button.PerformClick()
                         f.A8.PerformClick()
                         Dim cf = IxroRa.My.MyProject.Forms.commande_fournisseur_Form
                         cf.TabControl1.SelectedIndex = 1
                         cf.Nouveau_Button.PerformClick()
                         ' The Pilote answers each picker instance once: the next Nouveau gets a new one.
                         IxroRa.My.MyProject.Forms.Liste_des_Fournisseurs_Form = Nothing
                         f.A1.PerformClick()
                         Dim br = IxroRa.My.MyProject.Forms.Bon_de_Réception1_Form
                         br.TabControl1.SelectedIndex = 1
                         br.Nouveau_Button.PerformClick()
                         IxroRa.My.MyProject.Forms.Liste_des_Fournisseurs_Form = Nothing
                         f.A2.PerformClick()
                         Dim af = IxroRa.My.MyProject.Forms.Avoir_Fournisseur_Form
                         af.TabControl1.SelectedIndex = 1
                         af.Nouveau_Button.PerformClick()
                         ' The new bon is saved at once and stays the current one.
                         Assert.Equal({"000002", "000042", "000008", "000002"}, {da.Num_BonTextBox.Text, cf.Num_BonTextBox.Text, br.Num_BonTextBox.Text, af.Num_BonTextBox.Text})
                         ' The five seeded rows take mvt_idf 1 to 5, so ids above 5 are the four
                         ' bons created here.
                         Assert.Equal("DA000002 CF000042 BR000008 AF000002", Requete("SELECT group_concat(code_doc || num_Bon, ' ') FROM Mouvements WHERE mvt_idf > 5"))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Un_bon_de_reception_vide_est_refuse_puis_supprime()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Ouvrir(p).A1.PerformClick()
                         Dim br = IxroRa.My.MyProject.Forms.Bon_de_Réception1_Form
                         br.TabControl1.SelectedIndex = 1
                         br.Nouveau_Button.PerformClick()
                         ' Nouveau writes the still empty bon to Mouvements straight away.
                         Assert.Equal(1L, Requete("SELECT COUNT(*) FROM Mouvements WHERE code_doc = 'BR'"))
                         ' Yes is the answer to the delete question that follows the refusal.
                         p.Reponse = DialogResult.Yes
                         br.Valider_Button.PerformClick()
                         ' Messages containing "lancements" are left out; the rest must be exactly
                         ' the refusal and then the delete question.
                         Assert.Equal({"Attention, Impossible de valider un Bon vide !", "voulez vous supprimer cet enregistrement ! ATTENTION"}, p.Messages.Where(Function(m) Not m.Contains("lancements")))
                         ' Answering Yes removed the bon, so no row is left at all.
                         Assert.Equal(0L, Requete("SELECT COUNT(*) FROM Mouvements"))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Un_nouveau_bon_de_reception_que_la_base_refuse_reste_a_l_ecran()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         ' The trigger rejects every insert into Mouvements, so saving the new bon
                         ' fails.
                         Ouvrir(p, "CREATE TRIGGER refus BEFORE INSERT ON Mouvements BEGIN SELECT RAISE(ABORT, 'base occupée'); END;").A1.PerformClick()
                         Dim br = IxroRa.My.MyProject.Forms.Bon_de_Réception1_Form
                         br.TabControl1.SelectedIndex = 1
                         br.Nouveau_Button.PerformClick()
                         Assert.Contains("base occupée", String.Join("|", p.Messages))
                         ' The form keeps the number it gave, 000001, even though nothing was
                         ' saved.
                         Assert.Equal("000001", br.Num_BonTextBox.Text)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Un_exercice_cloture_refuse_les_nouveaux_bons_d_achat()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         ' With the exercise closed, each Nouveau below (receipt, order, return)
                         ' shows the refusal, and no supplier picker is opened.
                         Dim f = Ouvrir(p, "UPDATE Exercice SET cloture = 1;")
                         f.A1.PerformClick()
                         Dim br = IxroRa.My.MyProject.Forms.Bon_de_Réception1_Form
                         br.TabControl1.SelectedIndex = 1
                         br.Nouveau_Button.PerformClick()
                         f.A8.PerformClick()
                         Dim cf = IxroRa.My.MyProject.Forms.commande_fournisseur_Form
                         cf.TabControl1.SelectedIndex = 1
                         cf.Nouveau_Button.PerformClick()
                         f.A2.PerformClick()
                         Dim af = IxroRa.My.MyProject.Forms.Avoir_Fournisseur_Form
                         af.TabControl1.SelectedIndex = 1
                         af.Nouveau_Button.PerformClick()
                         ' There is one refusal per Nouveau, three in all, and no bon is written.
                         Assert.Equal(3, p.Messages.Where(Function(m) m = "Opération n’est pas Autorisée ! Exercice Cloturer").Count())
                         Assert.False(Application.OpenForms.OfType(Of Liste_des_Fournisseurs_Form).Any())
                         Assert.Equal(0L, Requete("SELECT COUNT(*) FROM Mouvements"))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Le_paiement_en_especes_ajoute_un_timbre_de_1_pourcent_plafonne_a_2500()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         ' Bon 000003 is 3 000 × 100 = 300 000 HT, plus 19 % = 357 000 TTC.
                         Ouvrir(p, Receptions & "INSERT INTO Mouvements (mvt_idf, num_Bon, date_bon, code_doc, ex, idf_four, montant_remise, montant_timbre) VALUES (3, '000003', '2026-01-01 00:00:00', 'BR', '26', 1, 0, 0);" &
                                "INSERT INTO Mouvements_Detail (mvt_idf, code_doc, ex, idf_prod, libelle_prod, nbr_carton, prix_achat, taux_tva, taux_remise, colisage) VALUES (3, 'BR', '26', 1, 'Farine 50kg', 3000, 100, 19, 0, 1);").A1.PerformClick()
                         Dim br = IxroRa.My.MyProject.Forms.Bon_de_Réception1_Form
                         For Each bon In {"000001", "000003"}
                             ' Each pass goes back to the list tab, loads the bon, opens it for
                             ' change and sets payment mode 1 before validating.
                             br.TabControl1.SelectedIndex = 0
                             br.RechNBonTextBox.Text = bon
                             br.ToolStripButton6.PerformClick()
                             br.Modifier_Button.PerformClick()
                             ' The mode is set through SelectedValue; mode 1 is the cash payment
                             ' of the test name.
                             Saisir(br.mp_ComboBox, "SelectedValue", 1)
                             br.Valider_Button.PerformClick()
                         Next
                         ' 1 % of 2 280; 1 % of 357 000 would be 3 570.
                         Assert.Equal(22.8D, CDec(Requete("SELECT montant_timbre FROM Mouvements WHERE mvt_idf = 1")))
                         Assert.Equal(2500D, CDec(Requete("SELECT montant_timbre FROM Mouvements WHERE mvt_idf = 3")))
                         ' Liste_BR adds the stamp to the bon's TTC: 2 280 + 22.8 = 2 302.8.
                         Assert.Equal(2302.8D, CDec(Requete("SELECT Total_Bon FROM Liste_BR WHERE mvt_idf = 1")))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Au_prix_moyen_pondere_la_reception_recalcule_le_cout_et_les_prix_de_vente()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         ' 20 in stock at 50; today's receipt, not yet validated, brings 10 at 80: (20 × 50 + 10 × 80) / 30 = 60.
                         Ouvrir(p, "UPDATE preferences SET pv_pachat = 0, pv_pmp = 1; UPDATE produit SET pu_achat = 50 WHERE idf_prod = 1;" &
                                "INSERT INTO Mouvements (mvt_idf, num_Bon, date_bon, code_doc, ex, idf_four, valider) VALUES " &
                                "(1, '000001', '2025-12-15 00:00:00', 'BR', '26', 1, 1), (2, '000002', date('now', 'localtime') || ' 00:00:00', 'BR', '26', 1, 0);" &
                                "INSERT INTO Mouvements_Detail (mvt_idf, code_doc, ex, idf_prod, nbr_carton, prix_achat, taux_tva, taux_remise) VALUES " &
                                "(1, 'BR', '26', 1, 20, 50, 19, 0), (2, 'BR', '26', 1, 10, 80, 19, 0);").A1.PerformClick()
                         Dim br = IxroRa.My.MyProject.Forms.Bon_de_Réception1_Form
                         ' 000002 is the bon not yet validated, and validating it with Yes to each
                         ' question brings the weighted-average update.
                         br.RechNBonTextBox.Text = "000002"
                         br.ToolStripButton6.PerformClick()
                         br.Modifier_Button.PerformClick()
                         p.Reponse = DialogResult.Yes
                         br.Valider_Button.PerformClick()
                         Assert.Equal(2, p.Messages.Where(Function(m) m.StartsWith("ATTENTION !!! Voulez vous Màj le Prix Moyen")).Count())
                         Assert.Equal(60D, CDec(Requete("SELECT pu_achat FROM produit WHERE idf_prod = 1")))
                         ' Selling prices are the cost plus each margin: 25 % gros, 50 % détail.
                         Assert.Equal(75D, CDec(Requete("SELECT pu_ht_gros FROM produit WHERE idf_prod = 1")))
                         ' 60 × 1.50 = 90, just as 60 × 1.25 gave the 75 above.
                         Assert.Equal(90D, CDec(Requete("SELECT pu_ht_detail FROM produit WHERE idf_prod = 1")))
                         ' Once the prices are written, the bon is marked as validated.
                         Assert.Equal(True, Requete("SELECT valider FROM Mouvements WHERE num_Bon = '000002'"))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Sans_droit_un_bon_d_un_autre_jour_ne_se_modifie_pas()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         ' Without gerant or modifier_Bon rights, only a bon of the working day
                         ' can be changed: 000002 is dated 15/12/2025, while 000001 is of today.
                         Ouvrir(p, Receptions & "UPDATE utilisateur SET gerant = 0, modifier_Bon = 0;").A1.PerformClick()
                         Dim br = IxroRa.My.MyProject.Forms.Bon_de_Réception1_Form
                         br.RechNBonTextBox.Text = "000002"
                         br.ToolStripButton6.PerformClick()
                         br.Modifier_Button.PerformClick()
                         Assert.Contains("Opération n'est pas autoriser ! contacter votre Gérant", p.Messages)
                         ' The refusal leaves the bon closed to change, so Valider stays disabled.
                         Assert.False(br.Valider_Button.Enabled)
                         br.TabControl1.SelectedIndex = 0
                         br.RechNBonTextBox.Text = "000001"
                         br.ToolStripButton6.PerformClick()
                         br.Modifier_Button.PerformClick()
                         Assert.True(br.Valider_Button.Enabled)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Retourner_un_article_sans_stock_demande_confirmation()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         ' Without receipts no article has stock, so inserting Farine into a
                         ' return asks for confirmation.
                         Ouvrir(p).A2.PerformClick()
                         Dim af = IxroRa.My.MyProject.Forms.Avoir_Fournisseur_Form
                         af.TabControl1.SelectedIndex = 1
                         af.Nouveau_Button.PerformClick()
                         af.RechTextBox.Text = "Farine"
                         ' No cancels the insertion and writes no line; the Yes below adds the
                         ' return line.
                         p.Reponse = DialogResult.No
                         af.Button_Inserer.PerformClick()
                         Assert.Contains("Stock insuffisant voulez-vous continuer Quand même ! ATTENTION", p.Messages)
                         Assert.Equal(0L, Requete("SELECT COUNT(*) FROM Mouvements_Detail"))
                         p.Reponse = DialogResult.Yes
                         af.Button_Inserer.PerformClick()
                         Assert.Equal(1L, Requete("SELECT COUNT(*) FROM Mouvements_Detail WHERE code_doc = 'AF'"))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Une_seconde_regularisation_garde_ses_lignes_et_laisse_la_premiere()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         ' Regularisation 000001 already holds Farine × 4, and the new bon must
                         ' not take or remove that line.
                         Ouvrir(p, "INSERT INTO Mouvements (mvt_idf, num_Bon, date_bon, code_doc, ex) VALUES (1, '000001', '2026-01-01 00:00:00', 'RS', '26');" &
                                "INSERT INTO Mouvements_Detail (mvt_idf, code_doc, ex, idf_prod, libelle_prod, nbr_carton, prix_achat, taux_tva, taux_remise, colisage) VALUES (1, 'RS', '26', 1, 'Farine 50kg', 4, 100, 0, 0, 1);").ST8.PerformClick()
                         Dim rs = IxroRa.My.MyProject.Forms.Bon_de_Equart_Stock_Form
                         rs.TabControl1.SelectedIndex = 1
                         rs.Nouveau_Button.PerformClick()
                         ' Each pair is an article id and a quantity; the negative quantity is
                         ' stored as typed, as the expected 2x-3 shows.
                         For Each l In {({1, 2}), ({2, -3})}
                             rs.Produit_matiereBindingSource.Position = rs.Produit_matiereBindingSource.Find("idf_prod", l(0))
                             rs.Button_Inserer.PerformClick()
                             Taper(rs.MVT_detailDataGridView, "nbr_carton", l(1).ToString)
                         Next
                         rs.Valider_Button.PerformClick()
                         ' Lines are joined in nl order, so the line of 000001 comes first,
                         ' followed by the two lines of 000002.
                         Assert.Equal("000001:1x4 000002:1x2 000002:2x-3", Requete("SELECT group_concat(num_Bon || ':' || idf_prod || 'x' || CAST(nbr_carton AS INTEGER), ' ') FROM " &
                                      "(SELECT m.num_Bon, d.idf_prod, d.nbr_carton FROM Mouvements m JOIN Mouvements_Detail d ON d.mvt_idf = m.mvt_idf WHERE m.code_doc = 'RS' ORDER BY d.nl)"))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Un_bon_de_reception_sans_date_de_facture_ni_de_commande_se_ferme()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Ouvrir(p).A1.PerformClick()
                         Dim br = IxroRa.My.MyProject.Forms.Bon_de_Réception1_Form
                         br.TabControl1.SelectedIndex = 1
                         br.Nouveau_Button.PerformClick()
                         br.RechTextBox.Text = "Farine"
                         br.Button_Inserer.PerformClick()
                         Taper(br.MVT_detailDataGridView, "nbr_carton", "10")
                         ' Neither an invoice date nor an order was given, yet validation still
                         ' saves the bon.
                         br.Valider_Button.PerformClick()
                         br.Close()
                         Pomper()
                         ' The form closed without holding the user back on the missing dates.
                         Assert.False(br.Visible)
                         ' 10 × 100 = 1 000 HT, plus 19 % = 1 190, saved with Date_Fact_Achat left
                         ' NULL.
                         Assert.Equal(1190D, CDec(Requete("SELECT Total_Bon FROM Mouvements WHERE code_doc = 'BR' AND Date_Fact_Achat IS NULL")))
                     End Using
                 End Sub)
    End Sub
End Class
