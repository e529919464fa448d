''' <summary>The startup path: dossier list, login, dashboard.</summary>
Public Class DemarrageTests

    <Fact>
    Public Sub La_liste_des_dossiers_vient_de_Dossier_mdb()
        ' The dossier list is read when connection_form loads, so confirming straight away is
        ' enough to fill it, and the binding source can still be read after the dialog has closed.
        SurUnFilNeuf(Sub()
                     Dim dossier = NouvellesDonnees()
                     Dim f = IxroRa.My.MyProject.Forms.connection_form
                     Using p As New Pilote()
                         p.Quand(Of connection_form)(Sub(c) c.Confirmer_Button.PerformClick())
                         ' Confirming a dossier ends the dialog with Yes; the handler queued
                         ' through Quand is what presses the button once the dialog is up.
                         Assert.Equal(DialogResult.Yes, f.ShowDialog())
                     End Using
                     Assert.Equal(1, f.DosseirBindingSource.Count)
                     Assert.Equal("Société Renvora", f.DosseirBindingSource.Current("Designation"))
                     ' The path is the folder returned by NouvellesDonnees joined to the file
                     ' name, so the stored path must follow the test data's folder and not a fixed
                     ' location.
                     Assert.Equal(IO.Path.Combine(dossier, "Renvora2017.mdb"), f.DosseirBindingSource.Current("chemin"))
                 End Sub)
    End Sub

    <Fact>
    Public Sub Les_lignes_de_la_liste_des_dossiers_sont_aussi_hautes_que_leur_police()
        SurUnFilNeuf(Sub()
                     NouvellesDonnees()
                     Dim f = IxroRa.My.MyProject.Forms.connection_form
                     Using p As New Pilote()
                         p.Quand(Of connection_form)(Sub(c) c.Confirmer_Button.PerformClick())
                         f.ShowDialog()
                     End Using
                     Dim r = f.DosseirDataGridView.Rows(0)
                     ' A row shorter than its cells' font clips the text; every cell's inherited
                     ' font height must lie between 1 and the row height, so the row stays at
                     ' least as tall as its tallest font.
                     Assert.All(r.Cells.Cast(Of DataGridViewCell), Sub(c) Assert.InRange(c.InheritedStyle.Font.Height, 1, r.Height))
                 End Sub)
    End Sub

    ''' <summary>Opens the main window as the program does: dossier, then login with this password.</summary>
    Public Shared Function Demarrer(p As Pilote, mp As String) As Demmarage_Form
        Dim formes = IxroRa.My.MyProject.Forms
        ' The backing field is read through reflection because reading My.Forms.Demmarage_Form
        ' creates a new instance when none exists, which would hide whether a window is already
        ' open.
        Dim ouverte = CType(formes.GetType().GetField("m_Demmarage_Form", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(formes), Demmarage_Form)
        ' A live window with a user id other than 0 is already logged in and is handed back as it
        ' is, with no second pass through the dossier and password dialogs.
        If ouverte IsNot Nothing AndAlso Not ouverte.IsDisposed AndAlso ouverte.pidf_user <> 0 Then Return ouverte
        p.Quand(Of connection_form)(Sub(c) c.Confirmer_Button.PerformClick())
        p.Quand(Of Mot_Passe_Form)(Sub(m)
                                       m.Mot_Passe_TextBox.Text = mp
                                       m.Confirmer_Button.PerformClick()
                                       ' A refused password leaves the dialog open with
                                       ' DialogResult None; pressing Annuler closes it so the
                                       ' program's startup can go on instead of waiting.
                                       If m.DialogResult = DialogResult.None Then m.Annuler_Button.PerformClick()
                                   End Sub)
        ' My.Forms hands back the default instance, and this is the same window the login flow has
        ' just set up.
        Dim f = IxroRa.My.MyProject.Forms.Demmarage_Form
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub Admin_1990_ouvre_la_fenetre_principale()
        SurUnFilNeuf(Sub()
                     NouvellesDonnees()
                     Using p As New Pilote()
                         Dim f = Demarrer(p, "1990")
                         Assert.Contains("Utilisateur: Admin", f.Text)
                         Assert.Contains("/Dossier : Société Renvora", f.Text)
                         Assert.Equal("Année 2026", f.Exercice.Text)
                         Assert.True(f.Tableau_BordPanel.Visible)
                         Assert.Contains(p.Messages, Function(m) m.Contains("lancements en version gratuite"))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Un_mauvais_mot_de_passe_est_refuse()
        SurUnFilNeuf(Sub()
                     NouvellesDonnees()
                     Using p As New Pilote()
                         ' With the wrong password the startup ends with ObjectDisposedException
                         ' out of Demarrer, and the test expects exactly that.
                         Assert.Throws(Of ObjectDisposedException)(Sub() Demarrer(p, "0000"))
                         Assert.Contains("Veuillez confirmer le mot de passe", p.Messages)
                         ' Reading the form through My.Forms again gives a fresh instance once the
                         ' old one is disposed, so pidf_user 0 here shows that no user id was
                         ' kept.
                         Assert.Equal(0, IxroRa.My.MyProject.Forms.Demmarage_Form.pidf_user)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Les_droits_de_l_utilisateur_reglent_les_entrees()
        SurUnFilNeuf(Sub()
                     NouvellesDonnees()
                     ' The columns f4, bt13 and B_transfert govern the F4, btn13 and BT entries;
                     ' F1 is left as it was to show that only the revoked entries go grey.
                     Requete("UPDATE utilisateur SET f4 = 0, bt13 = 0, B_transfert = 0 WHERE nom_user = 'Admin'")
                     Using p As New Pilote()
                         Dim f = Demarrer(p, "1990")
                         Assert.False(f.F4.Enabled)
                         Assert.False(f.btn13.Enabled)
                         Assert.False(f.BT.Enabled)
                         Assert.True(f.F1.Enabled)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Le_tableau_de_bord_compte_ce_que_disent_ses_requetes()
        SurUnFilNeuf(Sub()
                     NouvellesDonnees()
                     ' The rows are built so that each count is 1: product 1 has a minimum of 10
                     ' and no stock, the ID movement delivers 8 cartons of product 2 above its
                     ' maximum of 5, the CC order carries a delivery date, and the BL is not
                     ' delivered.
                     Requete("INSERT INTO produit (idf_prod, ref_prod, libelle_prod, stock_min, stock_max) VALUES (1, 'A', 'Sous le min', 10, 0), (2, 'B', 'Sur le max', 0, 5);" &
                             "INSERT INTO Mouvements (mvt_idf, num_Bon, code_doc, ex, livrer, date_bon, date_liv_cmd) VALUES (1, '1', 'CC', '26', 0, '2026-01-02 00:00:00', '2026-01-10 00:00:00'), (2, '1', 'BL', '26', 0, '2026-01-02 00:00:00', NULL), (3, '1', 'ID', '26', 1, '2026-01-01 00:00:00', NULL);" &
                             "INSERT INTO Mouvements_Detail (mvt_idf, idf_prod, nbr_carton) VALUES (3, 2, 8);")
                     Using p As New Pilote()
                         Dim f = Demarrer(p, "1990")
                         ' The label texts are compared whole, spacing included, so any change to
                         ' the wording or padding on the form breaks these checks.
                         Assert.Equal("IL Y' a :  1  Commande (s) en Retard", f.cmd_depasse_Label.Text)
                         Assert.Equal("IL Y' a :  1  Produit (s) Inférieur au Stock Min", f.prod_min.Text)
                         Assert.Equal("IL Y' a :  1  Produit (s) supperieur au Stock Max", f.prod_max.Text)
                         Assert.Equal("IL Y'a :  1  Bon(s) non Livré(s) ", f.bl_non_livrer.Text)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Le_compte_d_essai_est_enregistre_a_la_fermeture_du_programme()
        Dim reglages = IxroRa.My.MySettings.Default
        ' compte is the count held in memory for this run, which is not necessarily the count
        ' saved on disk.
        Dim compte = reglages.nb_acces
        ' Reload discards the in-memory value and rereads the stored one, so enregistre is what
        ' the test host had saved before.
        reglages.Reload()
        Dim enregistre = reglages.nb_acces
        ' The save is joined to the shutdown of this thread's application, as the program's main thread has it.
        GetType(IxroRa.My.MySettings).GetField("addedHandler", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, False)
        ' Reading Default again with the flag cleared attaches the save-on-exit handler to this
        ' thread's application.
        reglages = IxroRa.My.MySettings.Default
        ' The count is raised by one in memory only; if it comes back after Reload, the shutdown
        ' must have saved it.
        reglages.nb_acces = compte + 1
        Dim appli = IxroRa.My.MyProject.Application
        ' OnShutdown is protected, so it is invoked through reflection; it raises the Shutdown
        ' event that runs the attached save.
        appli.GetType().GetMethod("OnShutdown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(appli, Nothing)
        reglages.Reload()
        Dim lu = reglages.nb_acces
        ' The test host's stored count is left as it was found; this run goes on counting from where it was.
        reglages.nb_acces = enregistre
        reglages.Save()
        reglages.nb_acces = compte
        ' The assertion comes after the restore, so a failure still leaves both the stored and the
        ' in-memory counts as they were found.
        Assert.Equal(compte + 1, lu)
    End Sub

End Class
