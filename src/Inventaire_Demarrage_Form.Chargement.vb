' Sets up the form for entering an opening inventory in the exercice held in Demmarage_Form.ex. On
' load, each table adapter gets the shared connection, lookup tables are filled, and inventory
' headers are loaded, filtered by exercice and document code. If a header exists, its detail lines
' are loaded too. Editing controls stay disabled until Nouveau_Button_Click creates, saves and
' reloads the single allowed header. A timer blinks the one-inventory rule.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Partial Public Class Inventaire_Demarrage_Form
    Inherits System.Windows.Forms.Form

    Private Sub Inventaire_Demarrage_Form_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Clears the flag that Load sets to True once products and exercices are filled.
        ok_combo = False
    End Sub
    Private Sub Inventaire_Demarrage_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Mouvements_DetailDataGridView.Refresh()

        ' The Mouvements filter is used here and again after saving, and it matches the code_doc
        ' default set in Nouveau_Button_Click, so the new header shows after the reload.
        pdoc = "ID"

        PreferencesTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)

        MVT_INVTableAdapter.Connection = Demmarage_Form.con
        Me.MVT_INVTableAdapter.Fill(Me.DataSet_Divers.MVT_INV, Demmarage_Form.ex)
        ProduitTableAdapter.Connection = Demmarage_Form.con
        Me.ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)
        ExerciceTableAdapter.Connection = Demmarage_Form.con
        Me.ExerciceTableAdapter.Fill(Me.Renvora2017DataSet.Exercice)
        ok_combo = True
        MouvementsTableAdapter.Connection = Demmarage_Form.con
        Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
        MagasinsTableAdapter.Connection = Demmarage_Form.con
        Me.MagasinsTableAdapter.Fill(Me.Renvora2017DataSet.magasins)
        Famille_produitTableAdapter.Connection = Demmarage_Form.con
        Me.Famille_produitTableAdapter.Fill(Me.Renvora2017DataSet.famille_produit)
        Unite_mesureTableAdapter.Connection = Demmarage_Form.con
        Me.Unite_mesureTableAdapter.Fill(Me.Renvora2017DataSet.unite_mesure)
        ' These two adapters get the connection now but are filled only when a header exists.
        Mouvements_DetailTableAdapter.Connection = Demmarage_Form.con
        Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        Un_utilisateurTableAdapter.Connection = Demmarage_Form.con
        Me.Un_utilisateurTableAdapter.Fill(Me.DataSet_tiers.un_utilisateur, Demmarage_Form.pidf_user)
        Dim x As Integer = 0
        ' With no header, x stays 0 and no details load. Otherwise the current header's mvt_idf
        ' drives the detail and total fills, and Nouveau is disabled.
        If MouvementsBindingSource.Count > 0 Then
            x = MouvementsBindingSource.Current("mvt_idf")
            Nouveau_Button.Enabled = False
            Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, x)
            Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, x)

        End If

        ' Total units times purchase price. For example, 3 cartons of 12 plus 5 units at 2.5 gives
        ' (36+5)*2.5 = 102.5.
        Me.Renvora2017DataSet.Mouvements_Detail.sous_totalColumn.Expression = "((nbr_carton*colisage)+nbr_unite)*prix_achat"

        Valider_Button.Enabled = False
        Button_Inserer.Enabled = False
        Button_Inserer_Tous.Enabled = False
        Mouvements_DetailDataGridView.Enabled = False
        ProduitDataGridView.Enabled = False
        sauv_lignes_Button.Enabled = False
        supp_lignes_Button.Enabled = False
        Timer1.Start()
        RechTextBox.Select()
        Mouvements_DetailDataGridView.Refresh()
        Mouvements_DetailDataGridView.Refresh()
        Mouvements_DetailDataGridView.Refresh()
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick


        ' Switching between the message and empty text on each tick makes the note blink.
        If signal.Text = "" Then
            signal.Text = "N.B. : Vous pouvez avoir un seul inventaire initial par exercice."
        Else
            signal.Text = ""
        End If

    End Sub

    Private Sub Nouveau_Button_Click(sender As Object, e As EventArgs) Handles Nouveau_Button.Click


        ' The count comes from the filtered Fill, so this allows one header per exercice.
        If MouvementsBindingSource.Count() > 0 Then

            MsgBox("Vous ne pouvez prendre qu'un seul inventaire par Exercice")

        Else

            ' Defaults must be set before AddNew so the new row takes them.
            With Me.Renvora2017DataSet.Mouvements
                .num_BonColumn.DefaultValue = "000001"
                .exColumn.DefaultValue = Demmarage_Form.ex
                .date_bonColumn.DefaultValue = Demmarage_Form.dj

                .code_docColumn.DefaultValue = "ID"
                .montant_remiseColumn.DefaultValue = 0
            End With

            Try
                MouvementsBindingSource.AddNew()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try
                ' Validate and EndEdit commit the pending row before Update writes it. On failure,
                ' the reload drops the unsaved row, and the editing controls stay locked.
                Me.Validate()
                Me.MouvementsBindingSource.EndEdit()
                Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)

            Catch EX As Exception
                MsgBox(EX.Message)
                Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
                Exit Sub
            End Try
            Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
            Date_BonMaskedTextBox1.Select()
            Date_BonMaskedTextBox1.SelectAll()
            ' Only after a successful save do the editing controls unlock.
            Modifier_Button.Enabled = False
            Valider_Button.Enabled = True
            Button_Inserer.Enabled = True
            Button_Inserer_Tous.Enabled = True
            Mouvements_DetailDataGridView.Enabled = True
            ProduitDataGridView.Enabled = True

            Nouveau_Button.Enabled = False
        End If

    End Sub


End Class
