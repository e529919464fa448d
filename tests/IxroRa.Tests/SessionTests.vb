''' <summary>Users and the session: a user made by the admin, his login and his rights, leaving the program.</summary>
Public Class SessionTests

    <Fact>
    Public Sub L_utilisateur_cree_par_l_admin_se_connecte_avec_ses_seuls_droits()
        ' Runs on this file's session thread; NouvellesDonnees resets the databases, so user rows
        ' start from the seed with Admin as user 1.
        SurUnFil(Sub()
                     NouvellesDonnees()
                     Using p As New Pilote()
                         Dim f = DemarrageTests.Demarrer(p, "1990")
                         ' Answered each time the user form opens: it creates a user with password
                         ' 123 and only V1 and D3 checked. Each tab is selected before its check
                         ' box is set, and Saisir pushes each value through the bindings before OK
                         ' saves.
                         p.Quand(Of Utilisateur_Form)(Sub(u)
                                                          u.Nouveau_btn.PerformClick()
                                                          Saisir(u.Nom_userTextBox, "Text", "Vendeur")
                                                          Saisir(u.MpTextBox, "Text", "123")
                                                          u.TabControl1.SelectedTab = u.Ventes
                                                          Saisir(u.V1CheckBox, "Checked", True)
                                                          u.TabControl1.SelectedTab = u.donnee
                                                          Saisir(u.D3CheckBox, "Checked", True)
                                                          u.ok_Button.PerformClick()
                                                      End Sub)
                         f.F4.PerformClick()
                         ' Read as mp|gerant|v1|v2|D3|f4: the two checked rights are 1 and the
                         ' rest 0, gerant included.
                         Assert.Equal("123|0|1|0|1|0", Requete("SELECT mp || '|' || gerant || '|' || v1 || '|' || v2 || '|' || D3 || '|' || f4 FROM utilisateur WHERE nom_user = 'Vendeur'"))

                         ' A wrong password is refused with the program's message, then the right one opens the session.
                         Dim refus As DialogResult
                         ' The first Confirmer with 999 must leave the dialog open with its
                         ' DialogResult still None, so the same form is reused for the right
                         ' password.
                         p.Quand(Of Mot_Passe_Form)(Sub(m)
                                                        m.utilisateurComboBox.SelectedValue = "Vendeur"
                                                        m.Mot_Passe_TextBox.Text = "999"
                                                        m.Confirmer_Button.PerformClick()
                                                        refus = m.DialogResult
                                                        m.Mot_Passe_TextBox.Text = "123"
                                                        m.Confirmer_Button.PerformClick()
                                                    End Sub)
                         ' The login dialog is answered by the pilot while this call waits, so the
                         ' asserts below see the session already changed.
                         f.ChangerLaSession.PerformClick()
                         Assert.Equal(DialogResult.None, refus)
                         Assert.Contains("Veuillez confirmer le mot de passe", p.Messages)
                         ' The new session carries Vendeur's id, and the main window enables only
                         ' his rights: v1 and D3 on, v2 and F4 off, the dashboard hidden.
                         Assert.Equal(CInt(Requete("SELECT idf_user FROM utilisateur WHERE nom_user = 'Vendeur'")), f.pidf_user)
                         Assert.Contains("Utilisateur: Vendeur", f.Text)
                         Assert.True(f.v1.Enabled)
                         Assert.True(f.D3.Enabled)
                         Assert.False(f.v2.Enabled)
                         Assert.False(f.F4.Enabled)
                         Assert.False(f.Tableau_BordPanel.Visible)

                         ' Back to the admin (the login form fills in his password).
                         p.Quand(Of Mot_Passe_Form)(Sub(m)
                                                        m.utilisateurComboBox.SelectedValue = "Admin"
                                                        m.Confirmer_Button.PerformClick()
                                                    End Sub)
                         f.ChangerLaSession.PerformClick()
                         ' Admin is user 1 of the seed; his session brings back F4 and the
                         ' dashboard.
                         Assert.Equal(1, f.pidf_user)
                         Assert.True(f.F4.Enabled)
                         Assert.True(f.Tableau_BordPanel.Visible)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Une_connexion_refusee_par_la_date_garde_l_utilisateur_en_cours()
        SurUnFil(Sub()
                     NouvellesDonnees()
                     Using p As New Pilote()
                         Dim f = DemarrageTests.Demarrer(p, "1990")
                         Dim titre = f.Text
                         ' Adds a second user and sets a working date of 2099, so the program's
                         ' date check refuses his login; Annuler then closes the dialog.
                         Requete("INSERT INTO utilisateur (nom_user, mp, gerant, f4) VALUES ('Caissier', '321', 0, 0); UPDATE preferences SET date_jour = '2099-01-01 00:00:00'")
                         p.Quand(Of Mot_Passe_Form)(Sub(m)
                                                        m.utilisateurComboBox.SelectedValue = "Caissier"
                                                        m.Mot_Passe_TextBox.Text = "321"
                                                        m.Confirmer_Button.PerformClick()
                                                        m.Annuler_Button.PerformClick()
                                                    End Sub)
                         f.ChangerLaSession.PerformClick()
                         Assert.Contains("Attention , Corriger votre date systéme SVP ou contacter votre Administrateur", p.Messages)
                         ' After the refusal, the user id stays 1 and the title is unchanged, so
                         ' the previous session is kept.
                         Assert.Equal({1, titre}, {f.pidf_user, f.Text})
                         Assert.True(f.F4.Enabled)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Quitter_demande_confirmation_et_Revenir_garde_la_fenetre_ouverte()
        SurUnFil(Sub()
                     NouvellesDonnees()
                     Using p As New Pilote()
                         Dim f = DemarrageTests.Demarrer(p, "1990")
                         Dim demandes As Integer = 0
                         ' The closing dialog is answered with Button1 each time it shows; the
                         ' asserts below prove that this choice keeps the window open.
                         p.Quand(Of Fermer_session_Form)(Sub(x)
                                                             demandes += 1
                                                             x.Button1.PerformClick()
                                                         End Sub)
                         f.QuitterToolStripMenuItem.PerformClick()
                         ' Both ways out, the menu item and terminer, must ask for confirmation:
                         ' two prompts, and the window neither disposed nor hidden.
                         f.terminer.PerformClick()
                         Assert.Equal(2, demandes)
                         Assert.False(f.IsDisposed)
                         Assert.True(f.Visible)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Le_dernier_utilisateur_ne_se_supprime_pas_et_Gerant_coche_tous_les_droits()
        SurUnFil(Sub()
                     NouvellesDonnees()
                     Using p As New Pilote()
                         Dim f = DemarrageTests.Demarrer(p, "1990")
                         ' Message boxes get Yes, so any prompt before deletion is accepted and
                         ' the refusal comes from the program's check on the last user.
                         p.Reponse = DialogResult.Yes
                         p.Quand(Of Utilisateur_Form)(Sub(u)
                                                          ' Admin is the only user, so deleting him must be
                                                          ' refused and his row kept.
                                                          u.supprimer_btn.PerformClick()
                                                          u.Nouveau_btn.PerformClick()
                                                          Saisir(u.Nom_userTextBox, "Text", "Chef")
                                                          Saisir(u.MpTextBox, "Text", "456")
                                                          ' CheckBox has no PerformClick, so its protected
                                                          ' OnClick is invoked to raise Click as a mouse click
                                                          ' would. This toggles Gerant and lets the form tick
                                                          ' every right.
                                                          u.GerantCheckBox.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(u.GerantCheckBox, New Object() {EventArgs.Empty})
                                                          u.ok_Button.PerformClick()
                                                      End Sub)
                         f.F4.PerformClick()
                         Assert.Contains("Impossible de vider la table des utilisateurs ,ATTENTION", p.Messages)
                         Assert.Equal(1L, Requete("SELECT COUNT(*) FROM utilisateur WHERE nom_user = 'Admin'"))
                         ' Six rights taken from across the tabs are all 1 once Gerant is checked.
                         Assert.Equal("1|1|1|1|1|1", Requete("SELECT gerant || '|' || bt1 || '|' || v1 || '|' || D13 || '|' || ST10 || '|' || bt13 FROM utilisateur WHERE nom_user = 'Chef'"))
                     End Using
                 End Sub)
    End Sub

End Class
