' Loads the transfer-slip form's data over the shared connection held by Demmarage_Form, and
' resets state when the form closes. On load, each table adapter is pointed at that connection and
' the lookup tables are filled. Movements are then filtered to document type "BT" in the current
' exercise, and the detail and totals of the current movement are fetched. The shared flag
' ok_combo is raised only after these fills and cleared on close. The form opens with only
' Nouveau_Button enabled.
Imports IxroRa.DataSet_tiersTableAdapters
Imports IxroRa.Renvora2017DataSetTableAdapters
Partial Public Class Bon_Transfert_Form
    Inherits System.Windows.Forms.Form

    Private Sub Bon_Transfert_Form_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        ComboBox3.SelectedText = -1

        ok_combo = False

    End Sub

    Private Sub Bon_Transfert_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Each adapter gets the shared connection before its Fill, so every query runs against the
        ' same database.
        Me.Etat_stock_Tous_produits_sansParamTableAdapter.Connection = Demmarage_Form.con

        Me.Etat_stock_Tous_produits_sansParamTableAdapter.Fill(Me.DataSet_tiers.Etat_stock_Tous_produits_sansParam)

        Me.ExerciceTableAdapter.Connection = Demmarage_Form.con
        Me.ExerciceTableAdapter.Fill(Me.Renvora2017DataSet.Exercice)
        Me.ProduitTableAdapter.Connection = Demmarage_Form.con
        Me.ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)
        Me.ImputationTableAdapter.Connection = Demmarage_Form.con
        Me.ImputationTableAdapter.Fill(Me.Renvora2017DataSet.Imputation)
        Me.FournisseurTableAdapter.Connection = Demmarage_Form.con
        Me.FournisseurTableAdapter.Fill(Me.Renvora2017DataSet.fournisseur)
        Me.MagasinsTableAdapter.Connection = Demmarage_Form.con
        Me.MagasinsTableAdapter.Fill(Me.Renvora2017DataSet.magasins)
        ' No destination is shown until the slip has one.
        ComboBox3.Text = ""
        Me.Famille_produitTableAdapter.Connection = Demmarage_Form.con
        Me.Famille_produitTableAdapter.Fill(Me.Renvora2017DataSet.famille_produit)
        Me.MouvementsTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_DetailTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        Me.Dernier_bonTableAdapter.Connection = Demmarage_Form.con
        ' pdoc must be set here, before both the Dernier_bon fill and the movement fill below use
        ' it.
        pdoc = "BT"
        Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
        ok_combo = True

        Me.MouvementsTableAdapter.Connection = Demmarage_Form.con
        Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)


        Dim idf_m As Integer
        ' Detail and total rows are fetched only when a movement exists, keyed by the current
        ' row's mvt_idf.
        If Me.MouvementsBindingSource.Count > 0 Then
            idf_m = Me.MouvementsBindingSource.Current("mvt_idf")
            Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, idf_m)
            Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, idf_m)
        End If

        ' Computed column per detail line: for 2 cartons at 100 with 20% VAT and a 10% discount, 2
        ' × 100 × 1.2 × 0.9 = 216.
        Me.Renvora2017DataSet.Mouvements_Detail.sous_totalColumn.Expression = "nbr_carton  * (prix_Achat * (1 + taux_tva / 100) * (1-Taux_Remise / 100))"
        If Me.MouvementsBindingSource.Count > 0 Then
            Me.MouvementsBindingSource.MoveLast()
        End If

        Me.Nouveau_Button.Enabled = True
        Me.Valider_Button.Enabled = False

        Me.Button_Inserer.Enabled = False

        Me.ComboBox3.Enabled = False
        Me.MVT_detailDataGridView.Enabled = False

        Me.ProduitDataGridView.Enabled = False

        Me.sauv_lignes_Button.Enabled = False
        Me.supp_lignes_Button.Enabled = False
        Me.Button2.Enabled = False


    End Sub

    ''' <summary>
    ''' An empty DataError handler stops the grid from showing its default error dialog.
    ''' </summary>
    Private Sub ProduitDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ProduitDataGridView.DataError

    End Sub

    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles MVT_detailDataGridView.DataError

    End Sub

End Class
