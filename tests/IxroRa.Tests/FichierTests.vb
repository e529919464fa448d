Imports System.Reflection
Imports IxroRa.My

''' <summary>Fichier menu: dossiers, preferences, the working year and its closing.</summary>
Public Class FichierTests

    ''' <summary>Answers the file or folder chooser (Mono's own window) with this path, as a user typing it then OK.</summary>
    Private Shared Sub Chemin_choisi(p As Pilote, dialogue As Func(Of CommonDialog), chemin As String)
        ' This helper returns a private instance field of the given type by its name.
        Dim nom = Function(n As String, t As Type) t.GetField(n, BindingFlags.NonPublic Or BindingFlags.Instance)
        ' The reaction is tied to the private window type that the chooser shows, not to the
        ' CommonDialog itself.
        p.Quand(GetType(CommonDialog).GetNestedType("DialogForm", BindingFlags.NonPublic),
                Sub(d)
                    ' The dialog is read only when its window appears, so the function is
                    ' evaluated at that moment and not when the reaction is registered.
                    Dim c = dialogue()
                    If TypeOf c Is FolderBrowserDialog Then
                        CType(c, FolderBrowserDialog).SelectedPath = chemin
                        ' Setting the path and then pressing the private OK button acts like a
                        ' user confirming the folder.
                        CType(nom("okButton", GetType(FolderBrowserDialog)).GetValue(c), Button).PerformClick()
                    Else
                        ' For file dialogs the path is typed into the name box, and then the
                        ' open/save button is pressed.
                        CType(nom("fileNameComboBox", GetType(FileDialog)).GetValue(c), ComboBox).Text = chemin
                        CType(nom("openSaveButton", GetType(FileDialog)).GetValue(c), Button).PerformClick()
                    End If
                End Sub)
    End Sub

    <Fact>
    Public Sub Un_nouveau_dossier_se_branche_sur_la_base_choisie_sur_le_disque()
        SurUnFil(Sub()
                     ' NouvellesDonnees returns the data folder, and the new dossier's base is a
                     ' copy of the one already in it.
                     Dim base = IO.Path.Combine(NouvellesDonnees(), "Filiale.mdb")
                     IO.File.Copy(IO.Path.Combine(IO.Path.GetDirectoryName(base), "Renvora2017.mdb"), base)
                     Using p As New Pilote()
                         Dim f = DemarrageTests.Demarrer(p, "1990")
                         ' The reaction on the dossier window asks for a new dossier, then closes
                         ' the window.
                         p.Quand(Of connection_form)(Sub(c)
                                                         c.Nouv_doss.PerformClick()
                                                         c.Fermer_Button.PerformClick()
                                                     End Sub)
                         p.Quand(Of connection_new_form)(Sub(n)
                                                             Saisir(n.CodeTextBox, "Text", "D02")
                                                             Saisir(n.DesignationTextBox, "Text", "Filiale Est")
                                                             ' Choisir opens the file chooser, which
                                                             ' Chemin_choisi answers with the copied base before
                                                             ' Valider saves the dossier.
                                                             n.Choisir_Button.PerformClick()
                                                             n.Valider_Button.PerformClick()
                                                         End Sub)
                         Chemin_choisi(p, Function() MyProject.Forms.connection_new_form.OpenFileDialog1, base)
                         f.F1.PerformClick()
                         Dim liste = MyProject.Forms.connection_form.DosseirBindingSource
                         ' The list holds the existing dossier plus D02.
                         Assert.Equal(2, liste.Count)
                         Dim r = liste(liste.Find("code", "D02"))
                         Assert.Equal({"Filiale Est", base}, {r("Designation"), r("chemin")})
                         ' Adding a dossier leaves the session on the current one.
                         Assert.Contains("Dossier : Société Renvora", f.dossierLabel.Text)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Un_nouveau_dossier_s_ouvre_sur_une_base_tiree_du_modele()
        SurUnFilNeuf(Sub()
                     NouvellesDonnees()
                     Dim modeles As Object() = Nothing
                     Using p As New Pilote()
                         ' Every question is answered Yes, including the one that leads to
                         ' creating a base.
                         p.Reponse = DialogResult.Yes
                         p.Quand(Of connection_form)(Sub(c)
                                                         c.Nouv_doss.PerformClick()
                                                         ' After creating D03, the reaction selects it and
                                                         ' confirms, so the session opens on it.
                                                         c.DosseirBindingSource.Position = c.DosseirBindingSource.Find("code", "D03")
                                                         c.Confirmer_Button.PerformClick()
                                                     End Sub)
                         p.Quand(Of connection_new_form)(Sub(n)
                                                             Saisir(n.CodeTextBox, "Text", "D03")
                                                             Saisir(n.DesignationTextBox, "Text", "Filiale Ouest")
                                                             n.Choisir_Button.PerformClick()
                                                             n.Valider_Button.PerformClick()
                                                         End Sub)
                         ' The chooser is closed without a path, and then the model-base window is
                         ' expected.
                         p.Quand(GetType(CommonDialog).GetNestedType("DialogForm", BindingFlags.NonPublic), Sub(d) d.Close())
                         p.Quand(Of Connection_Modele_Base_Form)(Sub(m)
                                                                     ' The offered models are captured before Suivant so
                                                                     ' they can be checked afterward.
                                                                     modeles = m.Source_ListBox.Items.Cast(Of Object).ToArray()
                                                                     m.Suivant_Button.PerformClick()
                                                                     ' If Suivant leaves the window open, Annuler closes
                                                                     ' it so the test cannot hang on it.
                                                                     If m.Visible Then m.Annuler_Button.PerformClick()
                                                                 End Sub)
                         p.Quand(Of Connection_Nom_Base_Form)(Sub(n)
                                                                  n.Base_TextBox.Text = "Filiale_Ouest"
                                                                  n.Confirmer_Button.PerformClick()
                                                              End Sub)
                         p.Quand(Of Mot_Passe_Form)(Sub(m) m.Confirmer_Button.PerformClick())
                         Dim f = MyProject.Forms.Demmarage_Form
                         ' Nothing is started before this point; showing the main window runs the
                         ' whole connection sequence above.
                         f.Show()
                         Assert.Equal({"Modele.mdb"}, modeles)
                         ' The connected base takes the typed name with the .mdb extension.
                         Assert.EndsWith("Filiale_Ouest.mdb", f.BD_Connecte)
                         Assert.Contains("Utilisateur: Admin  /Dossier : Filiale Ouest", f.Text)
                         ' The base created from the model is removed at the end.
                         IO.File.Delete(f.BD_Connecte)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Le_dossier_de_sauvegarde_parametre_recoit_la_copie_de_la_base()
        SurUnFil(Sub()
                     Dim sauv = IO.Path.Combine(NouvellesDonnees(), "sauvegardes")
                     IO.Directory.CreateDirectory(sauv)
                     Using p As New Pilote()
                         Dim f = DemarrageTests.Demarrer(p, "1990")
                         p.Quand(Of Parametre_Form)(Sub(x)
                                                        ' sauvegarde_Button opens the folder browser, which
                                                        ' Chemin_choisi answers, and ok saves the
                                                        ' preference.
                                                        x.sauvegarde_Button.PerformClick()
                                                        x.ok_Button.PerformClick()
                                                    End Sub)
                         Chemin_choisi(p, Function() MyProject.Forms.Parametre_Form.FolderBrowserDialog, sauv)
                         f.F2.PerformClick()
                         Assert.Equal(sauv, Requete("SELECT chemin_sauvegarde FROM preferences"))
                         ' The private timer handler is invoked directly so the backup runs now
                         ' instead of waiting for the timer.
                         f.GetType().GetMethod("Timer4_Tick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.Timer4, EventArgs.Empty})
                         Dim copies = IO.Directory.GetFiles(sauv, "Renvora2017-*.mdb")
                         Assert.Single(copies)
                         ' The copy must be the same size as the dossier base in the data folder.
                         Assert.Equal(New IO.FileInfo(IO.Path.Combine(IO.Path.GetDirectoryName(sauv), "Renvora2017.mdb")).Length, New IO.FileInfo(copies(0)).Length)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub La_cloture_ferme_l_annee_et_reporte_stock_et_soldes_sur_la_suivante()
        SurUnFil(Sub()
                     NouvellesDonnees()
                     ' The opening note brings in 50, and the delivered note takes 5 at 100. That
                     ' leaves 45 in stock and 500 owed by client 1, which the closing must carry
                     ' forward.
                     Requete("INSERT INTO client (idf_client, code_client, nom_client) VALUES (1, 'C001', 'Client Alpha');" &
                             "INSERT INTO produit (idf_prod, ref_prod, libelle_prod, colisage, pu_achat, pu_ht_gros, pu_ht_detail) VALUES (1, 'P001', 'Article Un', 1, 80, 100, 120);" &
                             "INSERT INTO Mouvements (mvt_idf, num_Bon, date_bon, code_doc, ex, idf_client, valider) VALUES (1, '000001', '2026-01-01 00:00:00', 'ID', '26', NULL, 1), (2, '000001', '2026-01-02 00:00:00', 'BL', '26', 1, 1);" &
                             "INSERT INTO Mouvements_Detail (mvt_idf, code_doc, ex, nbr_carton, nbr_unite, idf_prod, colisage, taux_remise, taux_tva, prix_achat, prix_vente) VALUES (1, 'ID', '26', 50, 0, 1, 1, 0, 0, 80, 0), (2, 'BL', '26', 5, 0, 1, 1, 0, 0, 80, 100);")
                     Using p As New Pilote()
                         Dim f = DemarrageTests.Demarrer(p, "1990")
                         p.Reponse = DialogResult.Yes
                         ' The reaction confirms the closing, and it closes the window if it stays
                         ' open so the next run can show it again.
                         p.Quand(Of Cloture_Annuel_Form)(Sub(c)
                                                             c.ok_Button.PerformClick()
                                                             If c.Visible Then c.Close()
                                                         End Sub)
                         ' The base refuses to close the year, then to add the next one: the closing stops there.
                         For Each refus In {"UPDATE", "INSERT"}
                             ' A trigger that aborts with a known message makes the chosen write
                             ' on Exercice fail.
                             Requete("CREATE TRIGGER refus BEFORE " & refus & " ON Exercice BEGIN SELECT RAISE(ABORT, 'base occupée'); END")
                             f.f5.PerformClick()
                             ' The trigger is dropped so the next round can create one with the
                             ' same name.
                             Requete("DROP TRIGGER refus")
                             ' The messages accumulate, so the count is 1 after the first round
                             ' and 2 after the second.
                             Assert.Equal(If(refus = "UPDATE", 1, 2), p.Messages.Where(Function(m) m.Contains("base occupée")).Count())
                             ' When the update is refused, year 26 stays open. When only the
                             ' insert is refused, 26 is already closed but no year 27 row exists.
                             ' In both cases the preferences stay on 26.
                             Assert.Equal("26;" & If(refus = "UPDATE", "0", "1"), Requete("SELECT group_concat(ex || ';' || cloture) FROM Exercice"))
                             Assert.Equal("26", Requete("SELECT ex FROM preferences"))
                         Next
                         f.f5.PerformClick()
                         Assert.Contains("FIN DE LA CLOTURE ...", p.Messages)
                         Assert.True(CBool(Requete("SELECT cloture FROM Exercice WHERE ex = '26'")))
                         Assert.False(CBool(Requete("SELECT cloture FROM Exercice WHERE ex = '27'")))
                         Assert.Equal("27", Requete("SELECT ex FROM preferences"))
                         Assert.Equal("27", f.ex)
                         ' Year 27 opens with an opening stock note of 50 − 5 = 45.
                         Assert.Equal(45D, CDec(Requete("SELECT SUM(d.nbr_carton) FROM Mouvements m JOIN Mouvements_Detail d ON d.mvt_idf = m.mvt_idf WHERE m.code_doc = 'ID' AND m.ex = '27' AND d.idf_prod = 1")))
                         ' Client 1's balance of 500 is carried as year 27's opening credit.
                         Assert.Equal(500D, CDec(Requete("SELECT montant FROM credit_init_client WHERE idf_client = 1 AND ex = '27'")))
                         Assert.Equal(45D, CDec(Requete("SELECT Quantite_en_stock FROM Etat_Stock_PF WHERE idf_prod = 1")))
                         Assert.Equal(500D, CDec(Requete("SELECT solde_final FROM Etat_des_creances_global WHERE idf_client = 1")))
                         ' The base refuses the clients' opening balances of the next year: the closing says so and does not end as done.
                         Requete("CREATE TRIGGER refus BEFORE INSERT ON credit_init_client BEGIN SELECT RAISE(ABORT, 'base occupée'); END")
                         ' This closing runs from year 27 with the insert of opening balances
                         ' refused.
                         f.f5.PerformClick()
                         ' This is the third refusal message, after the two from the loop.
                         Assert.Equal(3, p.Messages.Where(Function(m) m.Contains("base occupée")).Count())
                         ' The end message appears only once, from the successful closing.
                         Assert.Single(p.Messages.Where(Function(m) m = "FIN DE LA CLOTURE ..."))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Le_changement_d_annee_passe_le_titre_et_les_preferences_a_la_nouvelle_annee()
        SurUnFil(Sub()
                     NouvellesDonnees()
                     Using p As New Pilote()
                         Dim f = DemarrageTests.Demarrer(p, "1990")
                         p.Reponse = DialogResult.Yes
                         p.Quand(Of Changement_exercice_Form)(Sub(c)
                                                                  ' The year is typed as its two digits.
                                                                  c.DateMaskedTextBox.Text = "25"
                                                                  c.OK_Button.PerformClick()
                                                              End Sub)
                         f.f6.PerformClick()
                         Pomper()
                         ' The message shows the full year, 2025, for the typed "25".
                         Assert.Contains("Passage vers l’Année  2025", p.Messages)
                         Assert.Equal("25", f.ex)
                         Assert.Equal("Année : 2025", f.Exercice.Text)
                         Assert.Equal("25", Requete("SELECT ex FROM preferences"))
                     End Using
                 End Sub)
    End Sub

End Class
