''' <summary>Each entry of the main window opens the form of its job.</summary>
Public Class EntreesTests

    ''' <summary>
    ''' Column 0 names a property of Demmarage_Form (a menu item, label or picture box) and column 1
    ''' the exact type name of the form it must open. Both are matched case-sensitively by name, so
    ''' a renamed control or form breaks the lookup instead of skipping the entry.
    ''' </summary>
    Private Shared ReadOnly Entrees As String(,) = {
        {"D1", "Familles_de_produit_Form"}, {"D3", "Produit_Form"}, {"D4", "Client_Form"},
        {"D5", "Categorie_clientForm"}, {"D6", "Fournisseur_Form"}, {"D7", "Unite_mesure_Form"}, {"D8", "Mode_PMT_Form"},
        {"D9", "Nature__des_Charges_Form"}, {"D10", "Modes_facturation_Form"}, {"D11", "Imputation_Form"},
        {"D12", "Wilaya_Form"}, {"D13", "Zone_Form"},
        {"A7", "demande_Achat_Form"}, {"A8", "commande_fournisseur_Form"}, {"A1", "Bon_de_Réception1_Form"},
        {"A2", "Avoir_Fournisseur_Form"},
        {"v1", "commande_client_Form"}, {"v2", "Bon_de_Livraison_Form"},
        {"v3", "Bon_de_Caisse_Form"}, 
        {"bellenix", "ventes_detail_Form"},
        {"v4", "Facture_de_Vente_Form"}, {"v14", "Facture_avoir_Form"},
        {"v5", "Avoir_client_Form"}, {"v6", "Proforma_Facture_Form"},
        {"v7", "Provisoire_Facture_Form"},
        {"A3", "Journal_des_AchatsForm"}, {"A4", "Etat_achats_produit_Form"},
        {"A5", "Masque_Achats_Form"}, {"A6", "Etat_achats_par_Famille_Form"}, {"v8", "Journal_des_ventesForm"},
        {"v9", "Masque_ventes_Form"}, {"v10", "Etat_ventes_produit_Form"},
        {"v11", "Etat_ventes_par_Famille_Form"}, {"v12", "Etat_ventes_par_wilaya_Form"}, {"v13", "Etat_ventes_par_Zone_Form"},
        {"ST9", "Etat_clients_104_Form"},
        {"ST10", "G50_Form"}, {"ETF", "Etat_Timbre_Fisc_Form"}, {"ToolStripMenuItem3", "Etat_Consomation_Form"},
        {"ToolStripMenuItem4", "Etat_consomation_par_produit_Form"},
        {"cmd_actives_Label", "Liste_commandes_actives_Form"}, {"PictureBox2", "commandes_act_Form"},
        {"cmd_depasse_Label", "cmd_en_retard_Form"}, {"PictureBox3", "commandes_retard_Form"},
        {"bl_non_livrer", "Bl_non_livre_Form"}, {"PictureBox9", "Bls_non_livre_Form"},
        {"E1", "Etat_de_Stock_Form"}, {"E2", "Inventaire_Demarrage_Form"},
        {"E3", "FormFiche_de_Stock"}, {"ST11", "Mouvements_de_Stock_Form"}, {"E4", "Bon_Production_Form"},
        {"E5", "Bon_sortie_Form"}, {"BT", "Bon_Transfert_Form"}, {"ST8", "Bon_de_Equart_Stock_Form"},
        {"BAv", "Bon_casse_Form"}, {"prod_min", "liste_prod_infer_stock_min_Form"}, {"PictureBox5", "Stock_min_Form"},
        {"prod_max", "Liste_prod_sup_max_Form"},
        {"T1", "Etat_des_creances_Form"}, {"T2", "Etat_des_Dettes_Form"},
        {"T3", "Charges_entreprise_Form"}, {"T4", "caisse_entreprise_Form"},
        {"T5", "mvt_caisse_Form"}, {"T9", "Transfert_Fond_Form"}, {"T6", "Liste_Reglements_Clients_Form"},
        {"T7", "liste_reglements_fournisseur_Form"}, {"T8", "Caisse_Journaliere_Form"},
        {"bt7", "Fiche_credir_client_Form"}, {"bt3", "Fiche_credit_Fournisseur_Form"},
        {"F2", "Parametre_Form"}, {"F4", "Utilisateur_Form"}, {"f5", "Cloture_Annuel_Form"}, {"f6", "Changement_exercice_Form"},
        {"ThémesToolStripMenuItem", "Themes"}, {"AcheterLicenceToolStripMenuItem", "Licence_Form"}}

    <Fact>
    Public Sub Chaque_entree_ouvre_le_formulaire_de_son_travail()
        SurUnFil(Sub()
                     NouvellesDonnees()
                     Dim ouverts As New List(Of String)
                     Using p As New Pilote()
                         ' Every handler below is registered on this single main window before any
                         ' entry is clicked.
                         Dim f = DemarrageTests.Demarrer(p, "1990")
                         Dim types = GetType(Demmarage_Form).Assembly.GetTypes()
                         For i = 0 To Entrees.GetLength(0) - 1
                             ' First throws if no type in the program's assembly carries that
                             ' name, so a misspelt row fails here.
                             Dim t = types.First(Function(x) x.Name = Entrees(i, 1))
                             ' For each target form, the handler records the type name and closes
                             ' the form 300 ms later through a one-shot Windows Forms timer that
                             ' disposes itself on its first Tick. The delay lets the form finish
                             ' opening, and when a form is shown modally the Tick runs inside its
                             ' dialog loop, so the click that opened it can return.
                             p.Quand(t, Sub(x)
                                            ouverts.Add(x.GetType().Name)
                                            Dim fin As New Timer With {.Interval = 300}
                                            AddHandler fin.Tick, Sub()
                                                                     fin.Dispose()
                                                                     x.Close()
                                                                 End Sub
                                            fin.Start()
                                        End Sub)
                         Next
                         For i = 0 To Entrees.GetLength(0) - 1
                             ' Cleared for each entry so that a form recorded for an earlier entry
                             ' cannot satisfy this one.
                             ouverts.Clear()
                             ' VB exposes WithEvents controls as properties, so GetProperty finds
                             ' them. The binding flags also reach non-public ones.
                             Dim entree = GetType(Demmarage_Form).GetProperty(Entrees(i, 0), Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).GetValue(f)
                             ' ToolStripItem has a public PerformClick. Labels and picture boxes
                             ' do not, so their protected OnClick is invoked by reflection to
                             ' raise Click.
                             If TypeOf entree Is ToolStripItem Then
                                 CType(entree, ToolStripItem).PerformClick()
                             Else
                                 entree.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(entree, {EventArgs.Empty})
                             End If
                             ' Polls for up to 30 × 100 ms (3 s) until the form is recorded. The
                             ' extra 400 ms then outlasts the 300 ms close timer, so the form is
                             ' gone before the next entry is clicked.
                             For n = 1 To 30
                                 If ouverts.Contains(Entrees(i, 1)) Then Exit For
                                 Pomper(100)
                             Next
                             Pomper(400)
                             Assert.True(ouverts.Contains(Entrees(i, 1)), Entrees(i, 0) & " n'ouvre pas " & Entrees(i, 1))
                         Next
                     End Using
                 End Sub)
    End Sub

End Class
