' Loads the form's lookup and stock tables and lets the user filter the stock grid by product
' text, family or store. Load points each table adapter at the shared Demmarage_Form.con
' connection and fills the lookups. It then fills the "CB" movements for Demmarage_Form.ex and the
' detail and totals of the current movement. The ok_combo flag gates both combo handlers, and each
' filter replaces the one before it.
Imports System.Data.SqlClient
Partial Public Class Bon_casse_Form
    Inherits System.Windows.Forms.Form

    Private Sub Bon_casse_Form_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Clearing the flag makes both combo handlers ignore selection changes until the next Load
        ' sets it again.
        ok_combo = False
    End Sub

    Private Sub Bon_casse_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Both combos start with no selection; any exception from the reset is swallowed.
        Try
            ComboBox1.SelectedIndex = -1
            ComboBox2.SelectedIndex = -1
        Catch ex As Exception

        End Try

        Me.ImputationTableAdapter.Connection = Demmarage_Form.con

        Me.ImputationTableAdapter.Fill(Me.Renvora2017DataSet.Imputation)
        Me.MouvementsTableAdapter.Connection = Demmarage_Form.con

        Me.Mouvements_TousTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_TousTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Tous)
        Me.MagasinsTableAdapter.Connection = Demmarage_Form.con
        Me.MagasinsTableAdapter.Fill(Me.Renvora2017DataSet.magasins)
        Me.Famille_produitTableAdapter.Connection = Demmarage_Form.con
        Me.Famille_produitTableAdapter.Fill(Me.Renvora2017DataSet.famille_produit)
        Me.Mouvements_DetailTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_Stock_PFTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_Stock_PFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_PF)
        Me.Dernier_bonTableAdapter.Connection = Demmarage_Form.con
        pdoc = "CB"
        Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
        Me.Mouvements_TotalTableAdapter.Connection = Demmarage_Form.con
        ' The flag is raised only after the family and store tables are filled, so selection
        ' changes fired while the combos bind do not filter the stock grid.
        ok_combo = True
        pdoc = "CB"
        Me.MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, Demmarage_Form.ex, pdoc)
        ' Current is only read when at least one movement exists; the detail and totals are filled
        ' for that movement's mvt_idf.
        If MouvementsBindingSource.Count > 0 Then
            Dim IdTmp As Integer = MouvementsBindingSource.Current("mvt_idf")
            Me.Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, IdTmp)
            Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, IdTmp)

        End If
        ' The computed line total is TTC after discount: with nbr_carton 2, Prix_Vente 100,
        ' taux_tva 20 and Taux_Remise 10, it gives 2 × 100 × 1.2 × 0.9 = 216.
        Me.Renvora2017DataSet.Mouvements_Detail.sous_totalColumn.Expression = "nbr_carton  * (Prix_Vente * (1 + taux_tva / 100) * (1-Taux_Remise / 100))"
        If MouvementsBindingSource.Count > 0 Then
            MouvementsBindingSource.MoveLast()
        End If
        ' The form opens in view mode, with only Nouveau_Button enabled and the editing grids and
        ' buttons disabled.
        Nouveau_Button.Enabled = True
        Valider_Button.Enabled = False

        Button_Inserer.Enabled = False
        Mouvements_DetailDataGridView.Enabled = False
        ProduitDataGridView.Enabled = False
        sauv_lignes_Button.Enabled = False
        supp_lignes_Button.Enabled = False
        Button2.Enabled = False
        Mouvements_DetailDataGridView.Refresh()
    End Sub

    Private Sub ProduitDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ProduitDataGridView.DataError

    End Sub

    Private Sub Mouvements_DetailDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Mouvements_DetailDataGridView.DataError

    End Sub

    Private Sub RechTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RechTextBox.TextChanged
        Dim TmpCrit As String
        ' Quotes are doubled so the text can sit inside the quoted filter literal, for example
        ' l'eau becomes %l''eau%.
        TmpCrit = EchapperLike(RechTextBox.Text).Replace("'", "''")
        TmpCrit = "%" + TmpCrit + "%"
        Etat_Stock_PFBindingSource.Filter = "libelle_prod like'" + TmpCrit + "'"
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ok_combo = True Then
            If ComboBox1.Text <> "" Then
                ' This filter replaces any text or store filter rather than combining with it.
                Etat_Stock_PFBindingSource.Filter = "idf_fam = '" + ComboBox1.SelectedValue.ToString + "'"

            Else
                ' An empty selection clears every filter, including a product text search.
                Etat_Stock_PFBindingSource.RemoveFilter()
            End If

        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ok_combo = True Then
            If ComboBox2.Text <> "" Then
                ' Like the family filter, this replaces any other active filter.
                Etat_Stock_PFBindingSource.Filter = "mag_idf = '" + ComboBox2.SelectedValue.ToString + "'"

            Else
                Etat_Stock_PFBindingSource.RemoveFilter()
            End If

        End If
    End Sub

    Private Sub Annul_Filtre_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Annul_Filtre_Button.Click
        Etat_Stock_PFBindingSource.RemoveFilter()
    End Sub
End Class
