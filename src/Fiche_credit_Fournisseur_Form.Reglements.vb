' Supplier credit screen: moving to a supplier in FournisseurBindingSource runs a refresh that
' loads its debt state, purchases, payments and Liste_AF for Demmarage_Form.ex and shows its
' balance, and moving within the purchases loads that purchase's Detail_BL lines. The payment
' buttons first move ExerciceBindingSource to the row whose "ex" is Demmarage_Form.ex and stop if
' its "cloture" flag is set. Only then do they open Reglement_Fournisseur_Form, with its p*
' properties assigned before Show. The handlers share this form's binding sources and datasets,
' plus Demmarage_Form.ex and Demmarage_Form.dj.
Partial Public Class Fiche_credit_Fournisseur_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pays the selected purchase: its mvt_idf goes in pmov_idf, and pmontant is preset to that
    ''' row's reste_a_regler.
    ''' </summary>
    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reg_par_bon.Click
        If Achats_par_fournisseurBindingSource.Count = 0 Then Exit Sub
        Dim P As Integer
        ' Moving the position makes Current the row whose "ex" matches Demmarage_Form.ex, so the
        ' cloture check below reads that row.
        P = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = P
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If
        With Reglement_Fournisseur_Form
            .pdoc_val = "BR"
            .pfour_idf = FournisseurBindingSource.Current("idf_four")
            .pmov_idf = Achats_par_fournisseurBindingSource.Current("mvt_idf")
            .pmontant = Achats_par_fournisseurBindingSource.Current("reste_a_regler")
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' The current supplier position is saved, the refresh runs, reglement_fr is filled again, and
    ''' the saved position is put back.
    ''' </summary>
    Private Sub ToolStripButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton13.Click
        Dim P As Integer
        P = FournisseurBindingSource.Position
        ' Reloaded directly: a MoveNext/MovePrevious nudge raises no event with a single supplier.
        FournisseurBindingSource_PositionChanged(sender, e)
        Reglement_frTableAdapter.Fill(Renvora2017DataSet.reglement_fr, Demmarage_Form.ex)
        ' Setting the same position again raises no PositionChanged, so no second refresh happens
        ' here.
        FournisseurBindingSource.Position = P
    End Sub

    Private Sub Achats_par_fournisseurBindingSource_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Achats_par_fournisseurBindingSource.PositionChanged
        If Achats_par_fournisseurBindingSource.Count > 0 Then
            Try
                ' This reloads the lines of the selected receipt. On a load error the lines are
                ' cleared.
                Detail_BLTableAdapter.Fill(DataSet_Divers.Detail_BL, Achats_par_fournisseurBindingSource.Current("mvt_idf"))
            Catch ex As Exception
                DataSet_Divers.Detail_BL.Clear()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Empty handler: having it attached means the grid does not show its default data error
    ''' dialog.
    ''' </summary>
    Private Sub Liste_AFDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Liste_AFDataGridView.DataError

    End Sub

    Private Sub ExMaskedTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExMaskedTextBox.TextChanged
        Dim ch As String
        ch = ExMaskedTextBox.Text
        ' Doubling each single quote keeps typed text inside the filter literal, and the % signs
        ' make a contains match. For example, typing 20 gives the filter "ex like'%20%'".
        ch = "%" & ch.Replace("'", "''") & "%"
        Achats_par_fournisseurBindingSource.Filter = "ex like'" & ch & "'"
    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the dialog is dismissed, so Close runs only afterwards. Nothing
    ''' opens when there are no suppliers.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        If FournisseurBindingSource.Count = 0 Then Exit Sub
        masque_credit_fournisseur_Form.ShowDialog()
        masque_credit_fournisseur_Form.Close()
    End Sub

    ''' <summary>
    ''' Advance payment: it needs only a supplier, not a purchase, so pmov_idf is -1 in place of a
    ''' purchase id and no amount is preset.
    ''' </summary>
    Private Sub avance_boutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles avance_boutton.Click
        If FournisseurBindingSource.Count = 0 Then Exit Sub
        Dim P As Integer
        P = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = P
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If
        With Reglement_Fournisseur_Form
            .pdoc_val = "BR"
            .pfour_idf = FournisseurBindingSource.Current("idf_four")
            .pmov_idf = -1
            .pmontant = 0
            .Show()
        End With
    End Sub

    Private Sub RechTextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RechTextBox.KeyUp
        ' The Up and Down arrows hand focus to the grid so the
        ' supplier list can be browsed from the search box.
        If e.KeyValue = Keys.Up Or e.KeyValue = Keys.Down Then
            FournisseurDataGridView.Select()

        End If
    End Sub

    ''' <summary>
    ''' Runs the same reload as the purchases PositionChanged handler, so the detail lines also
    ''' follow grid row state changes that leave the position unchanged.
    ''' </summary>
    Private Sub Achats_par_fournisseurDataGridView_RowStateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowStateChangedEventArgs) Handles Achats_par_fournisseurDataGridView.RowStateChanged
        If Achats_par_fournisseurBindingSource.Count > 0 Then
            Try
                Detail_BLTableAdapter.Fill(DataSet_Divers.Detail_BL, Achats_par_fournisseurBindingSource.Current("mvt_idf"))
            Catch ex As Exception
                DataSet_Divers.Detail_BL.Clear()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Opens the supplier form on its second tab with var set to -1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        With Fournisseur_Form
            .tabcontrol.SelectedIndex = 1
            .var = -1
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Reloads the supplier table. Load errors are only reported in a message box.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.FournisseurTableAdapter.Fill(Me.Renvora2017DataSet.fournisseur)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Modifies the selected payment, after the cloture check, a permission check and a Yes/No
    ''' confirmation.
    ''' </summary>
    Private Sub ToolStripButton12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click
        If Reglement_frBindingSource.Count = 0 Then Exit Sub
        Dim P As Integer
        P = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = P
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If
        ' The user is blocked only when all three conditions hold: no supprimer_bon right, not
        ' gerant, and a payment date other than Demmarage_Form.dj. For example, a non-manager can
        ' still modify a payment dated dj.
        If Un_utilisateurBindingSource.Current("supprimer_bon") = False And Un_utilisateurBindingSource.Current("gerant") = False And Reglement_frBindingSource.Current("date_reg") <> Demmarage_Form.dj Then
            MsgBox("Suppression n'est pas autoriser contacter votre Gérant")
            Exit Sub
        End If
        Dim R As MsgBoxResult = MsgBox("Voulez-vous modifier ? ATTENTION", MsgBoxStyle.YesNo)
        If R = MsgBoxResult.No Then Exit Sub

        With Modifier_Reglement_Fournisseur_Form
            .Show()
        End With

    End Sub

    ''' <summary>
    ''' Supplier refresh. Etat_des_dettes is filled first because the balance display reads it. Then
    ''' purchases, payments and Liste_AF are loaded for the same idf_four. With no supplier rows,
    ''' nothing is reloaded or cleared.
    ''' </summary>
    Private Sub FournisseurBindingSource_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FournisseurBindingSource.PositionChanged
        If FournisseurBindingSource.Count > 0 Then
            Try

                Etat_des_dettesTableAdapter.Fill(Tresorerie_DataSet.Etat_des_dettes, FournisseurBindingSource.Current("idf_four"))
                ' When format_zero is set and creances is present, the balance is shown net of
                ' creances, and Label6 and d2 are shown. For example, solde_final 1500 and
                ' creances 200 display as 1300 formatted with two decimals.
                If PreferencesBindingSource.Current("format_zero") = True Then
                    ' Only the first Etat_des_dettes row is read. An exception at any step ends
                    ' this refresh, and the displayed supplier data is cleared.
                    If Tresorerie_DataSet.Etat_des_dettes(0).IscreancesNull Then
                        Label6.Visible = False
                        d2.Visible = False

                        Solde_finalTextBox.Text = FormatNumber(Etat_des_dettesBindingSource.Current("solde_final"), 2)
                    Else
                        Label6.Visible = True
                        d2.Visible = True
                        Solde_finalTextBox.Text = FormatNumber(Etat_des_dettesBindingSource.Current("solde_final") - Etat_des_dettesBindingSource.Current("creances"), 2)
                    End If
                Else
                    Label6.Visible = False
                    d2.Visible = False

                    Solde_finalTextBox.Text = FormatNumber(Etat_des_dettesBindingSource.Current("solde_final"), 2)
                End If

                Achats_par_fournisseurTableAdapter.Fill(DataSet_Divers.Achats_par_fournisseur, FournisseurBindingSource.Current("idf_four"))
                ' reglement_fr holds every supplier's payments for the exercice, and the binding
                ' source filter below narrows the view to this supplier.
                Reglement_frTableAdapter.Fill(Renvora2017DataSet.reglement_fr, Demmarage_Form.ex)
                ' The id is compared as a quoted string literal in the filter expression.
                Reglement_frBindingSource.Filter = "idf_four ='" & FournisseurBindingSource.Current("idf_four").ToString & "'"
                Liste_AFTableAdapter.Fill(DataSet_Divers.Liste_AF, FournisseurBindingSource.Current("idf_four"), Demmarage_Form.ex)
                fournisseur.Text = FournisseurBindingSource.Current("nom_four")
                ' reg_par_bon stays disabled when the supplier has no purchases, matching the
                ' Count guard in its own handler.
                If Achats_par_fournisseurBindingSource.Count = 0 Then
                    reg_par_bon.Enabled = False
                Else
                    reg_par_bon.Enabled = True

                End If
            Catch ex As Exception
                ' Every dependent table and display is emptied so the grids do not keep the
                ' previous supplier's data after a failed load.
                DataSet_Divers.Achats_par_fournisseur.Clear()
                DataSet_Divers.Detail_BL.Clear()
                Renvora2017DataSet.reglement_fr.Clear()
                DataSet_Divers.Liste_AF.Clear()
                fournisseur.Text = ""
                Solde_finalTextBox.Text = ""
                reg_par_bon.Enabled = False
            End Try
        End If

    End Sub

End Class
