Imports IxroRa.My

''' <summary>Sales invoices: two delivered notes into one invoice, its prints, the list of the period, the credit note.</summary>
Public Class FacturesTests

    ''' <summary>
    ''' A client, two articles at 19 % in stock (50 and 30) and two delivered notes of 500 each (the notes carry no VAT), dated today:
    ''' 5 × 100 of the first, 10 × 50 of the second.
    ''' </summary>
    Private Const Donnees As String =
        "INSERT INTO client (idf_client, code_client, nom_client, adresse_client, tel_client, Idf_cat, exoneration_tva, credit_max) VALUES (1, 'C001', 'Client Alpha', 'Rue 1', '0555', 1, 0, 0);" &
        "INSERT INTO produit (idf_prod, ref_prod, libelle_prod, idf_um, colisage, taux_tva, pu_achat, pu_ht_gros, pu_ht_detail, blocage) VALUES (1, 'P001', 'Article Un', 1, 1, 19, 80, 100, 120, 0), (2, 'P002', 'Article Deux', 1, 1, 19, 40, 50, 60, 0);" &
        "INSERT INTO Mouvements (mvt_idf, num_Bon, date_bon, code_doc, ex, valider) VALUES (1, '000001', '2026-01-01 00:00:00', 'ID', '26', 1);" &
        "INSERT INTO Mouvements_Detail (mvt_idf, code_doc, ex, nbr_carton, nbr_unite, idf_prod, colisage, libelle_prod, taux_remise, taux_tva, prix_achat, prix_vente) VALUES (1, 'ID', '26', 50, 0, 1, 1, 'Article Un', 0, 0, 80, 0), (1, 'ID', '26', 30, 0, 2, 1, 'Article Deux', 0, 0, 40, 0);" &
        "INSERT INTO Mouvements (mvt_idf, num_Bon, date_bon, code_doc, ex, idf_client, valider, livrer, Total_Bon, idf_user) VALUES (2, '000001', datetime(date('now', 'localtime')), 'BL', '26', 1, 1, 1, 500, 1), (3, '000002', datetime(date('now', 'localtime')), 'BL', '26', 1, 1, 1, 500, 1);" &
        "INSERT INTO Mouvements_Detail (mvt_idf, code_doc, ex, nbr_carton, nbr_unite, idf_prod, colisage, libelle_prod, taux_remise, taux_tva, prix_achat, prix_vente) VALUES (2, 'BL', '26', 5, 0, 1, 1, 'Article Un', 0, 0, 80, 100), (3, 'BL', '26', 10, 0, 2, 1, 'Article Deux', 0, 0, 40, 50);"

    ''' <summary>The same notes invoiced as invoice 000001 (HT 1000, TVA 190, paid by cheque: no stamp duty), plus an older invoice of 119.</summary>
    Private Const UneFacture As String = Donnees &
        "UPDATE Mouvements SET Num_Fact_Achat = '000001' WHERE code_doc = 'BL';" &
        "INSERT INTO Mouvements (mvt_idf, num_Bon, date_bon, code_doc, ex, idf_client, idf_mp, montant_timbre, montant_remise, Total_HT, Total_TVA, Total_Bon, idf_user) VALUES (4, '000001', datetime(date('now', 'localtime')), 'FC', '26', 1, 2, 0, 0, 1000, 190, 1190, 1), (5, '000000', '2026-01-05 00:00:00', 'FC', '26', 1, 2, 0, 0, 100, 19, 119, 1);" &
        "INSERT INTO Mouvements_Detail (mvt_idf, code_doc, ex, nbr_carton, nbr_unite, idf_prod, colisage, libelle_prod, taux_remise, taux_tva, prix_achat, prix_vente) VALUES (4, 'FC', '26', 5, 0, 1, 1, 'Article Un', 0, 19, 80, 100), (4, 'FC', '26', 10, 0, 2, 1, 'Article Deux', 0, 19, 40, 50), (5, 'FC', '26', 1, 0, 1, 1, 'Article Un', 0, 19, 80, 100);"

    ''' <summary>A fresh dossier with this data, the client picker answered, the main window open.</summary>
    Private Shared Function Ouvrir(p As Pilote, sql As String) As Demmarage_Form
        ' A fresh dossier is created first and the rows are inserted into it before startup, so
        ' every form that loads at startup already sees this data.
        NouvellesDonnees()
        Requete(sql)
        ' The reaction to the client picker is registered before startup because that window
        ' appears while Demarrer runs; pressing OK there keeps the first client.
        p.Quand(Of Liste_des_clients_Form)(Sub(l) l.OK_Button.PerformClick())
        Return DemarrageTests.Demarrer(p, "1990")
    End Function

    Private Shared Function Stock() As String
        ' Joins the stock of every product in product order, as integers, with '/'. For example,
        ' the opening note adds 50 and 30, and the two delivered notes take 5 and 10, which gives
        ' "45/20".
        Return Requete("SELECT group_concat(CAST(Quantite_en_stock AS INTEGER), '/') FROM (SELECT Quantite_en_stock FROM Etat_stock_produits ORDER BY idf_prod)").ToString
    End Function

    Private Shared Function Dette() As Decimal
        ' This is client 1's final balance as the receivables view computes it. Donnees gives 1000
        ' from the two delivered notes of 500. UneFacture gives 1309, which is invoice 000001 at
        ' 1190 plus the older one at 119, because the invoiced notes no longer count.
        Return CDec(Requete("SELECT solde_final FROM Etat_des_creances_global WHERE idf_client = 1"))
    End Function

    <Fact>
    Public Sub Deux_BL_font_une_facture_en_especes_avec_timbre_et_ne_comptent_plus_deux_fois()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Ouvrir(p, Donnees)
                         ' This is the baseline before any invoice: the delivered notes have
                         ' already taken the stock, and the client owes their 1000.
                         Assert.Equal(("45/20", 1000D), (Stock(), Dette()))
                         ' The value -1 shows whether the picker reaction ran at all; a count of 0
                         ' would be a real answer.
                         Dim offerts As Integer = -1
                         ' When the delivered-note picker opens, the reaction records how many
                         ' notes it offers, ticks every row and confirms.
                         p.Quand(Of Liste_Bl_Form)(Sub(l)
                                                       offerts = l.Liste_BLBindingSource.Count
                                                       For Each r As DataRowView In l.Liste_BLBindingSource.List
                                                           r("choix") = True
                                                       Next
                                                       l.OK_Button.PerformClick()
                                                   End Sub)
                         f.v4.PerformClick()
                         Dim fv = MyProject.Forms.Facture_de_Vente_Form
                         Nouveau(fv.TabControl1, fv.Nouveau_Button)
                         ' This opens the picker, so the reaction above runs here.
                         fv.choix_BL.PerformClick()
                         Assert.Equal(2, offerts)
                         ' Payment mode 1 is the one that brings the stamp duty in these tests.
                         fv.mp_ComboBox.SelectedValue = 1
                         fv.Valider_Button.PerformClick()
                         ' HT is 5×100 + 10×50 = 1000, and TVA at 19 % is 190. Total_Bon is 1190
                         ' without the stamp. The stamp of 11.9 is 1 % of 1190.
                         Assert.Equal("1000|190|1190|11.9", Requete("SELECT total_ht || '|' || total_tva || '|' || Total_Bon || '|' || montant_timbre FROM Mouvements WHERE code_doc = 'FC'"))
                         ' The list view adds the stamp to the total: 1190 + 11.9 = 1201.9.
                         Assert.Equal(1201.9D, CDec(Requete("SELECT total_vente FROM liste_FC")))
                         ' Both delivered notes now carry the invoice number, which is how they
                         ' drop out of the picker and out of the balance.
                         Assert.Equal("000001/000001", Requete("SELECT group_concat(Num_Fact_Achat, '/') FROM Mouvements WHERE code_doc = 'BL'"))
                         ' Stock does not move again because the notes already took it. The debt
                         ' becomes the invoice total with its stamp instead of the 1000 from the
                         ' notes, not both.
                         Assert.Equal(("45/20", 1201.9D), (Stock(), Dette()))
                         ' "Choisir des BL" offers them no more; deleting the invoice makes them count again.
                         p.Quand(Of Liste_Bl_Form)(Sub(l)
                                                       offerts = l.Liste_BLBindingSource.Count
                                                       l.Annuler_Button.PerformClick()
                                                   End Sub)
                         ' The invoice has to be put into edit mode before its notes can be chosen
                         ' again.
                         fv.Modifier_Button.PerformClick()
                         fv.choix_BL.PerformClick()
                         Assert.Equal(0, offerts)
                         ' This answers Yes to the delete confirmation.
                         p.Reponse = DialogResult.Yes
                         fv.Button2.PerformClick()
                         Assert.Equal(0L, Requete("SELECT COUNT(*) FROM Mouvements WHERE code_doc = 'FC'"))
                         ' Deleting the invoice brings back exactly the starting state.
                         Assert.Equal(("45/20", 1000D), (Stock(), Dette()))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Une_facture_saisie_apres_une_autre_garde_ses_lignes()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         ' UneFacture already holds invoices 000001 (mvt_idf 4) and 000000
                         ' (mvt_idf 5), so the new one must take the next number and must not mix
                         ' with their lines.
                         Dim f = Ouvrir(p, UneFacture)
                         f.v4.PerformClick()
                         Dim fv = MyProject.Forms.Facture_de_Vente_Form
                         Nouveau(fv.TabControl1, fv.Nouveau_Button)
                         ' Each pair is a product id and a carton count: 2 of product 1, then 3 of
                         ' product 2.
                         For Each l In {({1, 2}), ({2, 3})}
                             ' Find returns the row index of the product in the stock list.
                             ' Setting Position to it selects the product that Button_Inserer adds
                             ' as a line.
                             fv.Etat_Stock_PFBindingSource.Position = fv.Etat_Stock_PFBindingSource.Find("idf_prod", l(0))
                             fv.Button_Inserer.PerformClick()
                             Taper(fv.Mouvements_DetailDataGridView, "nbr_carton", l(1).ToString())
                         Next
                         ' The lines are saved before the invoice is validated.
                         fv.sauv_lignes_Button.PerformClick()
                         fv.Valider_Button.PerformClick()
                         ' Filtering on mvt_idf > 5 keeps only the new invoice. It should be
                         ' numbered 000002 and hold exactly its own two lines.
                         Assert.Equal("000002|1|2|2|3", Requete("SELECT m.num_Bon || '|' || group_concat(d.idf_prod || '|' || CAST(d.nbr_carton AS INTEGER), '|') FROM Mouvements m JOIN Mouvements_Detail d ON d.mvt_idf = m.mvt_idf WHERE m.code_doc = 'FC' AND m.mvt_idf > 5 GROUP BY m.mvt_idf"))
                         ' HT is 2×100 + 3×50 = 350, and TVA at 19 % is 66.5, so the total is
                         ' 416.5.
                         Assert.Equal(416.5D, CDec(Requete("SELECT Total_Bon FROM Mouvements WHERE code_doc = 'FC' AND num_Bon = '000002'")))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub La_facture_s_imprime_en_francais_en_modele_2_et_en_arabe_avec_le_montant_en_lettres()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Ouvrir(p, UneFacture)
                         f.v4.PerformClick()
                         Dim fv = MyProject.Forms.Facture_de_Vente_Form
                         ' The second tab is selected, and DoEvents lets the change be handled
                         ' before the invoice is picked from its list.
                         fv.TabControl1.SelectedIndex = 1
                         Application.DoEvents()
                         fv.MouvementsBindingSource.Position = fv.MouvementsBindingSource.Find("mvt_idf", 4)
                         ' The three print buttons open the first French model, model 2 and the
                         ' Arabic model, in that order.
                         fv.Imp_feuille_invButton.PerformClick()
                         fv.Button7.PerformClick()
                         fv.Button8.PerformClick()
                         Application.DoEvents()
                         Dim v1 = MyProject.Forms.Facture_Form
                         Dim v2 = MyProject.Forms.Facture2_Form
                         Dim v3 = MyProject.Forms.Facture_arabe
                         ' Each report has two rows, the two lines of invoice 4.
                         Assert.Equal({2, 2, 2}, {v1.Mouvements_rapportBindingSource.Count, v2.Mouvements_rapportBindingSource.Count, v3.Mouvements_rapportBindingSource.Count})
                         For Each rv In {v1.ReportViewer1, v2.ReportViewer1, v3.ReportViewer1}
                             ' Parameter p1 is the total of 1190 in words. Only its start is
                             ' checked, and Trim removes padding around it.
                             Assert.StartsWith("MILLE  CENT  QUATRE VINGT DIX DINARS", rv.LocalReport.GetParameters()("p1").Values(0).Trim())
                         Next
                         ' Only the two French models are checked for the document title in p2.
                         Assert.Equal("FACTURE", v1.ReportViewer1.LocalReport.GetParameters()("p2").Values(0))
                         Assert.Equal("FACTURE", v2.ReportViewer1.LocalReport.GetParameters()("p2").Values(0))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub La_liste_montre_les_factures_de_la_periode_et_s_imprime()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Ouvrir(p, UneFacture)
                         f.v4.PerformClick()
                         Dim fv = MyProject.Forms.Facture_de_Vente_Form
                         ' With the default period both invoices are listed. TextBox5 sums them as
                         ' 1190 + 119 = 1309, and FormatNumber makes the expected text follow the
                         ' current culture.
                         Assert.Equal(2, fv.Liste_FCBindingSource.Count)
                         Assert.Equal(FormatNumber(1309, 2), fv.TextBox5.Text)
                         fv.d1.Text = "01/02/2026"
                         ' Ticking testCheckBox applies the new start date, which leaves only
                         ' today's invoice 000001 at 1190.
                         fv.testCheckBox.Checked = True
                         Assert.Equal(1, fv.Liste_FCBindingSource.Count)
                         Assert.Equal(FormatNumber(1190, 2), fv.TextBox5.Text)
                         ' Button6 prints the list, and the print form receives the same single
                         ' filtered row.
                         fv.Button6.PerformClick()
                         Application.DoEvents()
                         Dim il = MyProject.Forms.Imprimer_liste_facture_Form
                         Assert.Equal(1, il.liste_FCBindingSource.Count)
                         Assert.Equal("000001", il.liste_FCBindingSource.Current("num_Bon"))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub La_facture_d_avoir_reprend_la_facture_et_fait_baisser_le_solde_du_client()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Ouvrir(p, UneFacture)
                         Assert.Equal(1309D, Dette())
                         ' When the invoice picker opens, the reaction selects invoice 4 (000001)
                         ' and confirms, so the credit note takes its lines.
                         p.Quand(Of Liste_Factures_Form)(Sub(l)
                                                             l.Liste_FacturesBindingSource.Position = l.Liste_FacturesBindingSource.Find("mvt_idf", 4)
                                                             l.OK_Button.PerformClick()
                                                         End Sub)
                         f.v14.PerformClick()
                         Dim fa = MyProject.Forms.Facture_avoir_Form
                         Nouveau(fa.TabControl1, fa.Nouveau_Button)
                         fa.choix_BL.PerformClick()
                         ' The credit note takes the two lines of the invoice.
                         Assert.Equal(2, fa.Mouvements_DetailBindingSource.Count)
                         fa.mp_ComboBox.SelectedValue = 3
                         fa.Valider_Button.PerformClick()
                         ' The credit note equals the invoice total of 1190 without stamp, and its
                         ' observation names the invoice it credits.
                         Assert.Equal("1190|Avoir sur Facture N° 000001", Requete("SELECT Total_Bon || '|' || Observation FROM Mouvements WHERE code_doc = 'FA'"))
                         Assert.Equal(2L, Requete("SELECT COUNT(*) FROM Mouvements_Detail d INNER JOIN Mouvements m ON d.mvt_idf = m.mvt_idf WHERE m.code_doc = 'FA'"))
                         ' The balance falls from 1309 to 1309 − 1190 = 119, which leaves only the
                         ' older invoice.
                         Assert.Equal(119D, Dette())
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub La_facture_en_especes_montre_son_timbre_et_ouvre_son_reglement()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Ouvrir(p, UneFacture).v4.PerformClick()
                         Dim fv = MyProject.Forms.Facture_de_Vente_Form
                         Nouveau(fv.TabControl1, fv.Nouveau_Button)
                         ' These are the same quantities as the two delivered notes, so HT is
                         ' again 1000 and the total is 1190.
                         For Each l In {({1, 5}), ({2, 10})}
                             fv.Etat_Stock_PFBindingSource.Position = fv.Etat_Stock_PFBindingSource.Find("idf_prod", l(0))
                             fv.Button_Inserer.PerformClick()
                             Taper(fv.Mouvements_DetailDataGridView, "nbr_carton", l(1).ToString())
                         Next
                         fv.sauv_lignes_Button.PerformClick()
                         fv.mp_ComboBox.SelectedValue = 1
                         fv.Valider_Button.PerformClick()
                         Assert.Equal(11.9D, CDec(fv.Timbre_bontextbox.Text))
                         fv.Button3.PerformClick()
                         Dim r = MyProject.Forms.Reglement_Client_Form.Reglement_clBindingSource.Current
                         ' The payment opened from the invoice covers 1190 plus the 11.9 stamp,
                         ' and it keeps the stamp apart in mt_timbre.
                         Assert.Equal((1201.9D, 11.9D), (CDec(r("montant")), CDec(r("mt_timbre"))))
                         ' The base refuses to write the payment mode on the invoice: the payment is not recorded.
                         Requete("CREATE TRIGGER refus BEFORE UPDATE ON Mouvements BEGIN SELECT RAISE(ABORT, 'base occupée'); END")
                         ' Any yes/no question during the payment is answered No.
                         p.Reponse = DialogResult.No
                         MyProject.Forms.Reglement_Client_Form.valider_Button.PerformClick()
                         ' The abort message from the trigger reaches the user as a message.
                         Assert.Contains(p.Messages, Function(m) m.Contains("base occupée"))
                         ' No payment row remains when the invoice update is refused.
                         Assert.Equal(0L, Requete("SELECT count(*) FROM reglement_cl"))
                     End Using
                 End Sub)
    End Sub
End Class
