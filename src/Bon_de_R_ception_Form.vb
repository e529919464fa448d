' Sets up a form for "BR" documents on the shared connection held by Demmarage_Form. Load points
' every table adapter at that connection, fills lookup tables and the "BR" records for exercise
' Demmarage_Form.ex, and moves to the last record. Expression columns on Mouvements_Detail derive
' each line's amounts. Editing controls start disabled, leaving Nouveau enabled. Load raises the
' shared flags leger, youba and ok_combo, and close clears them along with nouveau_bon and bis.
Partial Public Class Bon_de_Réception1_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every close, so a later opening starts from cleared flags.
    ''' </summary>
    Private Sub Bon_de_Réception_Form_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ok_combo = False
        nouveau_bon = False
        leger = False
        bis = False
        youba = False
    End Sub

    Private Sub Bon_de_Réception_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        compt = 0
        leger = True
        youba = True

        ' Each adapter gets the shared connection before its first Fill, because Fill runs its
        ' query on whatever connection is assigned.
        Me.Mode_pmtTableAdapter.Connection = Demmarage_Form.con
        Me.Mode_pmtTableAdapter.Fill(Me.Renvora2017DataSet.mode_pmt)
        Me.PreferencesTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)
        Me.Etat_stock_produitsTableAdapter.Connection = Demmarage_Form.con
        Me.ExerciceTableAdapter.Connection = Demmarage_Form.con
        Me.ExerciceTableAdapter.Fill(Me.Renvora2017DataSet.Exercice)
        Me.ProduitTableAdapter.Connection = Demmarage_Form.con
        Me.ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)

        Me.FournisseurTableAdapter.Connection = Demmarage_Form.con
        Me.MagasinsTableAdapter.Connection = Demmarage_Form.con
        'ne pas charger les MF
        Me.Famille_produitTableAdapter.Connection = Demmarage_Form.con

        Me.MouvementsTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_DetailTableAdapter.Connection = Demmarage_Form.con

        Me.Un_fournisseurTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_Stock_MFTableAdapter.Connection = Demmarage_Form.con

        Me.Dernier_bonTableAdapter.Connection = Demmarage_Form.con
        pdoc = "BR"
        ' Filled with document type "BR" and the current exercise.
        Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
        Me.Un_utilisateurTableAdapter.Connection = Demmarage_Form.con
        Me.Un_utilisateurTableAdapter.Fill(Me.DataSet_tiers.un_utilisateur, Demmarage_Form.pidf_user)
        Me.Produit_matiereTableAdapter.Connection = Demmarage_Form.con

        pdoc = "BR"

        ok_combo = True 'bloquer l'evenement changement combo

        Me.MouvementsTableAdapter.Connection = Demmarage_Form.con
        ' Loaded, so that a new receipt comes last and stays current when Nouveau saves and reloads.
        Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)

        Me.Liste_BRTableAdapter.Connection = Demmarage_Form.con
        ' Lists only the receipts of the current exercise, and MoveLast makes the last one
        ' current.
        Me.Liste_BRTableAdapter.Fill(Me.DataSet_Divers.Liste_BR, Demmarage_Form.ex)
        Me.Liste_BRBindingSource.MoveLast()
        ' Line total with tax and discount. For example, 10 cartons at 100 with 19% tax and 5%
        ' discount gives 10 × 100 × 1.19 × 0.95 = 1130.5, while montant_ht gives 1000.
        Me.Renvora2017DataSet.Mouvements_Detail.sous_totalColumn.Expression = "nbr_carton  * (prix_Achat * (1 + taux_tva / 100) * (1-Taux_Remise / 100))"
        Me.Renvora2017DataSet.Mouvements_Detail.montant_htColumn.Expression = "nbr_carton  * prix_Achat "
        ' With no receipts in this exercise, there is no record to move to.
        If MouvementsBindingSource.Count > 0 Then
            MouvementsBindingSource.MoveLast()
        End If

        Nouveau_Button.Enabled = True

        ' Input and line editing stay locked until a new receipt is started.
        Valider_Button.Enabled = False
        Button_Inserer.Enabled = False
        MVT_detailDataGridView.Enabled = False
        ProduitDataGridView.Enabled = False
        sauv_lignes_Button.Enabled = False
        supp_lignes_Button.Enabled = False
        Button2.Enabled = False
        Button5.Enabled = False
        N_fact_AchatTextBox.Enabled = False
        date_fact_MaskedTextBox.Enabled = False
        n_cmd.Enabled = False
        date_cmd.Enabled = False
        ' Parse fires when a control's value is written back to its bound column, which assumes
        ' each date box has a binding at index 0.
        AddHandler date_fact_MaskedTextBox.DataBindings(0).Parse, AddressOf Date_vide_Parse
        AddHandler date_cmd.DataBindings(0).Parse, AddressOf Date_vide_Parse
        RechNBonTextBox.Select()
        RechNBonTextBox.SelectAll()

    End Sub

    ''' <summary>A date box left blank ("  /  /") gives no date (DBNull) to its column.</summary>
    Private Sub Date_vide_Parse(sender As Object, e As ConvertEventArgs)
        ' Text that still holds a digit, such as "12/  /", trims to "12" and is passed on
        ' unchanged.
        If CStr(e.Value).Trim(" "c, "/"c) = "" Then e.Value = DBNull.Value
    End Sub

End Class
