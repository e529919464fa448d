' Shows a client's credit sheet and manages that client's payments. Clicking a client row loads
' the client's sales, receivables, payments for the current exercise (Demmarage_Form.ex) and the
' Liste_AC rows, then works out the displayed balance. The toolbar buttons open other forms for
' new payments, receipts and edits, and can delete a payment and save the change. Before any
' change to payments, ExerciceBindingSource must first be moved by Find onto the current exercise,
' so that its "cloture" flag can refuse changes to a closed exercise.
Imports System.Data.SqlClient
Partial Public Class Fiche_credir_client_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The current row's supprimer_bon and gerant flags decide whether the delete and modify
    ''' buttons may act on payments not dated today.
    ''' </summary>
    Friend WithEvents Un_utilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ventes_par_clientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ventes_par_clientTableAdapter As IxroRa.DataSet_DiversTableAdapters.ventes_par_clientTableAdapter
    ''' <summary>
    ''' Enabled by the client-grid click only when the selected client has at least one sales row.
    ''' </summary>
    Friend WithEvents reg_par_bon As System.Windows.Forms.ToolStripButton
    Friend WithEvents Liste_ACTableAdapter As IxroRa.DataSet_DiversTableAdapters.Liste_ACTableAdapter
    Friend WithEvents ExMaskedTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Repositioned with Find on the current exercise before each read of "cloture", so Current
    ''' refers to that exercise.
    ''' </summary>
    Friend WithEvents ExerciceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents client As System.Windows.Forms.Label
    Friend WithEvents mvt_idf As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ex As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Its format_zero flag decides whether the shown balance may have dettes subtracted.
    ''' </summary>
    Friend WithEvents PreferencesBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' d2 and Label5 are shown only when format_zero and the client's exoneration_tva are both
    ''' true, and hidden when format_zero is true but exoneration_tva is not. When format_zero is
    ''' false their visibility is left unchanged.
    ''' </summary>
    Friend WithEvents d2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label

    ''' <summary>
    ''' Set by clicking the sales grid. BindingSource.Position gives -1 when that list is empty.
    ''' </summary>
    Public pos4 As Integer
    Public cli As Integer = -1
  
    ''' <summary>
    ''' The checks run in order: a payment must exist, the exercise must be open, the user must be
    ''' permitted, and the user must confirm. Only after all four is the row deleted and the balance
    ''' recomputed.
    ''' </summary>
    Private Sub supprimer_btn_Click(sender As System.Object, e As System.EventArgs) Handles supprimer_btn.Click

        If (Reglement_clBindingSource.Count = 0) Then Exit Sub
        Dim pos7 As Integer
        ' Find returns the index of the exercise row whose ex matches, and setting Position makes
        ' Current point at that row.
        pos7 = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = pos7
        If (ExerciceBindingSource.Current("cloture") = True) Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If
        ' A user who has neither supprimer_bon nor gerant may act only on payments dated
        ' Demmarage_Form.dj. If either flag is true, or the dates match, the check passes.
        If Un_utilisateurBindingSource.Current("supprimer_bon") = False And Un_utilisateurBindingSource.Current("gerant") = False And Reglement_clBindingSource.Current("date_reg") <> Demmarage_Form.dj Then
            MsgBox("Suppression n'est pas autoriser contacter votre Gérant")
            Exit Sub
        End If
        If MsgBox("Voulez-vous supprimer reglement client ?", MsgBoxStyle.YesNo) = vbNo Then Exit Sub

        ' RemoveCurrent marks the row deleted in the dataset, and Update then sends the deletion
        ' to the database. If Update throws, RejectChanges restores the row in memory, so the grid
        ' shows it again.
        Reglement_clBindingSource.RemoveCurrent()

        Try

            Reglement_clBindingSource.EndEdit()
            Reglement_clTableAdapter.Update(Renvora2017DataSet.reglement_cl)
        Catch ex As Exception
            Renvora2017DataSet.reglement_cl.RejectChanges()
            MsgBox(ex.Message)
        End Try

        ' The receivables row is refilled so the balance below reflects the deleted payment.
        Etat_des_creancesTableAdapter.Fill(Tresorerie_DataSet.Etat_des_creances, ClientBindingSource.Current("idf_client"))
        ' When format_zero is on and the client is tax-exempt, the balance shown is solde_final
        ' minus dettes. For example, 1500 and 200 display as 1,300.00 in the current culture's
        ' format. Otherwise solde_final is shown unchanged with two decimals.
        If PreferencesBindingSource.Current("format_zero") = True Then
            If ClientBindingSource.Current("exoneration_tva") = True Then

                d2.Visible = True
                Label5.Visible = True
                Solde_finalTextBox.Text = FormatNumber(Etat_des_creancesBindingSource.Current("solde_final") - Etat_des_creancesBindingSource.Current("dettes"), 2)
            Else
                d2.Visible = False
                Label5.Visible = False

                Solde_finalTextBox.Text = FormatNumber(Etat_des_creancesBindingSource.Current("solde_final"), 2)
            End If
        Else
            Solde_finalTextBox.Text = FormatNumber(Etat_des_creancesBindingSource.Current("solde_final"), 2)
        End If
    End Sub

    Private Sub Actualiser_Click(sender As System.Object, e As System.EventArgs) Handles Actualiser.Click
        Dim pos_anc As Integer = ClientBindingSource.Position
        ' The sheet of the current client is reloaded directly: nudging the position with
        ' MoveNext/MovePrevious raised no event when the list holds a single client.
        ClientBindingSource_PositionChanged(sender, e)

        ' Payments for the whole exercise are reloaded, and the saved position is then written
        ' back so the selection ends on the client it started on.
        Reglement_clTableAdapter.Fill(Renvora2017DataSet.reglement_cl, Demmarage_Form.ex)
        ClientBindingSource.Position = pos_anc
    End Sub

    ''' <summary>
    ''' Loads every panel for the selected client. If any step throws, its message is shown and the
    ''' later steps are not run, so those panels keep their earlier content.
    ''' </summary>
    Private Sub FournisseurDataGridView_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FournisseurDataGridView.CellClick
        If ((ClientBindingSource.Count > 0)) Then
            Try
                Ventes_par_clientTableAdapter.Fill(DataSet_Divers.ventes_par_client, CType(ClientBindingSource.Current("idf_client"), Integer))
                Etat_des_creancesTableAdapter.Fill(Tresorerie_DataSet.Etat_des_creances, CType(ClientBindingSource.Current("idf_client"), Integer))
                If PreferencesBindingSource.Current("format_zero") = True Then
                    If ClientBindingSource.Current("exoneration_tva") = True Then

                        d2.Visible = True
                        Label5.Visible = True
                        Solde_finalTextBox.Text = FormatNumber(Etat_des_creancesBindingSource.Current("solde_final") - Etat_des_creancesBindingSource.Current("dettes"), 2)
                    Else
                        d2.Visible = False
                        Label5.Visible = False

                        Solde_finalTextBox.Text = FormatNumber(Etat_des_creancesBindingSource.Current("solde_final"), 2)
                    End If
                Else
                    Solde_finalTextBox.Text = FormatNumber(Etat_des_creancesBindingSource.Current("solde_final"), 2)
                End If

                ' All payments of the exercise are loaded, and then the filter narrows the grid to
                ' this client by comparing idf_client with its text. For client 42 the filter is
                ' idf_client ='42'.
                Reglement_clTableAdapter.Fill(Renvora2017DataSet.reglement_cl, Demmarage_Form.ex)
                Reglement_clBindingSource.Filter = "idf_client ='" + ClientBindingSource.Current("idf_client").ToString + "'"
                Liste_ACTableAdapter.Fill(DataSet_Divers.Liste_AC, ClientBindingSource.Current("idf_client"), Demmarage_Form.ex)
                client.Text = ClientBindingSource.Current("nom_client")
                ' A payment against a sales document is possible only if the client has sales
                ' rows.
                If Ventes_par_clientBindingSource.Count = 0 Then
                    reg_par_bon.Enabled = False
                Else : reg_par_bon.Enabled = True
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' With this handler attached, the grid raises no default error dialog for a bad cell value.
    ''' </summary>
    Private Sub Ventes_par_clientDataGridView_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Ventes_par_clientDataGridView.DataError

    End Sub

    ''' <summary>
    ''' Opens the payment form prefilled for the selected sale: document type "BL", client id,
    ''' movement id, and reste_a_regler as the amount. Show does not wait, so the refills below run
    ''' as soon as that form opens, not after it saves.
    ''' </summary>
    Private Sub ToolStripButton11_Click(sender As System.Object, e As System.EventArgs) Handles reg_par_bon.Click
        If Ventes_par_clientBindingSource.Count = 0 Then Exit Sub
        Dim pos6 As Integer
        pos6 = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = pos6
        If (ExerciceBindingSource.Current("cloture") = True) Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If

        With Reglement_Client_Form
            .pdoc_val = "BL"
            .pcli_idf = CType(ClientBindingSource.Current("idf_client"), Integer)
            .pmov_idf = CType(Ventes_par_clientBindingSource.Current("mvt_idf"), Integer)
            .pmontant = CType(Ventes_par_clientBindingSource.Current("reste_a_regler"), Decimal)

            .Show()
        End With
        Dim pos5 As Integer = ClientBindingSource.Position
        Etat_des_creancesTableAdapter.Fill(Tresorerie_DataSet.Etat_des_creances, ClientBindingSource.Current("idf_client"))
        Reglement_clTableAdapter.Fill(Renvora2017DataSet.reglement_cl, Demmarage_Form.ex)
        ClientBindingSource.Position = pos5
        ' Actualiser_Click reloads the sheet again and repeats the payment refill with the saved
        ' position.
        Actualiser_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Opens the payment form for a payment not tied to a sale: movement id -1 and amount 0.
    ''' Afterwards it refreshes in the same way as the sale-linked button.
    ''' </summary>
    Private Sub ToolStripButton12_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton12.Click
        If ClientBindingSource.Count = 0 Then Exit Sub
        Dim pos6 As Integer
        pos6 = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = pos6
        If (ExerciceBindingSource.Current("cloture") = True) Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If
        With Reglement_Client_Form
            .pdoc_val = "BL"
            .pcli_idf = CType(ClientBindingSource.Current("idf_client"), Integer)
            .pmov_idf = -1
            .pmontant = 0
            .Show()
        End With
        Dim pos5 As Integer = ClientBindingSource.Position
        Etat_des_creancesTableAdapter.Fill(Tresorerie_DataSet.Etat_des_creances, ClientBindingSource.Current("idf_client"))
        Reglement_clTableAdapter.Fill(Renvora2017DataSet.reglement_cl, Demmarage_Form.ex)
        ClientBindingSource.Position = pos5
        Actualiser_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Runs the same steps as Actualiser_Click.
    ''' </summary>
    Private Sub ToolStripButton13_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton13.Click
        Dim pos_anc As Integer = ClientBindingSource.Position
        ClientBindingSource_PositionChanged(sender, e)

        Reglement_clTableAdapter.Fill(Renvora2017DataSet.reglement_cl, Demmarage_Form.ex)
        ClientBindingSource.Position = pos_anc
    End Sub

    Private Sub Ventes_par_clientBindingSource_PositionChanged(sender As System.Object, e As System.EventArgs) Handles Ventes_par_clientBindingSource.PositionChanged
        ' Current is Nothing when the list is empty, so the detail lines are reloaded only when a
        ' sales row exists. Under Mono the grid adds its rows before the position leaves -1.
        If Ventes_par_clientBindingSource.Count > 0 And Ventes_par_clientBindingSource.Position <> -1 Then
            Detail_BLTableAdapter.Fill(DataSet_Divers.Detail_BL, CType(Ventes_par_clientBindingSource.Current("mvt_idf"), Integer))
        End If
    End Sub

    Private Sub Liste_ACDataGridView_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Liste_ACDataGridView.DataError

    End Sub

    ''' <summary>
    ''' Apostrophes are doubled so typed text cannot end the filter literal. Typing 20 gives ex
    ''' like'%20%', and an empty box gives '%%', which matches any non-null ex.
    ''' </summary>
    Private Sub ExMaskedTextBox_TextChanged(sender As Object, e As System.EventArgs) Handles ExMaskedTextBox.TextChanged
        Dim filtre_ex As String = ExMaskedTextBox.Text.Replace("'", "''")
        filtre_ex = "%" & filtre_ex & "%"
        Ventes_par_clientBindingSource.Filter = "ex like'" & filtre_ex & "'"
    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        If ClientBindingSource.Count = 0 Then Exit Sub
        ' ShowDialog blocks until the mask form is dismissed. It requires at least one client in
        ' the list.
        Masque_credit_client_Form.ShowDialog()
        Masque_credit_client_Form.Close()
    End Sub

    Private Sub ToolStripButton6_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton6.Click
        If Reglement_clBindingSource.Count = 0 Then Exit Sub
        With Bon_de_Recu_Form
            ' Passes only the payment's idf_reg_cl to the receipt form.
            .p_reg_idf = CType(Reglement_clBindingSource.Current("idf_reg_cl"), Integer)
            .Show()
        End With
    End Sub

    Private Sub RechTextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RechTextBox.KeyUp
        ' The Up and Down arrows move focus to the client grid so
        ' the arrows browse the results.
        If ((e.KeyValue = Keys.Up) Or (e.KeyValue = Keys.Down)) Then
            FournisseurDataGridView.Select()
        End If
    End Sub

    ''' <summary>
    ''' Repeats the detail reload of the position handler whenever a sales grid row changes state,
    ''' which includes selection changes.
    ''' </summary>
    Private Sub Ventes_par_clientDataGridView_RowStateChanged(sender As System.Object, e As System.Windows.Forms.DataGridViewRowStateChangedEventArgs) Handles Ventes_par_clientDataGridView.RowStateChanged
        ' Current is Nothing when the list is empty, so the detail lines are reloaded only when a
        ' sales row exists. Under Mono the grid adds its rows before the position leaves -1.
        If Ventes_par_clientBindingSource.Count > 0 And Ventes_par_clientBindingSource.Position <> -1 Then
            Detail_BLTableAdapter.Fill(DataSet_Divers.Detail_BL, CType(Ventes_par_clientBindingSource.Current("mvt_idf"), Integer))
        End If
    End Sub

    ''' <summary>
    ''' Editing is guarded exactly like deletion, with a closed-exercise check, permission or
    ''' same-day rule, and confirmation. It then opens the edit form without waiting and without
    ''' setting any of that form's properties.
    ''' </summary>
    Private Sub ToolStripButton17_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton17.Click
        If Reglement_clBindingSource.Count = 0 Then Exit Sub

        Dim pos7 As Integer
        pos7 = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = pos7
        If (ExerciceBindingSource.Current("cloture") = True) Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If
        If Un_utilisateurBindingSource.Current("supprimer_bon") = False And Un_utilisateurBindingSource.Current("gerant") = False And Reglement_clBindingSource.Current("date_reg") <> Demmarage_Form.dj Then
            MsgBox("Suppression n'est pas autoriser contacter votre Gérant")
            Exit Sub
        End If
        If MsgBox("Voulez-vous modifier ? ATTENTION", MsgBoxStyle.YesNo) = vbNo Then

            Exit Sub
        End If

        With modifier_reglement_client_Form

            .Show()
        End With

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        With Client_Form
            ' Client_Form opens modally on its second tab (index 1) with var set to True.
            .tabcontrol.SelectedIndex = 1
            .var = True
            .ShowDialog()
        End With
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        Try

            ' Reloads the client list, for example after clients were added through Button1. An
            ' exception only shows its message.
            ClientTableAdapter.Fill(Renvora2017DataSet.client)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Ventes_par_clientDataGridView_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Ventes_par_clientDataGridView.CellClick

        pos4 = Ventes_par_clientBindingSource.Position
    End Sub

End Class
