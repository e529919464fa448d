''' <summary>
''' Lets the user edit one supplier payment row picked on Fiche_credit_Fournisseur_Form. On load it
''' fills the cash-box and payment-mode lists and the payment table over Demmarage_Form's
''' connection, then moves to the row matching the caller's current idf_reg_fr. Validating commits
''' and writes the edit, then refreshes the calling form and restores its position. The cancel
''' button discards pending edits. The calling form must have a current row before this form opens.
''' </summary>
Public Class Modifier_Reglement_Fournisseur_Form

    Public pfour_idf As Integer = -1
    Public pdoc_val As String = ""
    Public pmontant As Decimal = 0
    Public pmov_idf As Integer = -1

    Private Sub Modifier_Reglement_Fournisseur_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The lists come first: under Mono a combo shows the row's value only if its list was
        ' filled before the row.
        Caisses_entrepriseTableAdapter.Connection = Demmarage_Form.con
        Me.Caisses_entrepriseTableAdapter.Fill(Me.Renvora2017DataSet.caisses_entreprise)
        Mode_pmtTableAdapter.Connection = Demmarage_Form.con
        Me.Mode_pmtTableAdapter.Fill(Me.Renvora2017DataSet.mode_pmt)
        Reglement_frTableAdapter.Connection = Demmarage_Form.con
        Me.Reglement_frTableAdapter.Fill(Me.Renvora2017DataSet.reglement_fr, Demmarage_Form.ex)
        ' rechercher idf_reg_fr de la position courante
        Dim pidf_reg_fr As Integer
        ' The calling form must have a current row, and its key is looked up in this form's own
        ' copy of the table.
        pidf_reg_fr = Fiche_credit_Fournisseur_Form.Reglement_frBindingSource.Current("idf_reg_fr")

        ' chercher position
        Dim pindex As Integer
        pindex = Reglement_frBindingSource.Find("idf_reg_fr", pidf_reg_fr)

        ' mettre position 
        Reglement_frBindingSource.Position = pindex
    End Sub

    Private Sub enregistrer_btn_Click(sender As System.Object, e As System.EventArgs)
        Dim pindex As Integer = Reglement_frBindingSource.Position
        Try

            Me.ValidateChildren()
            Me.Reglement_frBindingSource.EndEdit()
            Me.Reglement_frTableAdapter.Update(Me.Renvora2017DataSet.reglement_fr)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Reglement_frTableAdapter.Fill(Me.Renvora2017DataSet.reglement_fr, Demmarage_Form.ex)
        Reglement_frBindingSource.Position = pindex
        Me.Close()
    End Sub
    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs)
        Me.Close()

    End Sub
    
    Private Sub valider_Button_Click(sender As System.Object, e As System.EventArgs) Handles valider_Button.Click
        Dim pindex As Integer = Fiche_credit_Fournisseur_Form.Reglement_frBindingSource.Position
        Try

            Me.ValidateChildren()
            Me.Reglement_frBindingSource.EndEdit()
            Me.Reglement_frTableAdapter.Update(Me.Renvora2017DataSet.reglement_fr)

        Catch ex As Exception
            MsgBox(ex.Message)
            ' On failure the form stays open with the edit intact, so the user can correct it and
            ' try again.
            Exit Sub
        End Try
        ' Runs only after a successful save, so the calling screen reloads from the database;
        ' Actualiser also recomputes the balance shown.
        Fiche_credit_Fournisseur_Form.Actualiser.PerformClick()

        ' This uses the same filter, Demmarage_Form.ex, as the load here, so the caller shows the
        ' same set of rows, now including the saved change.
        Fiche_credit_Fournisseur_Form.Reglement_frTableAdapter.Fill(Fiche_credit_Fournisseur_Form.Renvora2017DataSet.reglement_fr, Demmarage_Form.ex)

        Fiche_credit_Fournisseur_Form.Reglement_frBindingSource.Position = pindex

        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Only uncommitted changes to the current row are dropped, and nothing is written to the
        ' database.
        Reglement_frBindingSource.CancelEdit()
        Me.Close()
    End Sub
End Class
