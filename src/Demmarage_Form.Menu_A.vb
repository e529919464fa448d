Partial Public Class Demmarage_Form

    ''' <summary>
    ''' Sets each entry of the main window from the right of the same name of the current user
    ''' (un_utilisateur filled with pidf_user).
    ''' </summary>
    Public Sub Droit_Acces()
        ' Each column of the user row may drive one menu item of the same name.
        Dim nom As String
        Dim p As Reflection.PropertyInfo
        Me.Un_utilisateurTableAdapter.Connection = Me.con
        Me.Un_utilisateurTableAdapter.Fill(Me.DataSet_tiers.un_utilisateur, Me.pidf_user)
        ' With no user row nothing is changed, so every item keeps the state it already had.
        If Me.DataSet_tiers.un_utilisateur.Rows.Count = 0 Then Exit Sub
        For Each c As DataColumn In Me.DataSet_tiers.un_utilisateur.Columns
            ' Four columns are named differently from their item. The lower-cased match maps them,
            ' for example column b_avarie to item BAv. Every other column is looked up under its
            ' own name.
            Select Case c.ColumnName.ToLower
                Case "bt13" : nom = "btn13"
                Case "b_transfert" : nom = "BT"
                Case "b_avarie" : nom = "BAv"
                Case "etat_timbre_timbre" : nom = "ETF"
                Case Else : nom = c.ColumnName
            End Select
            ' Designer controls are reached as properties of the form. IgnoreCase finds an item
            ' spelled in another case, and NonPublic also covers members that are not public.
            p = Me.GetType().GetProperty(nom, Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
            ' A column is skipped silently if no member matches, if the member is not a
            ' ToolStripItem, or if the column is not Boolean.
            If p IsNot Nothing AndAlso GetType(ToolStripItem).IsAssignableFrom(p.PropertyType) AndAlso c.DataType Is GetType(Boolean) Then
                ' A null right counts as refused. AndAlso stops before the value is read, so
                ' DBNull disables the item and only a stored True enables it.
                CType(p.GetValue(Me, Nothing), ToolStripItem).Enabled = Not IsDBNull(Me.DataSet_tiers.un_utilisateur.Rows(0)(c)) AndAlso Me.DataSet_tiers.un_utilisateur.Rows(0)(c)
            End If
        Next
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The clock label is refreshed on each tick, in 24-hour time.
        Me.date_temp.Text = Date.Now.ToString("HH:mm:ss")
    End Sub

    ''' <summary>
    ''' Blinks the picture of each dashboard line that has rows to show.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Only lines that Ligne_Tableau left red, meaning a count above zero, blink their op_oui
        ' picture. A green line keeps its pictures as Ligne_Tableau set them.
        If Me.cmd_actives_Label.ForeColor = Color.Red Then op9.Visible = Not op9.Visible
        If Me.cmd_depasse_Label.ForeColor = Color.Red Then op2.Visible = Not op2.Visible
        If Me.prod_min.ForeColor = Color.Red Then op4.Visible = Not op4.Visible
        If Me.prod_max.ForeColor = Color.Red Then op6.Visible = Not op6.Visible
        If Me.bl_non_livrer.ForeColor = Color.Red Then op8.Visible = Not op8.Visible
    End Sub

    Private Sub F1_Click(sender As Object, e As EventArgs) Handles F1.Click
        ' Confirmer opens the chosen dossier: its database, a new login, its year and its dashboard.
        If connection_form.ShowDialog() <> Windows.Forms.DialogResult.Yes Then Exit Sub
        ' The path comes from the row selected in the dossier chooser.
        Dim chemin As String = connection_form.DosseirBindingSource.Current("chemin").ToString
        ' Choosing the dossier that is already open does nothing.
        If chemin = Me.BD_Connecte Then Exit Sub
        If Not My.Computer.FileSystem.FileExists(chemin) Then
            MsgBox("Base de données introuvable , Donner un chemin Correct SVP...")
            Exit Sub
        End If
        ' The old connection string and dossier name are kept so that a refused login can put them
        ' back.
        Dim ancienne As String = Me.con.ConnectionString
        Dim ancien_doss As String = Me.doss
        Me.doss = connection_form.DosseirBindingSource.Current("designation")
        ' The shared connection is switched before the login dialog opens. It is restored below if
        ' that dialog does not return Yes.
        Me.con.ConnectionString = " Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + chemin + ";Persist Security Info=True;Jet OLEDB:Database Password=1990"
        If Mot_Passe_Form.ShowDialog() <> Windows.Forms.DialogResult.Yes Then
            ' Without a login the session stays on the dossier it had.
            Me.con.ConnectionString = ancienne
            Me.doss = ancien_doss
            Exit Sub
        End If
        ' Only after a successful login do both path fields record the new dossier. The dossier
        ' list is then reloaded and positioned on it.
        Me.BD_Connecte = chemin
        Me.Emplac_BDD = chemin
        Me.dossierLabel.Text = "Dossier : " & Trim(Me.doss)
        Me.DosseirTableAdapter.Fill(Me.DossierDataSet.Dosseir)
        Me.DosseirBindingSource.Position = Me.DosseirBindingSource.Find("chemin", chemin)

        ' As at the start: the last year not closed is the current one.
        Me.ExerciceTableAdapter.Fill(Me.Renvora2017DataSet.Exercice)
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)
        ' Every row is visited, and a later open year overwrites an earlier one. With rows 22 open
        ' then 23 open, ex ends as 23. If no year is open, ex keeps its previous value.
        For Each r As DataRow In Me.Renvora2017DataSet.Exercice.Rows
            If r("cloture") = False Then Me.ex = r("ex")
        Next
        ' The chosen year is saved into the preference row. A failed save only shows its message,
        ' and the switch goes on.
        Me.PreferencesBindingSource.Current("ex") = Me.ex
        Try
            Me.PreferencesBindingSource.EndEdit()
            Me.PreferencesTableAdapter.Update(Me.Renvora2017DataSet.preferences)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' ex supplies the last digits after the fixed "20", so 23 shows Année 2023.
        Me.Exercice.Text = "Année 20" + Me.ex
        ' The dashboard is shown only when the logged-in user's row has gerant set.
        Me.Tableau_BordPanel.Visible = Me.Un_utilisateurBindingSource.Current("gerant")

        ' Each Fill returns the number of rows it loaded, and that number becomes the count shown
        ' on its dashboard line.
        Ligne_Tableau(Me.Commandes_activesTableAdapter.Fill(Me.DataSet_Divers.commandes_actives), Me.cmd_actives_Label, "IL Y' a :  {0}  Commandes Active (s) ", "Pas de Commandes Actives !  ", op9, op10)
        Ligne_Tableau(Me.Commandes_depasseesTableAdapter.Fill(Me.DataSet_Divers.commandes_depassees), Me.cmd_depasse_Label, "IL Y' a :  {0}  Commande (s) en Retard", "Pas de Commandes en Retard !  ", op2, op1)
        Ligne_Tableau(Me.Produit_inferieur_MinTableAdapter.Fill(Me.DataSet_Divers.produit_inferieur_Min), Me.prod_min, "IL Y' a :  {0}  Produit (s) Inférieur au Stock Min", "Le Stock est Stable !  ", op4, op3)
        Ligne_Tableau(Me.Produits_superieur_MaxTableAdapter.Fill(Me.DataSet_Divers.produits_superieur_Max), Me.prod_max, "IL Y' a :  {0}  Produit (s) supperieur au Stock Max", "Le Stock est Stable !  ", op6, op5)
        Ligne_Tableau(Me.BLs_non_LivrerTableAdapter.Fill(Me.DataSet_Divers.BLs_non_Livrer), Me.bl_non_livrer, "IL Y'a :  {0}  Bon(s) non Livré(s) ", "Pas de Bl non Livré ", op8, op7)
    End Sub

    ''' <summary>
    ''' One line of the dashboard, as the start writes it: red with its count, or green.
    ''' </summary>
    Private Sub Ligne_Tableau(n As Integer, l As Label, texte As String, vide As String, op_oui As PictureBox, op_non As PictureBox)
        ' With n = 3 the line shows the formatted text with 3, in red, and op_oui is visible. With
        ' n = 0 it shows vide in green, and op_non is visible instead. Timer2 tests the red colour
        ' to decide what blinks.
        l.Text = If(n > 0, String.Format(texte, n), vide)
        l.ForeColor = If(n > 0, Color.Red, Color.Green)
        op_oui.Visible = n > 0
        op_non.Visible = n = 0
    End Sub

    Private Sub F2_Click(sender As Object, e As EventArgs) Handles F2.Click
        Parametre_Form.ShowDialog()
    End Sub

    Private Sub F3_Click(sender As Object, e As EventArgs) Handles F3.Click
        Identification_Form.ShowDialog()
    End Sub

    Private Sub F4_Click(sender As Object, e As EventArgs) Handles F4.Click
        Utilisateur_Form.ShowDialog()
    End Sub

    Private Sub f5_Click(sender As Object, e As EventArgs) Handles f5.Click
        Cloture_Annuel_Form.ShowDialog()
    End Sub

    Private Sub f6_Click(sender As Object, e As EventArgs) Handles f6.Click
        Changement_exercice_Form.ShowDialog()
    End Sub

    Private Sub f7_Click(sender As Object, e As EventArgs) Handles f7.Click
        Changement_Date_Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Another user logs in; the login sets the rights. Cancel keeps the current session.
    ''' </summary>
    Private Sub ChangerLaSession_Click(sender As Object, e As EventArgs) Handles ChangerLaSession.Click
        ' Only a successful login refreshes the dashboard for the new user. On cancel nothing
        ' changes.
        If Mot_Passe_Form.ShowDialog() = Windows.Forms.DialogResult.Yes Then
            Me.Tableau_BordPanel.Visible = Me.Un_utilisateurBindingSource.Current("gerant")
        End If
    End Sub

    Private Sub QuitterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitterToolStripMenuItem.Click, terminer.Click
        ' The program closes only if the closing dialog returns Yes.
        If Fermer_session_Form.ShowDialog() = Windows.Forms.DialogResult.Yes Then Me.Close()
    End Sub

    Private Sub CalendrierToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CalendrierToolStripMenuItem.Click
        Calendrier_Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' The system calculator.
    ''' </summary>
    Private Sub CalculatriceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CalculatriceToolStripMenuItem.Click, ToolStripButton1.Click
        Try
            ' Process.Start throws when the program cannot be found or started. The message is
            ' shown instead of letting the error escape.
            Process.Start("calc.exe")
        Catch ex As Exception
            MsgBox("Calculatrice introuvable : " + ex.Message)
        End Try
    End Sub

    Private Sub ThémesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ThémesToolStripMenuItem.Click
        Themes.ShowDialog()
    End Sub

    Private Sub AcheterLicenceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AcheterLicenceToolStripMenuItem.Click
        Licence_Form.ShowDialog()
    End Sub

    Private Sub AProposToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AProposToolStripMenuItem.Click
        A_Propos_Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows or hides the dashboard.
    ''' </summary>
    Private Sub tab_bord_Click(sender As Object, e As EventArgs) Handles tab_bord.Click
        Me.Tableau_BordPanel.Visible = Not Me.Tableau_BordPanel.Visible
    End Sub

    ''' <summary>
    ''' A click on the background puts the dashboard away; "Tableau de Bord" brings it back.
    ''' </summary>
    Private Sub PictureBox_Click(sender As Object, e As EventArgs) Handles PictureBox.Click
        Me.Tableau_BordPanel.Visible = False
    End Sub

    Private Sub pied1_Click(sender As Object, e As EventArgs) Handles pied1.Click
        MsgBox("Pour plus d'informations appelez le N° : 0600 00 00 01 / 0500 00 00 02", MsgBoxStyle.Information, "Assistance")
    End Sub

    ''' <summary>
    ''' Remote assistance through AnyDesk, where it is installed.
    ''' </summary>
    Private Sub pied2_Click(sender As Object, e As EventArgs) Handles pied2.Click
        Try
            ' A missing program raises an exception here, which becomes an information message.
            Process.Start("AnyDesk.exe")
        Catch ex As Exception
            MsgBox("AnyDesk n'est pas installé sur ce poste.", MsgBoxStyle.Information, "Assistance")
        End Try
    End Sub

    ''' <summary>
    ''' A normal end of the session (not a failed start) ends the program with the forms still open.
    ''' </summary>
    Private Sub Demmarage_Form_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Application.Exit closes all open forms and ends the message loop.
        If MeClose Then Application.Exit()
    End Sub

End Class
