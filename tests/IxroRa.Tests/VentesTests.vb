Imports System.Reflection
Imports IxroRa.My

''' <summary>Sales: client order, delivery note and its prints, counter and detail sales.</summary>
Public Class VentesTests

    ''' <summary>A client without credit limit and two articles in stock: 50 at 100 (detail 120), 30 at 50 (detail 60).</summary>
    Private Const Donnees As String =
        "INSERT INTO client (idf_client, code_client, nom_client, adresse_client, tel_client, Idf_cat, exoneration_tva, credit_max) VALUES (1, 'C001', 'Client Alpha', 'Rue 1', '0555', 1, 0, 0);" &
        "INSERT INTO produit (idf_prod, ref_prod, libelle_prod, idf_um, colisage, taux_tva, pu_achat, pu_ht_gros, pu_ht_detail, blocage) VALUES (1, 'P001', 'Article Un', 1, 1, 19, 80, 100, 120, 0), (2, 'P002', 'Article Deux', 1, 1, 19, 40, 50, 60, 0);" &
        "INSERT INTO Mouvements (mvt_idf, num_Bon, date_bon, code_doc, ex, valider) VALUES (1, '000001', '2026-01-01 00:00:00', 'ID', '26', 1);" &
        "INSERT INTO Mouvements_Detail (mvt_idf, code_doc, ex, nbr_carton, nbr_unite, idf_prod, colisage, libelle_prod, taux_remise, taux_tva, prix_achat, prix_vente) VALUES (1, 'ID', '26', 50, 0, 1, 1, 'Article Un', 0, 0, 80, 0), (1, 'ID', '26', 30, 0, 2, 1, 'Article Deux', 0, 0, 40, 0);"

    ''' <summary>A fresh dossier with this data, the client picker answered, the main window open.</summary>
    Private Shared Function Ouvrir(p As Pilote, Optional sql As String = Donnees) As Demmarage_Form
        ' Each test starts from a fresh dossier.
        NouvellesDonnees()
        ' An empty string skips seeding entirely and leaves a dossier with no clients.
        If sql <> "" Then Requete(sql)
        ' Registered before start-up so that any client picker opened later is confirmed on its
        ' current row.
        p.Quand(Of Liste_des_clients_Form)(Sub(l) l.OK_Button.PerformClick())
        Return DemarrageTests.Demarrer(p, "1990")
    End Function

    ''' <summary>Picks an article in the stock list of a sales form, inserts it and types its quantity in the lines grid.</summary>
    Private Shared Sub Inserer(f As Form, stock As BindingSource, lignes As BindingSource, idf_prod As Integer, qte As Double)
        ' Selecting the stock row decides which article the insert handler takes.
        stock.Position = stock.Find("idf_prod", idf_prod)
        Clic(f, "Button_Inserer_Click")
        ' Several grids may share this name, so the one bound to the given lines source is chosen.
        ' The quantity goes into nbr_carton as text in the current culture.
        Taper(f.Controls.Find("Mouvements_DetailDataGridView", True).Cast(Of DataGridView).First(Function(x) x.DataSource Is lignes), "nbr_carton", qte.ToString())
    End Sub

    <Fact>
    Public Sub La_commande_client_se_totalise_compte_active_et_s_imprime()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         ' A second client is added so the order can be moved to it before
                         ' validation.
                         Dim f = Ouvrir(p, Donnees & "INSERT INTO client (idf_client, code_client, nom_client, Idf_cat, exoneration_tva, credit_max) VALUES (2, 'C002', 'Client Beta', 1, 0, 0);")
                         f.v1.PerformClick()
                         Dim cc = MyProject.Forms.commande_client_Form
                         Nouveau(cc.TabControl1, cc.Nouveau_Button)
                         ' 5 of article 1 and 3 of article 2 are added, priced at wholesale.
                         Inserer(cc, cc.EtatStockPFBindingSource, cc.Mouvements_DetailBindingSource, 1, 5)
                         Inserer(cc, cc.EtatStockPFBindingSource, cc.Mouvements_DetailBindingSource, 2, 3)
                         ' The client changed before any Sauvegarder: the quantities typed are kept.
                         p.Quand(Of Liste_des_clients_Form)(Sub(l)
                                                                 l.Liste_des_clientsBindingSource.Position = l.Liste_des_clientsBindingSource.Find("idf_client", 2)
                                                                 l.OK_Button.PerformClick()
                                                             End Sub)
                         Clic(cc, "PictureBox2_Click")
                         cc.Valider_Button.PerformClick()
                         Assert.Equal(2L, Requete("SELECT idf_client FROM Mouvements WHERE code_doc = 'CC'"))
                         ' 5 × 100 + 3 × 50 = 650 at wholesale prices, with the lines kept across
                         ' the client change.
                         Assert.Equal(650D, CDec(Requete("SELECT Total_Bon FROM Mouvements WHERE code_doc = 'CC'")))
                         ' The main window counts the validated order as one active order.
                         Assert.Contains("IL Y' a :  1  Commandes Active (s)", f.cmd_actives_Label.Text)
                         cc.Imp_feuille_invButton.PerformClick()
                         ' Lets the report form load before its data is read; both lines are
                         ' printed.
                         Application.DoEvents()
                         Assert.Equal(2, MyProject.Forms.cmd_client_Form.Mouvements_rapportBindingSource.Count)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Le_bon_de_livraison_tire_de_la_commande_se_valide_sort_le_stock_et_charge_le_client()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         ' An active order for client 1 dated today: validated, not delivered,
                         ' 650.
                         Dim f = Ouvrir(p, Donnees &
                             "INSERT INTO Mouvements (mvt_idf, num_Bon, date_bon, code_doc, ex, idf_client, valider, livrer, Total_Bon) VALUES (2, '000001', datetime(date('now', 'localtime')), 'CC', '26', 1, 1, 0, 650);" &
                             "INSERT INTO Mouvements_Detail (mvt_idf, code_doc, ex, nbr_carton, nbr_unite, idf_prod, colisage, libelle_prod, taux_remise, taux_tva, prix_achat, prix_vente) VALUES (2, 'CC', '26', 5, 0, 1, 1, 'Article Un', 0, 0, 80, 100), (2, 'CC', '26', 3, 0, 2, 1, 'Article Deux', 0, 0, 40, 50);")
                         ' The order picker is confirmed on its current row, the only order.
                         p.Quand(Of Liste_CC_Form)(Sub(l) l.OK_Button.PerformClick())
                         f.bt5.PerformClick()
                         Dim bl = MyProject.Forms.Bon_de_Livraison_Form
                         Nouveau(bl.TabControl1, bl.Nouveau_Button)
                         bl.choix_cc_Button.PerformClick()
                         Assert.Equal(2, bl.Mouvements_DetailBindingSource.Count)
                         ' Once the order has been drawn into the BL, no order remains active.
                         Assert.Equal(0L, Requete("SELECT COUNT(*) FROM commandes_actives"))
                         bl.Valider_Button.PerformClick()
                         Assert.Equal(650D, CDec(Requete("SELECT Total_Bon FROM Mouvements WHERE code_doc = 'BL' AND valider = 1")))
                         ' Validating the BL opens the client payment form.
                         Assert.True(MyProject.Forms.Reglement_Client_Form.Visible)
                         ' 50 − 5 = 45 and 30 − 3 = 27 after the BL is validated.
                         Assert.Equal(45D, CDec(Requete("SELECT Quantite_en_stock FROM Etat_Stock_PF WHERE idf_prod = 1")))
                         Assert.Equal(27D, CDec(Requete("SELECT Quantite_en_stock FROM Etat_Stock_PF WHERE idf_prod = 2")))
                         ' The client now owes the full 650.
                         Assert.Equal(650D, CDec(Requete("SELECT solde_final FROM Etat_des_creances_global WHERE idf_client = 1")))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Le_bon_de_livraison_change_de_client_et_se_valide_sans_modifier()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Ouvrir(p, Donnees & "INSERT INTO client (idf_client, code_client, nom_client, Idf_cat, exoneration_tva, credit_max) VALUES (2, 'C002', 'Client Beta', 1, 0, 0);")
                         f.bt5.PerformClick()
                         Dim bl = MyProject.Forms.Bon_de_Livraison_Form
                         Nouveau(bl.TabControl1, bl.Nouveau_Button)
                         Inserer(bl, bl.Etat_Stock_PFBindingSource, bl.Mouvements_DetailBindingSource, 1, 5)
                         ' The lines are saved before the client is changed.
                         bl.sauv_lignes_Button.PerformClick()
                         p.Quand(Of Liste_des_clients_Form)(Sub(l)
                                                                 l.Liste_des_clientsBindingSource.Position = l.Liste_des_clientsBindingSource.Find("idf_client", 2)
                                                                 l.OK_Button.PerformClick()
                                                             End Sub)
                         Clic(bl, "PictureBox2_Click")
                         bl.Valider_Button.PerformClick()
                         Assert.Equal(2L, Requete("SELECT idf_client FROM Mouvements WHERE code_doc = 'BL'"))
                         Assert.NotEqual(0L, CLng(Requete("SELECT valider FROM Mouvements WHERE code_doc = 'BL'")))
                         ' 5 × 100 = 500 kept under client 2.
                         Assert.Equal(500D, CDec(Requete("SELECT Total_Bon FROM Mouvements WHERE code_doc = 'BL'")))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub La_recherche_d_article_des_ventes_filtre_par_libelle_ou_reference()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Ouvrir(p)
                         f.bt5.PerformClick()
                         Dim bl = MyProject.Forms.Bon_de_Livraison_Form
                         Nouveau(bl.TabControl1, bl.Nouveau_Button)
                         ' Each form is searched a different way: the BL by label "Deux", the
                         ' counter sale by reference "P002", the detail sale by lowercase "deux".
                         ' All three narrow to article 2.
                         bl.RechTextBox.Text = "Deux"
                         f.v3.PerformClick()
                         MyProject.Forms.Bon_de_Caisse_Form.RechTextBox.Text = "P002"
                         f.bellenix.PerformClick()
                         MyProject.Forms.ventes_detail_Form.RechTextBox.Text = "deux"
                         For Each b In {bl.Etat_Stock_PFBindingSource, MyProject.Forms.Bon_de_Caisse_Form.Etat_Stock_PFBindingSource, MyProject.Forms.ventes_detail_Form.Etat_Stock_PFBindingSource}
                             Assert.Equal(1, b.Count)
                             Assert.Equal(2, b.Current("idf_prod"))
                         Next
                     End Using
                 End Sub)
    End Sub

    ''' <summary>A validated delivery note of 650 for the client (5 × 100 + 3 × 50), dated today.</summary>
    Private Const UnBL As String = Donnees &
        "INSERT INTO Mouvements (mvt_idf, num_Bon, date_bon, code_doc, ex, idf_client, valider, livrer, Total_Bon, idf_user) VALUES (2, '000001', datetime(date('now', 'localtime')), 'BL', '26', 1, 1, 0, 650, 1);" &
        "INSERT INTO Mouvements_Detail (mvt_idf, code_doc, ex, nbr_carton, nbr_unite, idf_prod, colisage, libelle_prod, taux_remise, taux_tva, prix_achat, prix_vente) VALUES (2, 'BL', '26', 5, 0, 1, 1, 'Article Un', 0, 0, 80, 100), (2, 'BL', '26', 3, 0, 2, 1, 'Article Deux', 0, 0, 40, 50);"

    <Fact>
    Public Sub Le_chauffeur_livre_le_bon_et_chaque_format_imprime_le_montant_en_lettres()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Ouvrir(p, UnBL)
                         f.bt5.PerformClick()
                         Dim bl = MyProject.Forms.Bon_de_Livraison_Form
                         ' Switches to the list tab and lets it load before picking BL mvt 2.
                         bl.TabControl1.SelectedIndex = 1
                         Application.DoEvents()
                         bl.MouvementsBindingSource.Position = bl.MouvementsBindingSource.Find("mvt_idf", 2)
                         ' The driver dialog is answered with a name. This saves a chauffeur row
                         ' and marks the BL delivered.
                         p.Quand(Of Identifier_Chauffeur_Form)(Sub(c)
                                                                    c.Nom_chauffeurTextBox.Text = "Ali"
                                                                    c.OK_Button.PerformClick()
                                                                End Sub)
                         Clic(bl, "identif_chauffeur_Click")
                         Assert.Equal(1L, Requete("SELECT COUNT(*) FROM chauffeur"))
                         Assert.NotEqual(0L, CLng(Requete("SELECT livrer FROM Mouvements WHERE code_doc = 'BL'")))
                         ' Each preference setting sends the print to one of the three forms read
                         ' below, so all three get printed.
                         For Each pref In {"identif_chauff = 1", "identif_chauff = 0, format_trois = 1", "identif_chauff = 0, format_trois = 0"}
                             Requete("UPDATE preferences SET " & pref)
                             ' The form's own preferences table is refilled, so each print sees
                             ' the setting just written.
                             bl.PreferencesTableAdapter.Fill(bl.Renvora2017DataSet.preferences)
                             bl.Imp_BL.PerformClick()
                             Application.DoEvents()
                         Next
                         Dim v1 = MyProject.Forms.Bon_Livraison_avec_chauff_Form
                         Dim v2 = MyProject.Forms.Bon_Livraison_Form
                         Dim v3 = MyProject.Forms.Bon_Livraison_sansSoldeForm
                         Assert.Equal(1, v1.ChauffeurBindingSource.Count)
                         ' Each format prints both lines of the BL.
                         Assert.Equal({2, 2, 2}, {v1.Mouvements_rapportBindingSource.Count, v2.Mouvements_rapportBindingSource.Count, v3.Mouvements_rapportBindingSource.Count})
                         For Each rv In {v1.ReportViewer1, v2.ReportViewer1, v3.ReportViewer1}
                             ' The amount in words begins with 650.
                             Assert.StartsWith("SIX CENT  CINQUANTE DINARS", rv.LocalReport.GetParameters()("p1").Values(0))
                         Next
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub La_vente_comptoir_sort_le_stock_et_imprime_son_ticket()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Ouvrir(p)
                         f.v3.PerformClick()
                         Dim bc = MyProject.Forms.Bon_de_Caisse_Form
                         Nouveau(bc.TabControl1, bc.Nouveau_Button)
                         ' 2 of article 2, which sells at 60.
                         Inserer(bc, bc.Etat_Stock_PFBindingSource, bc.Mouvements_DetailBindingSource, 2, 2)
                         bc.sauv_lignes_Button.PerformClick()
                         bc.Valider_Button.PerformClick()
                         ' Counter sales use the detail price: 2 × 60 = 120.
                         Assert.Equal(120D, CDec(Requete("SELECT Total_Bon FROM Mouvements WHERE code_doc = 'BC'")))
                         ' 30 − 2 = 28.
                         Assert.Equal(28D, CDec(Requete("SELECT Quantite_en_stock FROM Etat_Stock_PF WHERE idf_prod = 2")))
                         bc.Button3.PerformClick()
                         Application.DoEvents()
                         Assert.Equal(1, MyProject.Forms.Ticket_Form.Mouvements_rapportBindingSource.Count)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Un_ticket_cherche_par_numero_s_affiche_et_la_fenetre_se_ferme()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Ouvrir(p, Donnees & "INSERT INTO Mouvements (mvt_idf, num_Bon, date_bon, code_doc, ex, valider, Total_Bon, idf_user) VALUES " &
                                        "(2, '000001', datetime(date('now', 'localtime')), 'BC', '26', 1, 120, 1), (3, '000002', datetime(date('now', 'localtime')), 'BC', '26', 1, 60, 1);")
                         f.v3.PerformClick()
                         Dim bc = MyProject.Forms.Bon_de_Caisse_Form
                         ' From the last ticket of the list, the search leaves only the first one.
                         bc.MouvementsBindingSource.Position = 1
                         ' Typing the number filters the list to ticket 000001 and moves the form
                         ' onto it.
                         bc.RechNBonTextBox.Text = "000001"
                         Assert.Equal(1, bc.MouvementsBindingSource.Count)
                         Assert.Equal("000001", bc.Num_BonTextBox.Text)
                         bc.Close()
                         ' Processes the pending close before checking visibility.
                         Pomper()
                         Assert.False(bc.Visible)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub La_vente_au_detail_en_especes_imprime_sa_facture()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Ouvrir(p)
                         f.bellenix.PerformClick()
                         Dim vd = MyProject.Forms.ventes_detail_Form
                         Nouveau(vd.TabControl1, vd.Nouveau_Button)
                         Inserer(vd, vd.Etat_Stock_PFBindingSource, vd.Mouvements_DetailBindingSource, 1, 1)
                         vd.sauv_lignes_Button.PerformClick()
                         ' Payment in cash (mode 1) before validation.
                         vd.mp_ComboBox.SelectedValue = 1
                         vd.Valider_Button.PerformClick()
                         ' One article 1 at its detail price of 120.
                         Assert.Equal(120D, CDec(Requete("SELECT Total_Bon FROM Mouvements WHERE code_doc = 'VD'")))
                         ' 50 − 1 = 49.
                         Assert.Equal(49D, CDec(Requete("SELECT Quantite_en_stock FROM Etat_Stock_PF WHERE idf_prod = 1")))
                         vd.Imp_BC.PerformClick()
                         Application.DoEvents()
                         Dim fd = MyProject.Forms.Facture_Detail_Form
                         Assert.Equal(1, fd.Mouvements_rapportBindingSource.Count)
                         ' The invoice's p1 parameter must hold text.
                         Assert.False(String.IsNullOrEmpty(fd.ReportViewer1.LocalReport.GetParameters()("p1").Values(0)))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Sans_client_une_commande_est_refusee()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         ' With no data seeded there is no client, so starting a new order is
                         ' refused.
                         Ouvrir(p, "").bt6.PerformClick()
                         Dim cc = MyProject.Forms.commande_client_Form
                         Nouveau(cc.TabControl1, cc.Nouveau_Button)
                         Assert.Contains("Ajouter au moin un Client !", p.Messages)
                         Assert.Equal(0L, Requete("SELECT COUNT(*) FROM Mouvements WHERE code_doc = 'CC'"))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Un_article_sans_stock_demande_confirmation_et_un_bon_vide_est_refuse()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         ' Article 3 has no stock movement, so it has no quantity in stock.
                         Dim f = Ouvrir(p, Donnees & "INSERT INTO produit (idf_prod, ref_prod, libelle_prod, pu_ht_gros, pu_ht_detail, blocage) VALUES (3, 'P003', 'Sans stock', 10, 12, 0);")
                         f.bt5.PerformClick()
                         Dim bl = MyProject.Forms.Bon_de_Livraison_Form
                         Nouveau(bl.TabControl1, bl.Nouveau_Button)
                         ' Declining the stock warning leaves the line out.
                         p.Reponse = DialogResult.No
                         bl.Etat_Stock_PFBindingSource.Position = bl.Etat_Stock_PFBindingSource.Find("idf_prod", 3)
                         bl.Button_Inserer.PerformClick()
                         Assert.Contains("Stock insuffisant voulez-vous continuer Quand même ! ATTENTION", p.Messages)
                         Assert.Equal(0, bl.Mouvements_DetailBindingSource.Count)
                         ' Yes is set for any question that validation asks, yet an empty note is
                         ' still refused.
                         p.Reponse = DialogResult.Yes
                         bl.Valider_Button.PerformClick()
                         Assert.Contains("Attention, Impossible de valider un Bon vide !", p.Messages)
                         Assert.Equal(0L, Requete("SELECT COUNT(*) FROM Mouvements WHERE code_doc = 'BL' AND valider = 1"))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Le_bon_de_livraison_se_ferme_apres_nouveau()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Ouvrir(p).bt5.PerformClick()
                         Dim bl = MyProject.Forms.Bon_de_Livraison_Form
                         Nouveau(bl.TabControl1, bl.Nouveau_Button)
                         ' Closing right after Nouveau must not be blocked by the unsaved new
                         ' note.
                         bl.Close()
                         Pomper()
                         Assert.False(bl.Visible)
                     End Using
                 End Sub)
    End Sub
End Class
