''' <summary>
''' Records a payment to a supplier. On load, the form fills the payment, cash-box and payment-mode
''' tables through the shared connection and the exercise value from Demmarage_Form. It then opens a
''' new payment row whose column defaults come from the public fields the caller sets. Validating
''' checks the amount, the payment mode and, for mode 2, a piece number, then saves the row. It
''' refills the receipt list or the supplier's purchase list on the other forms and restores their
''' positions. Cancelling discards the pending row.
''' </summary>
Public Class Reglement_Fournisseur_Form
    ''' <summary>
    ''' These fields must be set before the form loads, because Nouveau_boutton copies them into
    ''' column defaults; otherwise -1, empty strings and zero are used.
    ''' </summary>
    Public pfour_idf As Integer = -1
    Public pdoc_val As String = ""
    Public pmontant As Decimal = 0.0
    Public pmov_idf As Integer = -1
    Public pn_piece As String = ""

    Private Sub Reglement_Fournisseur_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Reglement_frTableAdapter.Connection = Demmarage_Form.con
        ' Payments are filtered by the same exercise value that new rows are stamped with, so a
        ' saved payment reappears after a refill.
        Reglement_frTableAdapter.Fill(Renvora2017DataSet.reglement_fr, Demmarage_Form.ex)
        Caisses_entrepriseTableAdapter.Connection = Demmarage_Form.con
        Caisses_entrepriseTableAdapter.Fill(Renvora2017DataSet.caisses_entreprise)
        Mode_pmtTableAdapter.Connection = Demmarage_Form.con
        Mode_pmtTableAdapter.Fill(Renvora2017DataSet.mode_pmt)
        ' The new row is added after all fills, and MoveLast then makes it the current row.
        Call Nouveau_boutton()
        Reglement_frBindingSource.MoveLast()


    End Sub
    Private Sub Nouveau_boutton()
        With Renvora2017DataSet.reglement_fr
            ' Defaults only take effect when AddNew creates the row, so the new payment starts
            ' with amount pmontant, today's date, cash box 1, mode 1 and a zero stamp.
            .montantColumn.DefaultValue = pmontant
            .date_regColumn.DefaultValue = Date.Today
            .idf_fourColumn.DefaultValue = pfour_idf
            .code_docColumn.DefaultValue = pdoc_val
            .exColumn.DefaultValue = Demmarage_Form.ex
            .caisse_idfColumn.DefaultValue = 1
            .idf_mpColumn.DefaultValue = 1
            .mvt_idfColumn.DefaultValue = pmov_idf
            .mt_timbreColumn.DefaultValue = 0
            .n_pieceColumn.DefaultValue = pn_piece

        End With
        Try
            Me.Reglement_frBindingSource.AddNew()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Selecting the whole amount lets the user overwrite the proposed value by typing.
        Me.MontantTextBox.Select()
        Me.MontantTextBox.SelectAll()
    End Sub

    Private Sub enregistrer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim posit As Integer
        ' The position is saved because the refill below rebinds the rows.
        posit = Me.Reglement_frBindingSource.Position
        Try
            Me.ValidateChildren()
            Me.Reglement_frBindingSource.EndEdit()
            Me.Reglement_frTableAdapter.Update(Me.Renvora2017DataSet.reglement_fr)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' The reload and position restore run whether or not the save succeeded, and the form then
        ' closes.
        Me.Reglement_frTableAdapter.Fill(Me.Renvora2017DataSet.reglement_fr, Demmarage_Form.ex)
        Me.Reglement_frBindingSource.Position = posit
        Me.Close()
    End Sub

    Private Sub supprimer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim da As Integer
        da = MsgBox("voulez vous supprimer cette enregistrement ! ATTENTION", MsgBoxStyle.YesNo)
        ' MsgBox returns 7 for No, the same number as DialogResult.No, so this comparison holds.
        If da = DialogResult.No Then
            Exit Sub
        End If
        Try
            Me.Reglement_frBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The removal is persisted by reusing the save routine, which also closes the form.
        enregistrer_btn_Click(sender, e)
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub valider_Button_Click(sender As Object, e As EventArgs) Handles valider_Button.Click
        Dim i, pos, position_Rec As Integer

        ' An empty or zero amount is refused.
        If Not IsNumeric(MontantTextBox.Text) OrElse CDec(MontantTextBox.Text) = 0 Then
            MsgBox("Opération impossible ! Montant Null !")
            MontantTextBox.Select()
            Exit Sub
        End If
        ' A position of -1 means that list has no rows. The receipt list takes precedence, and
        ' position_Rec stays 0 when neither list has rows.
        If Bon_de_Réception1_Form.Liste_BRBindingSource.Position() <> -1 Then
            position_Rec = Bon_de_Réception1_Form.Liste_BRBindingSource.Position()
        Else
            If Fiche_credit_Fournisseur_Form.Achats_par_fournisseurBindingSource.Position <> -1 Then
                position_Rec = Fiche_credit_Fournisseur_Form.Achats_par_fournisseurBindingSource.Position
            End If
        End If
        i = Reglement_frBindingSource.Position
        If mode_pmt_ComboBox.SelectedIndex = -1 Then
            MsgBox("le Mode de PMT est un Obligatoire")
            mode_pmt_ComboBox.Select()
            Exit Sub
        End If
        ' Mode value 2 requires a piece number, which the message calls a cheque number.
        If mode_pmt_ComboBox.SelectedValue = 2 And N_pieceTextBox.Text.ToString = "" Then
            MsgBox("le Numéro de Chéque est un Obligatoire")
            N_pieceTextBox.Select()
            Exit Sub
        End If
        Try
            Me.ValidateChildren()
            Me.Reglement_frBindingSource.EndEdit()
            Me.Reglement_frTableAdapter.Update(Me.Renvora2017DataSet.reglement_fr)
        Catch ex As Exception
            MsgBox(ex.Message)
            ' On a failed save, the handler leaves without refreshing anything and keeps the form
            ' open for correction.
            Exit Sub
        End Try
        ' The supplier position is captured so that the ledger can be put back on the same
        ' supplier after the refill.
        pos = Fiche_credit_Fournisseur_Form.FournisseurBindingSource.Position()
        If Bon_de_Réception1_Form.Liste_BRBindingSource.Position() <> -1 Then
            Bon_de_Réception1_Form.Liste_BRTableAdapter.Fill(Bon_de_Réception1_Form.DataSet_Divers.Liste_BR, Demmarage_Form.ex)
        Else
            If Fiche_credit_Fournisseur_Form.Achats_par_fournisseurBindingSource.Position <> -1 Then
                ' The purchase list is reloaded for the supplier that is current on the ledger
                ' form.
                Fiche_credit_Fournisseur_Form.Achats_par_fournisseurTableAdapter.Fill(Fiche_credit_Fournisseur_Form.DataSet_Divers.Achats_par_fournisseur, Fiche_credit_Fournisseur_Form.FournisseurBindingSource.Current("idf_four"))
            End If
        End If
        Fiche_credit_Fournisseur_Form.FournisseurBindingSource.Position() = pos
        Me.Reglement_frTableAdapter.Fill(Me.Renvora2017DataSet.reglement_fr, Demmarage_Form.ex)

        ' The open supplier ledger recomputes its balance and keeps its supplier (a MoveNext/
        ' MovePrevious nudge raised nothing with a single supplier).
        If Fiche_credit_Fournisseur_Form.Visible Then Fiche_credit_Fournisseur_Form.Actualiser.PerformClick()
        ' Each position is restored only after all refills, because reloading a table resets its
        ' binding position.
        Reglement_frBindingSource.Position = i

        If Bon_de_Réception1_Form.Liste_BRBindingSource.Position() <> -1 Then
            Bon_de_Réception1_Form.Liste_BRBindingSource.Position() = position_Rec

        Else
            If Fiche_credit_Fournisseur_Form.Achats_par_fournisseurBindingSource.Position <> -1 Then
                Fiche_credit_Fournisseur_Form.Achats_par_fournisseurBindingSource.Position = position_Rec
            End If
        End If

        Me.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' CancelEdit drops the pending new row instead of saving it.
        Me.Reglement_frBindingSource.CancelEdit()
        Me.Close()

    End Sub
End Class
