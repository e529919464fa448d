' Shows a customer's account sheet: a searchable client list and, for the selected client, their
' sales, debt status, payments and a list filtered by client and exercise, plus a displayed final
' balance. Every table adapter is first pointed at the shared connection Demmarage_Form.con. The
' load handler and the client grid's PositionChanged handler then refill the client-dependent
' tables for the current client and set the balance text. The search box narrows the client list
' through its filter. The two buttons check state and then open other forms, and the payment one
' refreshes the balance and payments afterwards.
Partial Public Class Fiche_credir_client_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Designer-created grid columns and a picture box, declared WithEvents so handlers can attach
    ''' to them with Handles clauses.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents code_doc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mode_pmt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents CodeclientDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomclientDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tel_client As System.Windows.Forms.DataGridViewTextBoxColumn

    Private Sub Fiche_credir_client_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection is assigned before each Fill so that every adapter reads through the same
        ' shared connection.
        Me.ExerciceTableAdapter.Connection = Demmarage_Form.con
        Me.ExerciceTableAdapter.Fill(Me.Renvora2017DataSet.Exercice)
        Me.MVTTableAdapter.Connection = Demmarage_Form.con
        Me.MVTTableAdapter.Fill(Me.DataSet_Divers.MVT)
        Me.ClientTableAdapter.Connection = Demmarage_Form.con
        Me.ClientTableAdapter.Fill(Me.Renvora2017DataSet.client)
        Me.Ventes_par_clientTableAdapter.Connection = Demmarage_Form.con
        ' These three adapters only get their connection here; they are filled per client further
        ' down and in PositionChanged.
        Me.Detail_BLTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_des_creancesTableAdapter.Connection = Demmarage_Form.con
        Me.Reglement_clTableAdapter.Connection = Demmarage_Form.con
        ' Payments are loaded for the current exercise only and are narrowed to one client later
        ' through the binding source filter.
        Me.Reglement_clTableAdapter.Fill(Me.Renvora2017DataSet.reglement_cl, Demmarage_Form.ex)
        Me.Reglement_par_clientTableAdapter.Connection = Demmarage_Form.con
        Me.Mode_pmtTableAdapter.Connection = Demmarage_Form.con
        Me.Mode_pmtTableAdapter.Fill(Me.Renvora2017DataSet.mode_pmt)
        Me.Un_utilisateurTableAdapter.Connection = Demmarage_Form.con
        ' The current user's row feeds the manager check in solde_init_Button_Click.
        Me.Un_utilisateurTableAdapter.Fill(Me.DataSet_tiers.un_utilisateur, Demmarage_Form.pidf_user)
        Me.PreferencesTableAdapter.Connection = Demmarage_Form.con
        ' The preferences row supplies the format_zero flag that decides how the balance is
        ' computed.
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)
        Me.Liste_ACTableAdapter.Connection = Demmarage_Form.con


        If ClientBindingSource.Count > 0 Then
            ' The client id is compared as quoted text in the DataView filter expression.
            Me.Reglement_clBindingSource.Filter = "idf_client ='" + ClientBindingSource.Current("idf_client").ToString + "'"
            Me.Ventes_par_clientBindingSource.Filter = "ex like'" + Demmarage_Form.ex.ToString + "'"
            ' Any exception from the fills or balance code is caught and ignored, so the form
            ' still opens with whatever was set before the failure.
            Try

                Me.Ventes_par_clientTableAdapter.Fill(Me.DataSet_Divers.ventes_par_client, ClientBindingSource.Current("idf_client"))
                Me.Etat_des_creancesTableAdapter.Fill(Me.Tresorerie_DataSet.Etat_des_creances, ClientBindingSource.Current("idf_client"))
                ' With format_zero on, a VAT-exempt client sees debts subtracted from the balance:
                ' solde_final 1500 and dettes 200 give 1,300.00, with separators following the
                ' current culture. Otherwise solde_final is shown as is.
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
                Me.Liste_ACTableAdapter.Fill(Me.DataSet_Divers.Liste_AC, ClientBindingSource.Current("idf_client"), Demmarage_Form.ex)


                client.Text = ClientBindingSource.Current("nom_client")
            Catch ex As Exception
            End Try

        Else
            client.Text = ""
        End If
        ' The per-invoice payment button is enabled only when the selected client has at least one
        ' sales row.
        If Ventes_par_clientBindingSource.Count = 0 Then
            reg_par_bon.Enabled = False
        Else

            reg_par_bon.Enabled = True
        End If
        ' When cli is not -1, the client whose idf_client matches it is selected. The resulting
        ' position change raises PositionChanged, which reloads that client's data.
        If Not cli = -1 Then ClientBindingSource.Position = ClientBindingSource.Find("idf_client", cli)
        ' Focus goes to the search box so the user can type straight away.
        RechTextBox.Select()
    End Sub

    Private Sub FournisseurDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles FournisseurDataGridView.DataError

    End Sub

    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        Dim val As String
        ' EchapperLike handles the search text first, and single quotes are then doubled so a name
        ' such as O'Neil stays a valid filter literal.
        val = EchapperLike(RechTextBox.Text).Replace("'", "''")
        val = ("%" + val + "%")
        ' Typing "ab" yields nom_client like'%ab%'or code_client like '%ab%', a contains-match on
        ' either name or code.
        Me.ClientBindingSource.Filter = "nom_client like'" + val + "'or code_client like '" + val + "'"
    End Sub

    ''' <summary>
    ''' The checks run in order: closed exercise, no selected client, then non-manager user. Each
    ''' one shows a message and stops before the initial-balance form opens.
    ''' </summary>
    Private Sub solde_init_Button_Click(sender As Object, e As EventArgs) Handles solde_init_Button.Click
        Dim ind As Integer
        ' The exercise list is positioned on the current exercise so its cloture flag can be read
        ' from Current.
        ind = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = ind
        If ExerciceBindingSource.Current("cloture") = True Then MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer") : Exit Sub
        If ClientBindingSource.Position = -1 Then MsgBox("Sélectionner un client SVP ...") : Exit Sub
        If (Un_utilisateurBindingSource.Current("gerant") = False) Then
            MsgBox("Opération n'est pas autoriser contacter votre Gérant")
            Exit Sub
        End If
        If ClientBindingSource.Count < 0 Then Exit Sub
        solde_init_clientForm.Show()
    End Sub

    Private Sub Ventes_clientDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs)

    End Sub

    Private Sub Detail_BLDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Detail_BLDataGridView.DataError

    End Sub

    ''' <summary>
    ''' Reloads everything that depends on the selected client whenever the selection moves,
    ''' including moves caused by the search filter.
    ''' </summary>
    Private Sub ClientBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles ClientBindingSource.PositionChanged
        If ClientBindingSource.Count > 0 Then
            Try

                Me.Ventes_par_clientTableAdapter.Fill(Me.DataSet_Divers.ventes_par_client, ClientBindingSource.Current("idf_client"))
                Me.Etat_des_creancesTableAdapter.Fill(Me.Tresorerie_DataSet.Etat_des_creances, ClientBindingSource.Current("idf_client"))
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
            Catch ex As Exception
            End Try
            ' This is a separate Try, so a failure while computing the balance does not stop the
            ' payments, list and grid refresh below.
            Try
                ' Payments are refetched for the exercise before the client filter is reapplied,
                ' so changes saved elsewhere appear.
                Me.Reglement_clTableAdapter.Fill(Me.Renvora2017DataSet.reglement_cl, Demmarage_Form.ex)

                Me.Reglement_clBindingSource.Filter = "idf_client ='" + ClientBindingSource.Current("idf_client").ToString + "'"


                Me.Liste_ACTableAdapter.Fill(Me.DataSet_Divers.Liste_AC, ClientBindingSource.Current("idf_client"), Demmarage_Form.ex)

                client.Text = ClientBindingSource.Current("nom_client")
                ' The grids are refreshed explicitly after their tables are refilled.
                Ventes_par_clientDataGridView.Refresh()
                Liste_ACDataGridView.Refresh()
                Reglement_par_clientDataGridView.Refresh()
                If Ventes_par_clientBindingSource.Count = 0 Then
                    reg_par_bon.Enabled = False
                Else

                    reg_par_bon.Enabled = True
                End If

            Catch ex As Exception
            End Try

        Else
            client.Text = ""


        End If

    End Sub

    Private Sub Reglement_par_clientDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Reglement_par_clientDataGridView.DataError

    End Sub

    ''' <summary>
    ''' Passes a BL document, the current client, -1 as pmov_idf and the displayed balance to the
    ''' default instance of the payment form.
    ''' </summary>
    Private Sub Nouveau_btn_Click(sender As Object, e As EventArgs)
        With Reglement_Client_Form
            .pdoc_val = "BL"
            .pcli_idf = ClientBindingSource.Current("idf_client")
            .pmov_idf = -1
            .pmontant = FormatNumber(Solde_finalTextBox.Text, 2)
            ' Show does not wait for the payment form to close, so the refills below run
            ' immediately after it opens.
            .Show()
        End With
        Dim indxcl As Integer
        ' The client position is saved and restored around the refills so the same client stays
        ' selected.
        indxcl = ClientBindingSource.Position
        Me.Etat_des_creancesTableAdapter.Fill(Me.Tresorerie_DataSet.Etat_des_creances, ClientBindingSource.Current("idf_client"))

        Me.Reglement_clTableAdapter.Fill(Me.Renvora2017DataSet.reglement_cl, Demmarage_Form.ex)
        ClientBindingSource.Position = indxcl
        ' The Actualiser handler is then run with the same arguments to finish refreshing the
        ' form.
        Actualiser_Click(sender, e)
    End Sub

End Class
