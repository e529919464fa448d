Public Class Charges_entreprise_Form

    Private Sub Charges_entreprise_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every adapter takes the shared connection before its Fill; the lists come first so the
        ' combos show a label for each expense.
        ExerciceTableAdapter.Connection = Demmarage_Form.con
        ExerciceTableAdapter.Fill(Me.Renvora2017DataSet.Exercice)
        Nature_chargesTableAdapter.Connection = Demmarage_Form.con
        Nature_chargesTableAdapter.Fill(Me.Renvora2017DataSet.nature_charges)
        Mode_pmtTableAdapter.Connection = Demmarage_Form.con
        Mode_pmtTableAdapter.Fill(Me.Renvora2017DataSet.mode_pmt)
        Caisses_entrepriseTableAdapter.Connection = Demmarage_Form.con
        Caisses_entrepriseTableAdapter.Fill(Me.Renvora2017DataSet.caisses_entreprise)
        ChargesTableAdapter.Connection = Demmarage_Form.con
        ChargesTableAdapter.Fill(Me.Renvora2017DataSet.charges)
        ' Only the expenses of the current year are listed.
        ChargesBindingSource.Filter = "ex = '" & Demmarage_Form.ex & "'"
        ChargesBindingSource.MoveLast()
        TabControl1.SelectedIndex = 0
    End Sub

    Private Function Exercice_Cloture() As Boolean
        ExerciceBindingSource.Position = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Return True
        End If
        Return False
    End Function

    Private Sub Nouveau_btn_Click(sender As Object, e As EventArgs) Handles Nouveau_btn.Click
        If Exercice_Cloture() Then Exit Sub
        ' Defaults must be set before AddNew: today, the year, cash (1) from the first till.
        With Me.Renvora2017DataSet.charges
            .exColumn.DefaultValue = Demmarage_Form.ex
            .date_depColumn.DefaultValue = Date.Today
            .mt_depColumn.DefaultValue = 0
            .idf_mpColumn.DefaultValue = 1
            .caisse_idfColumn.DefaultValue = 1
            .n_chequeColumn.DefaultValue = ""
            .observationColumn.DefaultValue = ""
            .benificiereColumn.DefaultValue = ""
        End With
        Try
            ChargesBindingSource.AddNew()
            ' Mono's AddNew leaves the position on the old row: the new row is the last one.
            ChargesBindingSource.Position = ChargesBindingSource.Count - 1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        TabControl1.SelectedIndex = 1
        Nature_ComboBox.Select()
    End Sub

    Private Sub enregistrer_btn_Click(sender As Object, e As EventArgs) Handles enregistrer_btn.Click
        If ChargesBindingSource.Count = 0 Then Exit Sub
        If Nature_ComboBox.SelectedIndex = -1 Then
            MsgBox("Attention ! Veuillez renseigner le champ <Nature de la Charge>")
            TabControl1.SelectedIndex = 1
            Nature_ComboBox.Select()
            Exit Sub
        End If
        If Mode_pmt_ComboBox.SelectedIndex = -1 Then
            MsgBox("le Mode de PMT est Obligatoire")
            TabControl1.SelectedIndex = 1
            Mode_pmt_ComboBox.Select()
            Exit Sub
        End If
        ' Payment method 2 (cheque) requires its number.
        If Mode_pmt_ComboBox.SelectedValue = 2 And N_chequeTextBox.Text.Trim = "" Then
            MsgBox("le Numéro de Chéque est Obligatoire")
            TabControl1.SelectedIndex = 1
            N_chequeTextBox.Select()
            Exit Sub
        End If
        Dim position As Integer = ChargesBindingSource.Position
        Try
            ' ValidateChildren pushes the amount box into the row, its binding updates only on
            ' validation (Mono has no Validate).
            Me.ValidateChildren()
            ChargesBindingSource.EndEdit()
            ChargesTableAdapter.Update(Me.Renvora2017DataSet.charges)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' The reload picks up the number the database gave to a new expense.
        ChargesTableAdapter.Fill(Me.Renvora2017DataSet.charges)
        ChargesBindingSource.Position = position
    End Sub

    Private Sub supprimer_btn_Click(sender As Object, e As EventArgs) Handles supprimer_btn.Click
        If ChargesBindingSource.Count = 0 Then Exit Sub
        If Exercice_Cloture() Then Exit Sub
        If MsgBox("voulez vous supprimer cet enregistrement ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            ' RemoveCurrent only marks the row; the Update sends the delete.
            ChargesBindingSource.RemoveCurrent()
            ChargesBindingSource.EndEdit()
            ChargesTableAdapter.Update(Me.Renvora2017DataSet.charges)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        Dim rech As String = "%" & EchapperLike(RechTextBox.Text).Replace("'", "''") & "%"
        ChargesBindingSource.Filter = "ex = '" & Demmarage_Form.ex & "' and (benificiere like '" & rech & "' or observation like '" & rech & "')"
    End Sub

    Private Sub Natures_btn_Click(sender As Object, e As EventArgs) Handles Natures_btn.Click
        ' Saving there refills this form's nature list.
        Nature__des_Charges_Form.ShowDialog()
    End Sub

    Private Sub Imp_journalier_btn_Click(sender As Object, e As EventArgs) Handles Imp_journalier_btn.Click
        Etat_Charges_JournalierForm.Show()
    End Sub

    Private Sub Imp_nature_btn_Click(sender As Object, e As EventArgs) Handles Imp_nature_btn.Click
        Etat_par_TypeCahrgesForm.Show()
    End Sub

    Private Sub Imp_mode_btn_Click(sender As Object, e As EventArgs) Handles Imp_mode_btn.Click
        Etat_charges_par_modePMTForm.Show()
    End Sub

    Private Sub ChargesDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ChargesDataGridView.DataError

    End Sub

    Private Sub ChargesDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles ChargesDataGridView.CellFormatting
        ' Mono's combo cells show the stored code: the label is looked up in the column's list.
        Dim col = TryCast(ChargesDataGridView.Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
        If col Is Nothing OrElse e.Value Is Nothing OrElse IsDBNull(e.Value) Then Exit Sub
        Dim liste As BindingSource = col.DataSource
        Dim i As Integer = liste.Find(col.ValueMember, e.Value)
        If i <> -1 Then
            e.Value = liste(i)(col.DisplayMember)
            e.FormattingApplied = True
        End If
    End Sub

    Private Sub ChargesDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles ChargesDataGridView.DoubleClick
        TabControl1.SelectedIndex = 1
    End Sub

End Class
