' Shows one supplier's account for the current exercise: his balance, his purchases and his
' payments, with a search box to pick the supplier. Load points every table adapter at the shared
' Demmarage_Form.con, fills the lookup tables, then fills the detail panels for the supplier under
' FournisseurBindingSource.Current. Clicking a supplier row refills those panels, and Actualiser
' reloads them while keeping the selection. The rights in un_utilisateur and the cloture flag of
' the current exercise decide whether deleting a payment or opening the initial-balance form is
' allowed. The format_zero preference decides whether creances are netted out of the balance
' shown.
Imports System.Data
Imports System.Data.SqlClient
Imports Microsoft.Reporting
Imports Microsoft.Reporting.WinForms
Partial Public Class Fiche_credit_Fournisseur_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With -1 no supplier is preselected; any other value makes Load move the supplier list to the
    ''' row whose idf_four matches it.
    ''' </summary>
    Public four_id As Integer = -1
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Shown together with Label6 whenever the supplier's Etat_des_dettes row carries creances and
    ''' format_zero is on.
    ''' </summary>
    Friend WithEvents d2 As System.Windows.Forms.TextBox
    Friend WithEvents PreferencesBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Fills the preferences table whose format_zero column is read each time the balance is
    ''' displayed.
    ''' </summary>
    Friend WithEvents PreferencesTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tel_four As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Every connection is assigned before its Fill, because each Fill runs on the adapter's
    ''' connection. reglement_fr is fetched for the whole exercise Demmarage_Form.ex, and
    ''' un_utilisateur for Demmarage_Form.pidf_user; the buttons later read its gerant and
    ''' supprimer_bon rights.
    ''' </summary>
    Private Sub Fiche_credit_Fournisseur_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ExerciceTableAdapter.Connection = Demmarage_Form.con
        Me.ExerciceTableAdapter.Fill(Me.Renvora2017DataSet.Exercice)
        Me.MVTTableAdapter.Connection = Demmarage_Form.con
        Me.MVTTableAdapter.Fill(Me.DataSet_Divers.MVT)
        Me.FournisseurTableAdapter.Connection = Demmarage_Form.con
        Me.FournisseurTableAdapter.Fill(Me.Renvora2017DataSet.fournisseur)
        Me.Etat_des_dettesTableAdapter.Connection = Demmarage_Form.con
        Me.Achats_par_fournisseurTableAdapter.Connection = Demmarage_Form.con
        Me.Reglement_frTableAdapter.Connection = Demmarage_Form.con
        Me.Reglement_frTableAdapter.Fill(Me.Renvora2017DataSet.reglement_fr, Demmarage_Form.ex)
        Me.Mode_pmtTableAdapter.Connection = Demmarage_Form.con
        Me.Mode_pmtTableAdapter.Fill(Me.Renvora2017DataSet.mode_pmt)
        Me.Liste_AFTableAdapter.Connection = Demmarage_Form.con
        Me.Reglement_par_fournisseurTableAdapter.Connection = Demmarage_Form.con
        Me.Detail_BLTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)
        Me.Un_utilisateurTableAdapter.Connection = Demmarage_Form.con
        Me.Un_utilisateurTableAdapter.Fill(Me.DataSet_tiers.un_utilisateur, Demmarage_Form.pidf_user)

        ' The detail panels load only when at least one supplier exists. Any error while loading
        ' is swallowed and leaves the panels after it empty.
        If FournisseurBindingSource.Count > 0 Then
            Try
                ' Each detail query takes the selected supplier's idf_four; Liste_AF is also
                ' narrowed to the current exercise.
                Me.Liste_AFTableAdapter.Fill(Me.DataSet_Divers.Liste_AF, FournisseurBindingSource.Current("idf_four"), Demmarage_Form.ex)
                Me.Etat_des_dettesTableAdapter.Fill(Me.Tresorerie_DataSet.Etat_des_dettes, FournisseurBindingSource.Current("idf_four"))
                ' A supplier who is no client has null creances: his plain balance is shown and the
                ' creances label and box stay hidden, as when his row is clicked.
                If PreferencesBindingSource.Current("format_zero") = True And Not Me.Tresorerie_DataSet.Etat_des_dettes(0).IscreancesNull Then
                    Label6.Visible = True
                    d2.Visible = True
                    ' The balance shown is solde_final less creances: a solde_final of 1500 with
                    ' creances of 400 displays 1100.00, and FormatNumber rounds to two decimals.
                    Solde_finalTextBox.Text = FormatNumber(Etat_des_dettesBindingSource.Current("solde_final") - Etat_des_dettesBindingSource.Current("creances"), 2)
                Else
                    Solde_finalTextBox.Text = FormatNumber(Etat_des_dettesBindingSource.Current("solde_final"), 2)
                End If

                Me.Achats_par_fournisseurTableAdapter.Fill(Me.DataSet_Divers.Achats_par_fournisseur, FournisseurBindingSource.Current("idf_four"))
                ' reglement_fr already holds every supplier's payments for the exercise, so this
                ' client-side filter narrows the grid without another query. The id is compared as
                ' quoted text.
                Me.Reglement_frBindingSource.Filter = "idf_four ='" & FournisseurBindingSource.Current("idf_four").ToString & "'"
                ' Purchases are fetched for every exercise and kept to the current one by this
                ' filter. With no wildcard in ex, LIKE acts as an equality test, and the filter
                ' stays on the binding source through later refills.
                Achats_par_fournisseurBindingSource.Filter = "ex like'" & Demmarage_Form.ex.ToString & "'"
                fournisseur.Text = FournisseurBindingSource.Current("nom_four")
            Catch ex As Exception
            End Try
        Else
            ' An empty supplier list leaves no name to show.
            fournisseur.Text = ""
        End If
        ' Payment by voucher is offered only when the current exercise shows purchases. After a
        ' swallowed error this reflects whatever was loaded before it.
        If Achats_par_fournisseurBindingSource.Count = 0 Then
            reg_par_bon.Enabled = False
        Else
            reg_par_bon.Enabled = True
        End If
        If Not four_id = -1 Then
            ' Find returns the list index of the matching row, which becomes the current supplier.
            FournisseurBindingSource.Position = FournisseurBindingSource.Find("idf_four", four_id)
        End If
        ' Focus goes to the search box so the user can type a supplier name at once.
        RechTextBox.Select()
    End Sub
    ''' <summary>
    ''' An empty handler keeps the grid from showing its default error dialog on bad cell values;
    ''' the same holds for the other empty DataError handlers.
    ''' </summary>
    Private Sub FournisseurDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles FournisseurDataGridView.DataError

    End Sub

    ''' <summary>
    ''' The search text goes through EchapperLike, then single quotes are doubled so the text stays
    ''' inside the filter literal, then % is added at both ends for a contains match on name or
    ''' code. Typing d'ar, with nothing else changed by EchapperLike, gives the pattern %d''ar%.
    ''' </summary>
    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        Dim rech As String
        rech = EchapperLike(RechTextBox.Text)
        rech = rech.Replace("'", "''")
        rech = "%" & rech & "%"
        Me.FournisseurBindingSource.Filter = "nom_four like'" & rech & "'or code_four like '" & rech & "'"
    End Sub

    ''' <summary>
    ''' The checks run in order: a closed exercise blocks first, then an empty selection (Position
    ''' -1), then a user who is not gerant.
    ''' </summary>
    Private Sub solde_init_Button_Click(sender As Object, e As EventArgs) Handles solde_init_Button.Click
        Dim rowIndex As Integer
        rowIndex = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = rowIndex
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
        ElseIf FournisseurBindingSource.Position = -1 Then
            MsgBox("Sélectionner un Fournisseur SVP...")
        ElseIf Un_utilisateurBindingSource.Current("gerant") = False Then
            MsgBox("Suppression n'est pas autoriser contacter votre Gérant")
        Else
            solde_init_four_Form.Show()
        End If
    End Sub


    Private Sub Achats_par_FourDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs)

    End Sub


    Private Sub Reglement_par_fournisseurDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Reglement_par_fournisseurDataGridView.DataError

    End Sub
    ''' <summary>
    ''' The position is saved because the refill below can move the current row. It is restored
    ''' afterwards so the same supplier stays selected.
    ''' </summary>
    Private Sub Actualiser_Click(sender As Object, e As EventArgs) Handles Actualiser.Click
        Dim p As Integer
        p = FournisseurBindingSource.Position
        ' Reloaded directly: a MoveNext/MovePrevious nudge raises no event with a single supplier.
        FournisseurBindingSource_PositionChanged(sender, e)

        Reglement_frTableAdapter.Fill(Renvora2017DataSet.reglement_fr, Demmarage_Form.ex)
        FournisseurBindingSource.Position = p
    End Sub
    ''' <summary>
    ''' Opens the payment form for a new "BR" document: the current supplier's id, -1 as pmov_idf
    ''' and the displayed balance as the proposed amount.
    ''' </summary>
    Private Sub Nouveau_btn_Click(sender As Object, e As EventArgs)
        With Reglement_Fournisseur_Form
            .pdoc_val = "BR"
            .pfour_idf = FournisseurBindingSource.Current("idf_four")
            .pmov_idf = -1
            ' The box already holds formatted text; FormatNumber converts it back to a number with
            ' two decimals for pmontant.
            .pmontant = FormatNumber(Solde_finalTextBox.Text, 2)
            .Show()

        End With
    End Sub

    ''' <summary>
    ''' Deletion is refused only when the user lacks supprimer_bon, is not gerant and the payment's
    ''' date_reg differs from Demmarage_Form.dj. A plain user may therefore still delete a payment
    ''' dated Demmarage_Form.dj.
    ''' </summary>
    Private Sub supprimer_btn_Click(sender As Object, e As EventArgs) Handles supprimer_btn.Click
        Dim rowIndex As Integer
        rowIndex = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = rowIndex
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
        ElseIf Un_utilisateurBindingSource.Current("supprimer_bon") = False And Un_utilisateurBindingSource.Current("gerant") = False And Reglement_frBindingSource.Current("date_reg") <> Demmarage_Form.dj Then
            MsgBox("Suppression n'est pas autoriser contacter votre Gérant")
        Else
            If MsgBox("Voulez-vous supprimer ce reglement?", MsgBoxStyle.YesNo) = vbNo Then Return
            ' This only marks the row deleted in the DataSet. The Update below sends the delete;
            ' a refused delete brings the row back and shows why.
            Reglement_frBindingSource.RemoveCurrent()
            Try
                Reglement_frBindingSource.EndEdit()
                Reglement_frTableAdapter.Update(Me.Renvora2017DataSet.reglement_fr)
            Catch ex As Exception
                ' RejectChanges reverts every pending change in reglement_fr, not only the removed
                ' row.
                Renvora2017DataSet.reglement_fr.RejectChanges()
                MsgBox(ex.Message)
            End Try
            ' The balance is re-read after the delete. Unlike the row click, this leaves the
            ' visibility of Label6 and d2 as it was.
            Me.Etat_des_dettesTableAdapter.Fill(Me.Tresorerie_DataSet.Etat_des_dettes, FournisseurBindingSource.Current("idf_four"))
            If PreferencesBindingSource.Current("format_zero") = True And Not Me.Tresorerie_DataSet.Etat_des_dettes(0).IscreancesNull Then
                Solde_finalTextBox.Text = FormatNumber(Etat_des_dettesBindingSource.Current("solde_final") - Etat_des_dettesBindingSource.Current("creances"), 2)
            Else
                Solde_finalTextBox.Text = FormatNumber(Etat_des_dettesBindingSource.Current("solde_final"), 2)
            End If
        End If
    End Sub
    Private Sub Detail_BLDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Detail_BLDataGridView.DataError

    End Sub

    ''' <summary>
    ''' Refreshes every detail panel for the clicked supplier, with the balance first. Payments are
    ''' fetched again for the whole exercise before the filter is applied, so payments saved from
    ''' other forms show up. Any error is swallowed and leaves the later panels as they were.
    ''' </summary>
    Private Sub FournisseurDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles FournisseurDataGridView.CellClick
        If FournisseurBindingSource.Count > 0 Then
            Try
                Etat_des_dettesTableAdapter.Fill(Me.Tresorerie_DataSet.Etat_des_dettes, FournisseurBindingSource.Current("idf_four"))
                ' Three outcomes: format_zero on with creances shows the netted balance and the
                ' creances box; format_zero on without creances, or format_zero off, shows
                ' solde_final alone and hides both.
                If PreferencesBindingSource.Current("format_zero") = True Then
                    If Me.Tresorerie_DataSet.Etat_des_dettes(0).IscreancesNull = True Then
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
                Me.Achats_par_fournisseurTableAdapter.Fill(Me.DataSet_Divers.Achats_par_fournisseur, FournisseurBindingSource.Current("idf_four"))
                Me.Reglement_frTableAdapter.Fill(Renvora2017DataSet.reglement_fr, Demmarage_Form.ex)
                Me.Reglement_frBindingSource.Filter = "idf_four ='" & FournisseurBindingSource.Current("idf_four").ToString & "'"
                Me.Liste_AFTableAdapter.Fill(Me.DataSet_Divers.Liste_AF, FournisseurBindingSource.Current("idf_four"), Demmarage_Form.ex)
                fournisseur.Text = FournisseurBindingSource.Current("nom_four")
                ' Evaluated after the purchases refill, so it follows the newly selected supplier.
                If Achats_par_fournisseurBindingSource.Count = 0 Then
                    reg_par_bon.Enabled = False
                Else
                    reg_par_bon.Enabled = True
                End If

            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub Achats_par_fournisseurDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Achats_par_fournisseurDataGridView.DataError

    End Sub

    ''' <summary>
    ''' Does the same as Nouveau_btn_Click: it opens a new "BR" payment for the current supplier
    ''' with the displayed balance as the amount.
    ''' </summary>
    Private Sub ToolStripButton12_Click(sender As Object, e As EventArgs)
        With Reglement_Fournisseur_Form
            .pdoc_val = "BR"
            .pfour_idf = FournisseurBindingSource.Current("idf_four")
            .pmov_idf = -1
            .pmontant = FormatNumber(Solde_finalTextBox.Text, 2)
            .Show()

        End With
    End Sub
End Class
