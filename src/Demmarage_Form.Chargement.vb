' Runs the start-up sequence of the main form when it loads: the user picks a dossier in
' connection_form, the dossier's database file is checked and test-opened, and Mot_Passe_Form must
' then succeed. Any failed step closes the form and exits the application. After that, the shared
' connection con is handed to every table adapter, and the working exercise is taken from the
' exercise table and saved into the preferences. The dashboard labels and indicators are then
' filled from the query tables.
Imports System.Data.OleDb
Imports IxroRa.DataSet_tiersTableAdapters

Partial Public Class Demmarage_Form
    Inherits System.Windows.Forms.Form

    Private Sub Demmarage_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim s As String
        Dim i As Integer
        ' Only a Yes result lets loading go on; any other result ends the application before any
        ' data is touched.
        If connection_form.ShowDialog() <> Windows.Forms.DialogResult.Yes Then
            MeClose = False
            Me.Close()
            Application.Exit()
            Exit Sub
        End If

        Me.DosseirTableAdapter.Connection = connection_form.conect
        Me.DosseirTableAdapter.Fill(Me.DossierDataSet.Dosseir)

        ' This copies the dossier selected in connection_form, so doss, Emplac_BDD and the label
        ' below all describe the same row.
        Me.DosseirBindingSource.Position = connection_form.DosseirBindingSource.Position

        Me.doss = Me.DosseirBindingSource.Current("designation")
        Me.Emplac_BDD = Me.DosseirBindingSource.Current("chemin")

        Me.dossierLabel.Text = "Dossier : " & Trim(Me.DosseirBindingSource.Current("designation"))

        ' The database path comes from connection_form's current row, which has the same position
        ' as this form's row after the sync above.
        s = " Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + connection_form.DosseirBindingSource.Current("chemin")
        s = s + ";Persist Security Info=True;Jet OLEDB:Database Password=1990"

        ' The file is checked before opening because a wrong path would otherwise surface only as
        ' the generic connection failure below.
        If Not My.Computer.FileSystem.FileExists(connection_form.DosseirBindingSource.Current("chemin")) Then
            MsgBox("Base de données introuvable , Donner un chemin Correct SVP...")
            MeClose = False
            Me.Close()
            Application.Exit()
            Exit Sub
        End If
        Me.BD_Connecte = (Me.DosseirBindingSource.Current("chemin")).ToString
        Me.con.ConnectionString = s
        Try
            ' The connection is opened and closed at once, only to prove that the file and
            ' password work; the table adapters later open con as they need it.
            Me.con.Open()
        Catch ex As Exception
            MsgBox("Echec de connexion")
            Me.Close()
            Application.Exit()
            Exit Sub
        End Try
        Me.con.Close()

        If Mot_Passe_Form.ShowDialog() <> System.Windows.Forms.DialogResult.Yes Then
            Me.Close()
            Application.Exit()
            Exit Sub
        End If

        Me.Timer1.Start()
        Me.Timer3.Start()
        ' Constraints are turned off on DataSet_Divers so that the dashboard queries can be filled
        ' into it without key or relation checks rejecting rows.
        Me.DataSet_Divers.EnforceConstraints = False
        Me.Un_utilisateurTableAdapter.Connection = Me.con

        Me.ExerciceTableAdapter.Connection = Me.con
        Me.ExerciceTableAdapter.Fill(Me.Renvora2017DataSet.Exercice)
        Me.PreferencesTableAdapter.Connection = Me.con
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)
        i = 0
        ' Every exercise row is visited, so the last one with cloture = False wins. For example,
        ' with 17 closed and 18 and 19 open, ex ends as 19 and preferences is saved twice. If none
        ' is open, ex keeps its earlier value.
        For i = 0 To Me.ExerciceBindingSource.Count - 1
            Me.ExerciceBindingSource.Position = i
            If Me.ExerciceBindingSource.Current("cloture") = False Then
                Me.ex = Me.ExerciceBindingSource.Current("ex")
                Me.PreferencesBindingSource.Current("ex") = Me.ExerciceBindingSource.Current("ex")
                Try
                    ' The preference change is committed and written back to the database at once,
                    ' so the working exercise is kept between sessions.
                    Me.Validate()
                    Me.PreferencesBindingSource.EndEdit()
                    Me.PreferencesTableAdapter.Update(Me.Renvora2017DataSet.preferences)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            End If
        Next
        ' The dashboard panel is shown only when the current user row has gerant set to True.
        If Me.Un_utilisateurBindingSource.Current("gerant") = True Then
            Me.Tableau_BordPanel.Visible = True
        End If
        Me.Exercice.Text = "Année 20" + Me.ex
        ' Both comparisons are strict, so the reminder appears only from 21 to 30 December of the
        ' working exercise year. For example, ex "19" gives a window from 21/12/2019 to
        ' 30/12/2019.
        If Date.Compare(Date.Today, CDate("20/12/20" + Me.ex.ToString)) > 0 And Date.Compare(Date.Today, CDate("31/12/20" + Me.ex.ToString)) < 0 Then
            MsgBox("Attention !!! N'oubliez pas la Clôture  du 31-12-20" + Me.ex.ToString + " pour plus d'informations appeler le N° 0600 00 00 01 / 0500 00 00 02")
        End If

        s = Me.PreferencesBindingSource.Current("font_ecran")
        ' An empty or missing image path leaves the PictureBox image unchanged instead of raising
        ' an error.
        If s <> "" Then
            If My.Computer.FileSystem.FileExists(s) Then
                Me.PictureBox.Image = Image.FromFile(s)
            End If
        End If

        'Tableau de bord
        Me.Commandes_depasseesTableAdapter.Connection = Me.con
        Me.Commandes_depasseesTableAdapter.Fill(Me.DataSet_Divers.commandes_depassees)
        Me.Commandes_activesTableAdapter.Connection = Me.con
        Me.Commandes_activesTableAdapter.Fill(Me.DataSet_Divers.commandes_actives)
        Me.BLs_non_LivrerTableAdapter.Connection = Me.con
        Me.BLs_non_LivrerTableAdapter.Fill(Me.DataSet_Divers.BLs_non_Livrer)

        ' Each dashboard block follows the same pattern: a non-zero count gives a red message with
        ' the count, and zero gives a green message. Each block shows exactly one control from its
        ' op pair. For active orders, op9 is shown when the count is above zero, whereas the other
        ' blocks show the even-numbered control in that case.
        If Me.Commandes_activesBindingSource.Count > 0 Then
            Me.cmd_actives_Label.Text = "IL Y' a :  " + Me.Commandes_activesBindingSource.Count.ToString + "  Commandes Active (s) "
            Me.cmd_actives_Label.ForeColor = Color.Red
            op9.Visible = True
            op10.Visible = False
        Else
            Me.cmd_actives_Label.Text = "Pas de Commandes Actives !  "
            Me.cmd_actives_Label.ForeColor = Color.Green
            op9.Visible = False
            op10.Visible = True
        End If
        If Me.Commandes_depasseesBindingSource.Count > 0 Then
            Me.cmd_depasse_Label.Text = "IL Y' a :  " + Me.Commandes_depasseesBindingSource.Count.ToString + "  Commande (s) en Retard"
            Me.cmd_depasse_Label.ForeColor = Color.Red
            op1.Visible = False
            op2.Visible = True
        Else
            Me.cmd_depasse_Label.Text = "Pas de Commandes en Retard !  "
            Me.cmd_depasse_Label.ForeColor = Color.Green
            op1.Visible = True
            op2.Visible = False
        End If

        Me.Produit_inferieur_MinTableAdapter.Connection = Me.con
        Me.Produit_inferieur_MinTableAdapter.Fill(Me.DataSet_Divers.produit_inferieur_Min)
        If Me.Produit_inferieur_MinBindingSource.Count > 0 Then
            Me.prod_min.Text = "IL Y' a :  " + Me.Produit_inferieur_MinBindingSource.Count.ToString + "  Produit (s) Inférieur au Stock Min"
            Me.prod_min.ForeColor = Color.Red
            op3.Visible = False
            op4.Visible = True
        Else
            Me.prod_min.Text = "Le Stock est Stable !  "
            Me.prod_min.ForeColor = Color.Green
            op3.Visible = True
            op4.Visible = False
        End If

        Me.Produits_superieur_MaxTableAdapter.Connection = Me.con
        Me.Produits_superieur_MaxTableAdapter.Fill(Me.DataSet_Divers.produits_superieur_Max)
        If Me.Produits_superieur_MaxBindingSource.Count > 0 Then
            Me.prod_max.Text = "IL Y' a :  " + Me.Produits_superieur_MaxBindingSource.Count.ToString + "  Produit (s) supperieur au Stock Max"
            Me.prod_max.ForeColor = Color.Red
            op5.Visible = False
            op6.Visible = True
        Else
            Me.prod_max.Text = "Le Stock est Stable !  "
            Me.prod_max.ForeColor = Color.Green
            op5.Visible = True
            op6.Visible = False
        End If

        If Me.BLs_non_LivrerBindingSource.Count > 0 Then
            Me.bl_non_livrer.Text = "IL Y'a :  " + Me.BLs_non_LivrerBindingSource.Count.ToString + "  Bon(s) non Livré(s) "
            Me.bl_non_livrer.ForeColor = Color.Red
            op7.Visible = False
            op8.Visible = True
        Else
            Me.bl_non_livrer.Text = "Pas de Bl non Livré "
            Me.bl_non_livrer.ForeColor = Color.Green
            op7.Visible = True
            op8.Visible = False
        End If

        ' Timer2 and Timer4 start only after all dashboard tables are filled. Timer1 and Timer3
        ' start right after the password step.
        Me.Timer2.Start()
        Me.Timer4.Start()

    End Sub

End Class
