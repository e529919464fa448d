' Manages the cash voucher (code "BC") screen: it loads the working fiscal year's vouchers with
' their lines, numbers and creates new vouchers, and saves them through table adapters that all
' share Demmarage_Form.con. Creation takes one of two paths. Nouveau_Button_Click opens an empty
' voucher for manual entry, which Valider_Button_Click later locks and saves. When the shared flag
' test is True at load, the form instead builds a finished voucher straight from the lines of the
' movement currently selected on Proforma_Facture_Form. Column DefaultValue settings carry values
' into rows created by AddNew, so they must be set before each AddNew call.
Imports System.Data.OleDb


Partial Public Class Bon_de_Caisse_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears both shared flags so the next opening neither triggers the automatic copy nor starts
    ''' with ok_combo already set.
    ''' </summary>
    Private Sub Bon_de_Caisse_Form_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ok_combo = False
        test = False


    End Sub

    ''' <summary>
    ''' Every adapter is pointed at the shared connection before its first Fill, because Fill and
    ''' Update run on whatever connection the adapter holds.
    ''' </summary>
    Private Sub Bon_de_Caisse_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ExerciceTableAdapter.Connection = Demmarage_Form.con
        Me.ExerciceTableAdapter.Fill(Me.Renvora2017DataSet.Exercice)
        Me.ProduitTableAdapter.Connection = Demmarage_Form.con
        Me.ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)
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
        ' This first fill runs before pdoc is set to "BC" below, so it uses whatever value pdoc
        ' already holds.
        Me.Dernier_bonTableAdapter.Fill(Me.DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
        Me.Mouvements_TotalTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)
        Me.Un_utilisateurTableAdapter.Connection = Demmarage_Form.con
        Me.Un_utilisateurTableAdapter.Fill(Me.DataSet_tiers.un_utilisateur, Demmarage_Form.pidf_user)

        ok_combo = True
        pdoc = "BC"


        ' Loads only the vouchers of the current fiscal year whose document code is "BC". If any
        ' exist, the lines and totals of the current one are loaded too.
        Me.MouvementsTableAdapter.Fill(Me.DataSet_Divers.Mouvements, Demmarage_Form.ex, pdoc)
        If Me.MouvementsBindingSource.Count > 0 Then
            Dim v As Integer
            v = Me.MouvementsBindingSource.Current("mvt_idf")
            Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, v)
            Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, v)


        End If
        ' Computed columns: with 2 cartons at price 100, VAT 19 and discount 10, sous_total is 2 ×
        ' 100 × 1.19 × 0.90 = 214.2 and montant_ht is 200.
        Me.Renvora2017DataSet.Mouvements_Detail.sous_totalColumn.Expression = "nbr_carton  * (Prix_Vente * (1 + taux_tva / 100) * (1-Taux_Remise / 100))"
        Me.Renvora2017DataSet.Mouvements_Detail.montant_htColumn.Expression = "nbr_carton  * Prix_Vente "


        If test = True Then

            ' The next number is the last stored number plus one, left-padded to six digits, so
            ' "000041" becomes "000042". The number stays "000001" when the last number is null.
            Dim num_bon = "000001"

            Dernier_bonTableAdapter.Fill(DataSet_tiers.dernier_bon, "BC", Demmarage_Form.ex)
            If Me.DataSet_tiers.dernier_bon(0).Isnum_bonNull = False Then
                Dim somme As Double = Int(Val(Me.DataSet_tiers.dernier_bon(0).num_bon) + 1)
                num_bon = somme.ToString.PadLeft(6, "0")
            End If

            With Me.DataSet_Divers.Mouvements
                .num_BonColumn.DefaultValue = num_bon
                .exColumn.DefaultValue = Demmarage_Form.ex
                .date_bonColumn.DefaultValue = Demmarage_Form.dj
                .code_docColumn.DefaultValue = "BC"
                .montant_remiseColumn.DefaultValue = 0
                .montant_timbreColumn.DefaultValue = 0
                .Total_HTColumn.DefaultValue = 0
                .Total_TVAColumn.DefaultValue = 0

            End With
            Try

                ' The new header row takes every column default set just above.
                Me.MouvementsBindingSource.AddNew()

            Catch ex As Exception

                MsgBox(ex.Message)
            End Try
            sauv_ligne()
            total_ventetextbox.Text = "0.00"
            remise_produitTextBox.Text = "0.00"
            TextBox7.Text = "0.00"
            ' The source movement's id is read from the current row of the proforma grid, and that
            ' grid's position is put back afterwards.
            Dim ii As Integer = Proforma_Facture_Form.MouvementsBindingSource.Position
            Dim idf_pf As Integer = Proforma_Facture_Form.MouvementsBindingSource.Current("mvt_idf")
            Proforma_Facture_Form.MouvementsBindingSource.Position = ii


            Try
                Me.Validate()
                Me.MouvementsBindingSource.EndEdit()
                ' The header is saved before its lines are built. The lines are then attached to
                ' the row reached by MoveLast, which is taken to be the new voucher.
                Me.MouvementsTableAdapter.Update(Me.DataSet_Divers.Mouvements)

            Catch ex As Exception
                MsgBox(ex.Message)

            End Try


            Detail_BLTableAdapter.Connection = Demmarage_Form.con
            Detail_BLTableAdapter.Fill(Me.DataSet_Divers.Detail_BL, idf_pf)


            MouvementsBindingSource.MoveLast()
            Dim ivv As Integer
            ivv = Me.MouvementsBindingSource.Current("mvt_idf")


            Dim i As Integer = 0


            ' Each source line becomes one voucher line. Its values are loaded into column
            ' defaults, and then AddNew followed by EndEdit commits a row built from them. VAT is
            ' forced to 0, colisage to 1 and units to 0, and the line quantity goes into
            ' nbr_carton. Any failure while adding a row is silently skipped.
            For i = 0 To Detail_BLBindingSource.Count - 1

                Detail_BLBindingSource.Position = i

                With Me.Renvora2017DataSet.Mouvements_Detail
                    .mvt_idfColumn.DefaultValue = ivv
                    .prix_achatColumn.DefaultValue = Detail_BLBindingSource.Current("prix_achat")
                    .idf_prodColumn.DefaultValue = Detail_BLBindingSource.Current("idf_prod")
                    .libelle_prodColumn.DefaultValue = Detail_BLBindingSource.Current("libelle_prod")
                    .taux_tvaColumn.DefaultValue = 0
                    .taux_remiseColumn.DefaultValue = Detail_BLBindingSource.Current("taux_remise")
                    .nbr_cartonColumn.DefaultValue = Detail_BLBindingSource.Current("Qtite")
                    .nbr_uniteColumn.DefaultValue = 0
                    .montantColumn.DefaultValue = 0
                    .colisageColumn.DefaultValue = 1
                    .exColumn.DefaultValue = Demmarage_Form.ex
                    .code_docColumn.DefaultValue = "BC"
                    .prix_venteColumn.DefaultValue = Detail_BLBindingSource.Current("prix_vente")
                End With
                Try
                    CType(Me.Mouvements_DetailBindingSource.AddNew(), DataRowView).EndEdit()
                Catch ex As Exception

                End Try

            Next


            Try
                Me.Validate()
                Me.Mouvements_DetailBindingSource.EndEdit()
                Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)

            Catch ex As Exception
                MsgBox(ex.Message)

            End Try


            ' Reloading for the new id brings back the lines with their database keys, the net
            ' total, and the stock after this voucher.
            Try
                Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, ivv)
                Mouvements_DetailTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements_Detail, ivv)
                Me.Etat_Stock_PFTableAdapter.Fill(DataSet_tiers.Etat_Stock_PF)

            Catch ex As Exception


            End Try
            If Me.Mouvement_toatl_busBindingSource.Count > 0 Then

                ' The voucher's total_Bon takes the computed net_vente and is saved a second time.
                Me.MouvementsBindingSource.Current("total_Bon") = Me.Mouvement_toatl_busBindingSource.Current("net_vente")

                Try
                    Me.Validate()
                    Me.MouvementsBindingSource.EndEdit()
                    Me.MouvementsTableAdapter.Update(Me.DataSet_Divers.Mouvements)

                Catch ex As Exception
                    MsgBox(ex.Message)

                End Try

            End If

            Modifier_Button.Enabled = True
            Button_Inserer.Enabled = False
            Mouvements_DetailDataGridView.Enabled = False
            ProduitDataGridView.Enabled = False
            Valider_Button.Enabled = False
            sauv_lignes_Button.Enabled = False
            supp_lignes_Button.Enabled = False

            Nouveau_Button.Enabled = True
            Button2.Enabled = False
            Button5.Enabled = False
            MouvementsBindingSource.MoveLast()
            TabControl1.SelectedIndex = 1

            ' Resetting test stops the copy from running again when the form is reloaded.
            test = False
        End If
        ' Both paths end on the newest voucher, shown read-only until Nouveau or Modifier is used.
        If MouvementsBindingSource.Count > 0 Then
            MouvementsBindingSource.MoveLast()

        End If
        Nouveau_Button.Enabled = True
        Valider_Button.Enabled = False
        Button_Inserer.Enabled = False
        Mouvements_DetailDataGridView.Enabled = False
        ProduitDataGridView.Enabled = False

        sauv_lignes_Button.Enabled = False
        supp_lignes_Button.Enabled = False
        Button2.Enabled = False
        Button5.Enabled = False
        ok_combo = True
        TabControl1.SelectedIndex = 1
        Mouvements_DetailDataGridView.Refresh()
    End Sub

    ''' <summary>
    ''' An empty handler keeps the grid from showing its default error dialog for bad cell values.
    ''' </summary>
    Private Sub ProduitDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ProduitDataGridView.DataError

    End Sub

    Private Sub Mouvements_DetailDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Mouvements_DetailDataGridView.DataError

    End Sub

    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        Dim rech As String
        ' Single quotes are doubled for the filter string literal, and the text is wrapped in % so
        ' that it matches anywhere. For example, "l'eau" becomes "%l''eau%". The match is tested
        ' against the label, the reference and the barcode.
        rech = EchapperLike(RechTextBox.Text).Replace("'", "''")
        rech = "%" & rech & "%"
        Me.Etat_Stock_PFBindingSource.Filter = "libelle_prod like'" & rech & "'Or ref_prod like '" & rech & "'or code_barre like '" & rech & "'"

    End Sub


    Private Sub Nouveau_Button_Click(sender As Object, e As EventArgs) Handles Nouveau_Button.Click

        Dim pos As Integer

        ' A closed fiscal year blocks creation. The check reads the cloture flag of the row whose
        ' ex matches the working year.
        pos = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position() = pos
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n'est pas autoriser ! Exercice est Cloturer")
        Else

            Dim num_bon = "000001"

            ' Numbering here uses pdoc, which Load set to "BC", and follows the same rule as the
            ' automatic path. Unlike that path, it also stamps the current user on the header.
            Dernier_bonTableAdapter.Fill(DataSet_tiers.dernier_bon, pdoc, Demmarage_Form.ex)
            If Me.DataSet_tiers.dernier_bon(0).Isnum_bonNull = False Then
                Dim somme As Double = Int(Val(Me.DataSet_tiers.dernier_bon(0).num_bon) + 1)
                num_bon = somme.ToString.PadLeft(6, "0")
            End If

            With Me.DataSet_Divers.Mouvements
                .num_BonColumn.DefaultValue = num_bon.ToString
                .exColumn.DefaultValue = Demmarage_Form.ex
                .date_bonColumn.DefaultValue = Demmarage_Form.dj
                .idf_userColumn.DefaultValue = Demmarage_Form.pidf_user
                .code_docColumn.DefaultValue = pdoc
                .montant_remiseColumn.DefaultValue = 0
                .montant_timbreColumn.DefaultValue = 0
                .Total_HTColumn.DefaultValue = 0
                .Total_TVAColumn.DefaultValue = 0

            End With
            Try

                Me.MouvementsBindingSource.AddNew()
            Catch ex As Exception

                MsgBox(ex.Message)
            End Try

            ' The editing controls are unlocked only after the new row exists, and printing stays
            ' off until validation.
            sauv_ligne()

            RechTextBox.Select()
            total_ventetextbox.Text = FormatNumber(0, 2)
            remise_bontextbox.Text = FormatNumber(0, 2)
            remise_produitTextBox.Text = FormatNumber(0, 2)
            TextBox7.Text = FormatNumber(0, 2)
            Button5.Enabled = True
            Modifier_Button.Enabled = False
            Valider_Button.Enabled = True
            Button_Inserer.Enabled = True
            Mouvements_DetailDataGridView.Enabled = True
            ProduitDataGridView.Enabled = True
            Nouveau_Button.Enabled = False
            sauv_lignes_Button.Enabled = True
            supp_lignes_Button.Enabled = True
            Imp_BC.Enabled = False

        End If

    End Sub


    ''' <summary>
    ''' The screen is locked and printing is enabled before the emptiness check, so even an empty
    ''' voucher leaves the form in read-only mode after Button2_Click.
    ''' </summary>
    Private Sub Valider_Button_Click(sender As Object, e As EventArgs) Handles Valider_Button.Click

        Modifier_Button.Enabled = True
        Button_Inserer.Enabled = False
        Mouvements_DetailDataGridView.Enabled = False
        ProduitDataGridView.Enabled = False
        Valider_Button.Enabled = False
        sauv_lignes_Button.Enabled = False
        supp_lignes_Button.Enabled = False
        Nouveau_Button.Enabled = True
        Button2.Enabled = False
        Button5.Enabled = False
        Imp_BC.Enabled = True

        Dim pos As Integer = Me.MouvementsBindingSource.Position
        If Mouvements_DetailBindingSource.Count = 0 Then
            MsgBox("Attention, Impossible de valider un Bon vide !")
            Call Button2_Click(sender, e)

        Else
            If Me.Mouvement_toatl_busBindingSource.Count > 0 Then

                ' When a computed total exists, it is copied into the header before saving.
                ' Otherwise total_Bon keeps its previous value.
                Me.MouvementsBindingSource.Current("total_Bon") = Me.Mouvement_toatl_busBindingSource.Current("net_vente")

            End If


            Try
                Me.Validate()
                Me.MouvementsBindingSource.EndEdit()
                Me.MouvementsTableAdapter.Update(Me.DataSet_Divers.Mouvements)

            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
            ' The position saved before the update is restored so that the same voucher stays
            ' selected.
            Me.MouvementsBindingSource.Position = pos
        End If


    End Sub
End Class
