Imports System.Reflection
Imports IxroRa.My

''' <summary>Sales (area D2): client return, proforma and provisional invoices, and their prints.</summary>
Public Class RetoursProformaTests

    ''' <summary>A client (prices "gros"), two articles at 19 % VAT with 50 and 30 in stock, and a
    ''' delivery note of today to the client: 5 × 119 and 3 × 59.5 (TTC), 773.5 owed; an earlier
    ''' (empty) return, proforma and provisional invoice, numbered 000001.</summary>
    Private Const Donnees As String =
        "INSERT INTO client (idf_client, code_client, nom_client, adresse_client, tel_client, Idf_cat, exoneration_tva, credit_max) VALUES (1, 'C001', 'Client Alpha', 'Rue 1', '0555', 1, 0, 0);" &
        "INSERT INTO produit (idf_prod, ref_prod, libelle_prod, idf_um, colisage, taux_tva, pu_achat, pu_ht_gros, pu_ht_detail, blocage) VALUES (1, 'P001', 'Article Un', 1, 1, 19, 80, 100, 120, 0), (2, 'P002', 'Article Deux', 1, 1, 19, 40, 50, 60, 0);" &
        "INSERT INTO Mouvements (mvt_idf, num_Bon, date_bon, code_doc, ex, valider) VALUES (1, '000001', '2026-01-01 00:00:00', 'ID', '26', 1);" &
        "INSERT INTO Mouvements_Detail (mvt_idf, code_doc, ex, nbr_carton, nbr_unite, idf_prod, colisage, libelle_prod, taux_remise, taux_tva, prix_achat, prix_vente) VALUES (1, 'ID', '26', 50, 0, 1, 1, 'Article Un', 0, 0, 80, 0), (1, 'ID', '26', 30, 0, 2, 1, 'Article Deux', 0, 0, 40, 0);" &
        "INSERT INTO Mouvements (mvt_idf, num_Bon, date_bon, code_doc, ex, idf_client, valider, livrer, Total_Bon, idf_user) VALUES (2, '000001', datetime(date('now', 'localtime')), 'BL', '26', 1, 1, 0, 773.5, 1);" &
        "INSERT INTO Mouvements_Detail (mvt_idf, code_doc, ex, nbr_carton, nbr_unite, idf_prod, colisage, libelle_prod, taux_remise, taux_tva, prix_achat, prix_vente) VALUES (2, 'BL', '26', 5, 0, 1, 1, 'Article Un', 0, 0, 80, 119), (2, 'BL', '26', 3, 0, 2, 1, 'Article Deux', 0, 0, 40, 59.5);" &
        "INSERT INTO Mouvements (mvt_idf, num_Bon, date_bon, code_doc, ex, idf_client, idf_mp) VALUES (3, '000001', '2026-01-01 00:00:00', 'AC', '26', 1, 3), (4, '000001', '2026-01-01 00:00:00', 'FP', '26', 1, 3), (5, '000001', '2026-01-01 00:00:00', 'FR', '26', 1, 3);"

    ''' <summary>A fresh dossier with the data, the client and BL pickers answered OK, the main window open.</summary>
    Private Shared Function Ouvrir(p As Pilote) As Demmarage_Form
        ' Resets the data folder first, so that Requete below writes to the fresh company database
        ' that NouvellesDonnees has just made current. From then on, the seed rows fix every
        ' figure the tests assert.
        NouvellesDonnees()
        ' The whole seed goes in one call. The ID movement puts 50 and 30 in and the BL takes 5
        ' and 3 out, so the stock reads 45 and 27, and the client owes 5 × 119 + 3 × 59.5 = 773.5.
        Requete(Donnees)
        ' Registered before the main window opens, so whenever a form shows the client or BL
        ' picker, the pilot accepts its current row with OK instead of leaving the test blocked on
        ' a modal dialog.
        p.Quand(Of Liste_des_clients_Form)(Sub(l) l.OK_Button.PerformClick())
        p.Quand(Of Liste_Bl_Form)(Sub(l) l.OK_Button.PerformClick())
        Return DemarrageTests.Demarrer(p, "1990")
    End Function

    ''' <summary>
    ''' Reads the program's stock view rather than summing movements. With the seed, product 1 gives
    ''' 45 and product 2 gives 27.
    ''' </summary>
    Private Shared Function Stock(idf As Integer) As Decimal
        Return CDec(Requete("SELECT Quantite_en_stock FROM Etat_stock_produits WHERE idf_prod = " & idf))
    End Function

    ''' <summary>
    ''' Balance of client 1 is initial balance plus sales minus payments minus returns. The seed has
    ''' no payment or return, so it starts at the BL total, 773.5.
    ''' </summary>
    Private Shared Function Solde() As Decimal
        Return CDec(Requete("SELECT solde_initial + tot_ventes - total_reg - tot_montant_retour FROM Soldes_clients WHERE idf_client = 1"))
    End Function

    <Fact>
    Public Sub Le_retour_client_rentre_le_stock_baisse_le_solde_et_s_imprime()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Ouvrir(p)
                         Assert.Equal(45D, Stock(1))
                         Assert.Equal(773.5D, Solde())
                         ' v5 opens the client-return form. Once the pickers are answered OK, the
                         ' new return lists the two lines of the seeded BL.
                         f.v5.PerformClick()
                         Dim ac = MyProject.Forms.Avoir_client_Form
                         Nouveau(ac.TabControl1, ac.Nouveau_Button)
                         Assert.Equal(2, ac.Detail_BLBindingSource.Count)
                         ' Position 0 is the Article Un line: the asserts below see product 1 rise
                         ' by 2 and a total of 2 × 119.
                         ac.Detail_BLBindingSource.Position = 0
                         ' The grid's double-click handler takes the current BL line into the
                         ' return. No PerformClick exists for a double-click, hence the reflective
                         ' call.
                         Clic(ac, "DataGridView1_DoubleClick")
                         ' Cuts the returned quantity from the 5 delivered to 2 cartons; EndEdit
                         ' commits it to the row before the lines are saved.
                         ac.Mouvements_DetailBindingSource.Current("nbr_carton") = 2
                         ac.Mouvements_DetailBindingSource.EndEdit()
                         ac.sauv_lignes_Button.PerformClick()
                         ' Validation is what moves stock and balance: 45 + 2 = 47 in stock and
                         ' 773.5 − 2 × 119 = 535.5 owed. The return is numbered 000002 because the
                         ' seed already holds AC 000001.
                         ac.Valider_Button.PerformClick()
                         Assert.Equal(47D, Stock(1))
                         Assert.Equal(535.5D, Solde())
                         Assert.Equal(238D, CDec(Requete("SELECT Total_Bon FROM Mouvements WHERE code_doc = 'AC' AND num_Bon = '000002'")))
                         ' Printing fills Bon_Retour_client_Form, and DoEvents lets it load before
                         ' its report source is read. That source must hold the one returned line
                         ' with quantity 2.
                         ac.Imp_RC.PerformClick()
                         Application.DoEvents()
                         Dim bon = MyProject.Forms.Bon_Retour_client_Form
                         Assert.Equal(1, bon.Mouvements_rapportBindingSource.Count)
                         Assert.Equal(2D, CDec(bon.Mouvements_rapportBindingSource.Current("qte")))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub La_proforma_se_totalise_s_imprime_et_ne_touche_ni_stock_ni_solde()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Ouvrir(p)
                         f.v6.PerformClick()
                         Dim fp = MyProject.Forms.Proforma_Facture_Form
                         Nouveau(fp.TabControl1, fp.Nouveau_Button)
                         ' Each pair is product id and cartons: 4 × 119 + 2 × 59.5 = 476 + 119 =
                         ' 595 TTC, which is 500 HT (4 × 100 + 2 × 50) plus 95 VAT.
                         For Each l In {({1, 4}), ({2, 2})}
                             ' Find gives the product's row index in the stock list, so
                             ' Button_Inserer adds that product as a new detail line, whose
                             ' cartons are then set.
                             fp.Etat_Stock_PFBindingSource.Position = fp.Etat_Stock_PFBindingSource.Find("idf_prod", l(0))
                             fp.Button_Inserer.PerformClick()
                             fp.Mouvements_DetailBindingSource.Current("nbr_carton") = l(1)
                             fp.Mouvements_DetailBindingSource.EndEdit()
                         Next
                         fp.sauv_lignes_Button.PerformClick()
                         fp.Valider_Button.PerformClick()
                         ' The proforma follows the seeded FP 000001, and neither the stock nor
                         ' the 773.5 balance moves.
                         Assert.Equal(595D, CDec(Requete("SELECT Total_Bon FROM Mouvements WHERE code_doc = 'FP' AND num_Bon = '000002'")))
                         Assert.Equal(45D, Stock(1))
                         Assert.Equal(27D, Stock(2))
                         Assert.Equal(773.5D, Solde())
                         fp.Imp_feuille_invButton.PerformClick()
                         Application.DoEvents()
                         Dim imp = MyProject.Forms.Proforma_Form
                         Assert.Equal(2, imp.Mouvements_rapportBindingSource.Count)
                         ' p1 carries the total in words; only its start, 595 written in French,
                         ' is checked.
                         Assert.StartsWith("CINQ CENT  QUATRE VINGT QUINZE DINARS", imp.ReportViewer1.LocalReport.GetParameters()("p1").Values(0))
                         ' The delivery note and the invoice copied from it carry its totals.
                         Clic(fp, "Button4_Click")
                         Clic(fp, "Button3_Facture_Click")
                         ' mvt_idf above 5 skips the five seeded movements, and group_concat joins
                         ' the new BL and FC into one string: the BL expected at 500 with no VAT,
                         ' the invoice at 595 with 95 VAT.
                         Assert.Equal("BL 500;500;0 FC 595;500;95", Requete("SELECT group_concat(code_doc || ' ' || Total_Bon || ';' || Total_HT || ';' || total_tva, ' ') FROM Mouvements WHERE code_doc IN ('BL', 'FC') AND mvt_idf > 5"))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub La_facture_provisoire_reprend_le_BL_s_imprime_et_ne_touche_ni_stock_ni_solde()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Ouvrir(p)
                         f.v7.PerformClick()
                         Dim fr = MyProject.Forms.Provisoire_Facture_Form
                         ' With the pickers answered OK, the new provisional invoice starts with
                         ' the two seeded BL lines; one more line of 2 × Article Deux is then
                         ' added.
                         Nouveau(fr.TabControl1, fr.Nouveau_Button)
                         Assert.Equal(2, fr.Mouvements_DetailBindingSource.Count)
                         fr.Etat_Stock_PFBindingSource.Position = fr.Etat_Stock_PFBindingSource.Find("idf_prod", 2)
                         fr.Button_Inserer.PerformClick()
                         fr.Mouvements_DetailBindingSource.Current("nbr_carton") = 2
                         fr.Mouvements_DetailBindingSource.EndEdit()
                         fr.sauv_lignes_Button.PerformClick()
                         fr.Valider_Button.PerformClick()
                         ' 773.5 from the BL lines plus 2 × 59.5 = 119 gives 892.5. Being
                         ' provisional, it leaves the stock at 45 and 27 and the balance at 773.5.
                         Assert.Equal(892.5D, CDec(Requete("SELECT Total_Bon FROM Mouvements WHERE code_doc = 'FR' AND num_Bon = '000002'")))
                         Assert.Equal(45D, Stock(1))
                         Assert.Equal(27D, Stock(2))
                         Assert.Equal(773.5D, Solde())
                         fr.Imp_feuille_invButton.PerformClick()
                         Application.DoEvents()
                         ' The print reuses Facture_Form: p2 sets its heading to a provisional
                         ' invoice, the report holds the three lines, and p1 spells out 892.5.
                         Dim imp = MyProject.Forms.Facture_Form
                         Assert.Equal(3, imp.Mouvements_rapportBindingSource.Count)
                         Assert.Equal("FACTURE PROVISOIRE", imp.ReportViewer1.LocalReport.GetParameters()("p2").Values(0))
                         Assert.StartsWith("HUIT CENT  QUATRE VINGT DOUZE DINARS", imp.ReportViewer1.LocalReport.GetParameters()("p1").Values(0))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Le_bon_de_livraison_donne_sa_facture_provisoire_avec_toutes_ses_lignes()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Ouvrir(p)
                         f.bt5.PerformClick()
                         Dim bl = MyProject.Forms.Bon_de_Livraison_Form
                         ' Tab 1 lists existing notes; the seeded BL, mvt_idf 2, is made current
                         ' before its Button3 handler runs.
                         bl.TabControl1.SelectedIndex = 1
                         Application.DoEvents()
                         bl.MouvementsBindingSource.Position = bl.MouvementsBindingSource.Find("mvt_idf", 2)
                         Clic(bl, "Button3_Click")
                         Dim fr = MyProject.Forms.Provisoire_Facture_Form
                         Assert.Equal(2, fr.Mouvements_DetailBindingSource.Count)
                         ' The provisional invoice takes every BL line (2 rows) and its totals: 5
                         ' × 100 + 3 × 50 = 650 HT, 123.5 VAT at 19 %, 773.5 in all.
                         Assert.Equal(2L, Requete("SELECT COUNT(*) FROM Mouvements_Detail d INNER JOIN Mouvements m ON d.mvt_idf = m.mvt_idf WHERE m.code_doc = 'FR' AND m.num_Bon = '000002' AND m.idf_client = 1"))
                         Assert.Equal("773.5;650;123.5", Requete("SELECT Total_Bon || ';' || Total_HT || ';' || total_tva FROM Mouvements WHERE code_doc = 'FR' AND num_Bon = '000002'"))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Une_proforma_vide_est_refusee_et_supprimee()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Ouvrir(p).v6.PerformClick()
                         Dim fp = MyProject.Forms.Proforma_Facture_Form
                         Nouveau(fp.TabControl1, fp.Nouveau_Button)
                         ' Nouveau already writes the FP 000002 header row, before any line
                         ' exists.
                         Assert.Equal(1L, Requete("SELECT COUNT(*) FROM Mouvements WHERE code_doc = 'FP' AND num_Bon = '000002'"))
                         p.Reponse = DialogResult.Yes
                         fp.Valider_Button.PerformClick()
                         Assert.Contains("Attention, Impossible de valider une Facture vide !", p.Messages)
                         ' With message boxes answered Yes, the refusal message shows and the
                         ' empty proforma's header row is gone afterwards.
                         Assert.Equal(0L, Requete("SELECT COUNT(*) FROM Mouvements WHERE code_doc = 'FP' AND num_Bon = '000002'"))
                     End Using
                 End Sub)
    End Sub

End Class
