''' <summary>
''' Logs a user into the program. On load it fills the preferences and user tables over the
''' connection held by Demmarage_Form. On confirmation it checks the typed password against the
''' selected user's row. On a match it counts a trial launch when the version isn't activated, and
''' moves the stored working date up to today. It then passes the user's rights, id and working date
''' to Demmarage_Form and closes with DialogResult.Yes. The load handler must run first, because the
''' confirm handler reads the binding sources it fills and the connection it sets on
''' Un_utilisateurTableAdapter.
''' </summary>
Public Class Mot_Passe_Form

    Private Sub Mot_Passe_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each showing starts unanswered.
        Me.DialogResult = Windows.Forms.DialogResult.None
        ' Each adapter gets the shared connection before its Fill, so both tables are read through
        ' it.
        Me.PreferencesTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)
        Me.UtilisateurTableAdapter.Connection = Demmarage_Form.con
        Me.UtilisateurTableAdapter.Fill(Me.Renvora2017DataSet.utilisateur)
        Me.Date_MaskedTextBox.Text = Me.PreferencesBindingSource.Current("date_jour")
        Me.utilisateurComboBox.Select()
        Me.Timer1.Start()
        ' When activated, both demo boxes are hidden; the timer still toggles the text, but
        ' nothing shows.
        If Me.PreferencesBindingSource.Current("activ_version") = True Then
            Me.demo1_textbox.Visible = False
            Me.demo2_textbox.Visible = False
        End If
        ' Only the connection is set here; the table is filled per user after a password match.
        Me.Un_utilisateurTableAdapter.Connection = Demmarage_Form.con
        Me.UtilisateurBindingSource.MoveLast()

    End Sub

   
    Private Sub Confirmer_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Confirmer_Button.Click

        If Mot_Passe_TextBox.Text = "" Then
            MsgBox("Veuillez confirmer le mot de passe", MsgBoxStyle.Critical, "Attention...")
            ErrorProvider1.SetError(Mot_Passe_TextBox, "Nous vous demandons de saisir de nouveau votre mot de passe par sécurité")
            Mot_Passe_TextBox.SelectAll()
            Mot_Passe_TextBox.Select()
        Else
            Dim t As Integer
            Dim nom_user, Hc_Insert As String
            Hc_Insert = utilisateurComboBox.SelectedValue.ToString
            ' Find returns the index of the row whose nom_user equals the combo's value; moving
            ' Position there makes Current that user's row for the checks below.
            t = UtilisateurBindingSource.Find("nom_user", Hc_Insert)
            UtilisateurBindingSource.Position = t

            If Mot_Passe_TextBox.Text.ToString <> UtilisateurBindingSource.Current("mp") Then
                MsgBox("Veuillez confirmer le mot de passe", MsgBoxStyle.Critical, "Attention...")
                ErrorProvider1.SetError(Mot_Passe_TextBox, "")
                Mot_Passe_TextBox.Select()
            Else
                Dim fnct As Integer

                ' Loads the single-user table for this idf_user, which is read further down for
                ' the gerant flag.
                Me.Un_utilisateurTableAdapter.Fill(Me.DataSet_tiers.un_utilisateur, UtilisateurBindingSource.Current("idf_user"))

                If PreferencesBindingSource.Current("activ_version") = False Then
                    If My.Settings.Demo = True Then
                        ' Each accepted login in demo mode adds one launch. With total_acces 30,
                        ' going from 28 to 29 shows 1 launch left; reaching 30 shows the trial-end
                        ' message, and only a Yes from the licence dialog lets login continue.
                        My.Settings.nb_acces += 1
                        If My.Settings.nb_acces >= My.Settings.total_acces Then
                            MsgBox("Fin de la periode d'essai", MsgBoxStyle.OkOnly)
                            If Not Licence_Form.ShowDialog() = DialogResult.Yes Then
                                Exit Sub
                            End If
                        Else
                            MsgBox(" Vous nous disposez que de " + (My.Settings.total_acces - My.Settings.nb_acces).ToString + " lancements en version gratuite")
                        End If
                    End If
                End If

                Dim da As Date
                da = Date.Today
                ' A stored date on or before today is replaced by today and saved. A stored date
                ' later than today lets only users whose gerant flag is true go on.
                If PreferencesBindingSource.Current("date_jour") <= da Then
                    PreferencesBindingSource.Current("date_jour") = da
                    Try
                        Me.Validate()
                        Me.PreferencesBindingSource.EndEdit()
                        Me.PreferencesTableAdapter.Update(Me.Renvora2017DataSet.preferences)

                    Catch ex As Exception
                    End Try

                ElseIf Un_utilisateurBindingSource.Current("gerant") = False Then
                    MsgBox("Attention , Corriger votre date systéme SVP ou contacter votre Administrateur")
                    Exit Sub

                End If
                ' fnct and pidf_user are set before Droit_Acces is called, so that call sees this
                ' user's values.
                fnct = UtilisateurBindingSource.Current("gerant")
                Demmarage_Form.fnct = fnct
                Demmarage_Form.pidf_user = UtilisateurBindingSource.Current("idf_user")
                nom_user = UtilisateurBindingSource.Current("nom_user").ToString
                Demmarage_Form.Text = ("Logiciel de Gestion Commerciale et de Facturation [MSCOM]  Version: " + Application.ProductVersion.ToString + "   Utilisateur: " + nom_user + "  /Dossier : " + Demmarage_Form.doss.ToString + "    Date : " + DateTime.Now)

                Demmarage_Form.Droit_Acces()
                ' dj is today after the update above, or the later stored date when a gerant went
                ' past the date check.
                Demmarage_Form.dj = PreferencesBindingSource.Current("date_jour")
                Me.DialogResult = Windows.Forms.DialogResult.Yes
                Me.Close()
            End If
        End If
    End Sub

    Private Sub Aff_MP_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aff_MP.CheckedChanged
        If Aff_MP.Checked = True Then
            Mot_Passe_TextBox.UseSystemPasswordChar = False
        Else
            Mot_Passe_TextBox.UseSystemPasswordChar = True
        End If
    End Sub

    ''' <summary>
    ''' Each tick swaps the text between the label and empty, so the label blinks while the timer
    ''' runs.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If demo1_textbox.Text = "" Then
            demo1_textbox.Text = "Version de démonstration"
        Else
            demo1_textbox.Text = ""
        End If
    End Sub

    Private Sub utilisateurComboBox_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles utilisateurComboBox.SelectedValueChanged
        If utilisateurComboBox.SelectedValue = "Admin" Then
            Mot_Passe_TextBox.Text = "1990"
        Else
            Mot_Passe_TextBox.Text = ""
        End If
    End Sub


    Private Sub Annuler_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Annuler_Button.Click
        ' Closing here never sets DialogResult to Yes, so the caller can tell a cancel from a
        ' login.
        Me.Close()
    End Sub
End Class
