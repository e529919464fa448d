''' <summary>
''' Browses and edits supplier records in the fournisseur table through FournisseurBindingSource,
''' with every table adapter reading and writing over Demmarage_Form.con. Load fills the
''' preferences, suppliers, billing modes and the highest existing supplier code. It then shows the
''' supplier given in pfour_id, or the last row, and opens a blank record at once when var is -1.
''' Nouveau_btn_Click builds the next five-digit code when the code_four_auto preference is on, sets
''' column defaults and adds a row. enregistrer_btn_Click checks the name, writes the changes and
''' reloads the table, and ok_Button_Click saves and then closes only if enregistre_ok came back
''' True.
''' </summary>
Public Class Fournisseur_Form

    ''' <summary>
    ''' Supplier id to show when the form loads; it must be set before Load runs, and the default -1
    ''' means the last row is shown instead.
    ''' </summary>
    Public pfour_id As Integer = -1
    ''' <summary>
    ''' Set to -1 before showing the form to open it straight on a new record; any other value makes
    ''' Load cancel any pending edit instead.
    ''' </summary>
    Public var As Integer = 0
    ''' <summary>
    ''' Set to True by enregistrer_btn_Click only after the database Update has succeeded;
    ''' ok_Button_Click reads it to decide whether to close the form.
    ''' </summary>
    Private enregistre_ok As Boolean = False

    Private Sub Fournisseur_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each adapter is given the shared connection before its Fill, so all four tables are read
        ' over the same connection.
        Me.PreferencesTableAdapter.Connection = Demmarage_Form.con

        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)
        Me.FournisseurTableAdapter.Connection = Demmarage_Form.con

        Me.FournisseurTableAdapter.Fill(Me.Renvora2017DataSet.fournisseur)
        Me.Mode_facturationTableAdapter.Connection = Demmarage_Form.con

        Me.Mode_facturationTableAdapter.Fill(Me.Renvora2017DataSet.Mode_facturation)
        Me.Super_code_FourTableAdapter.Connection = Demmarage_Form.con

        'Super_Code_Fournisseur
        Me.Super_code_FourTableAdapter.Fill(Me.DataSet_tiers.super_code_Four)
        ' Find looks up the row whose idf_four equals pfour_id, and the binding source moves to
        ' that row's index.
        If pfour_id <> -1 Then
            'on selectionne le fournisseur passer en paramettre!
            FournisseurBindingSource.Position = FournisseurBindingSource.Find("idf_four", pfour_id)
        Else
            FournisseurBindingSource.MoveLast()
        End If
        ' The form starts on tab 0. Tab 1 is the one that Nouveau and a grid double-click switch
        ' to.
        tabcontrol.SelectedIndex = 0

        ClientDataGridView.Select()
        ' CancelEdit drops any edit left pending on the row that was just made current.
        If var = -1 Then
            Me.Nouveau_btn_Click(sender, e)
        Else
            Me.FournisseurBindingSource.CancelEdit()
        End If
    End Sub

    ''' <summary>
    ''' Because this handler exists, the grid's default error dialog for bad cell values is not
    ''' shown. The empty body simply discards those errors.
    ''' </summary>
    Private Sub ClientDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ClientDataGridView.DataError

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.Close()
    End Sub

    Private Sub Nouveau_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nouveau_btn.Click
        ' Both buttons stay disabled until enregistrer_btn_Click reaches the end of a successful
        ' save.
        Nouveau_btn.Enabled = False
        supprimer_btn.Enabled = False
        tabcontrol.SelectedIndex = 1
        ' This value is used when max_code_four is null, for example when no supplier code exists
        ' yet.
        Dim new_code As String = "00001"
        ' The table is refilled here so that the maximum includes codes saved since Load; row 0 is
        ' read without a count check.
        Me.Super_code_FourTableAdapter.Fill(Me.DataSet_tiers.super_code_Four)
        Dim incrment As Double
        If (Not Me.DataSet_tiers.super_code_Four(0).Ismax_code_fourNull) Then
            ' Val reads the leading number of the code. For example, "00042" gives 42, plus 1
            ' gives 43, which is padded to "00043". A code like "A12" gives 0 and so "00001", and
            ' PadLeft never cuts a value longer than five digits.
            incrment = Int(Val(Me.DataSet_tiers.super_code_Four(0).max_code_four) + 1)
            new_code = incrment.ToString.PadLeft(5, "0"c)
        End If
        ' Defaults set on the DataTable columns make AddNew create the row with empty strings
        ' instead of nulls, and with the code already filled in when codes are automatic.
        With Me.Renvora2017DataSet.fournisseur
            .nom_fourColumn.DefaultValue = ""
            If Me.PreferencesBindingSource.Current("code_four_auto") = True Then
                .code_FourColumn.DefaultValue = new_code
            Else
                .code_FourColumn.DefaultValue = ""
            End If
            .adresse_fourColumn.DefaultValue = ""
            .tel_fourColumn.DefaultValue = ""
            .fax_fourColumn.DefaultValue = ""
            .email_fourColumn.DefaultValue = ""
            .contact_fourColumn.DefaultValue = ""
            .activite_fourColumn.DefaultValue = ""
            .banque_fourColumn.DefaultValue = ""
            .compte_fourColumn.DefaultValue = ""
            .registre_fourColumn.DefaultValue = ""
            .mf_fourColumn.DefaultValue = ""
            .ai_fourColumn.DefaultValue = ""
        End With
        Try
            Me.FournisseurBindingSource.AddNew()
            ' Mono's AddNew leaves the position on the old row: the new row is the last one.
            Me.FournisseurBindingSource.Position = Me.FournisseurBindingSource.Count - 1
            ' In automatic mode the code box is locked and the cursor goes to the name; in manual
            ' mode the cursor goes to the code box.
            If Me.PreferencesBindingSource.Current("code_four_auto") = True Then
                Me.Nom_fourTextBox.Select()
                Code_FourTextBox.ReadOnly = True
            Else
                Code_FourTextBox.Select()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub enregistrer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles enregistrer_btn.Click
        ' The table is refilled after the save, so the position is saved here and restored below
        ' by its index.
        Dim pos As Integer = FournisseurBindingSource.Position
        enregistre_ok = False
        ' The name is the only field checked before saving; every other field may stay empty.
        If Me.Nom_fourTextBox.Text = "" Then
            MsgBox(" Attention ! Veuillez renseigner le champ <Raison Social>")
            Me.Nom_fourTextBox.Select()
        Else
            Try
                ' ValidateChildren pushes pending control values into the bound fields. EndEdit
                ' then commits the row to the table, and Update sends the added, changed and
                ' deleted rows to the database.
                Me.ValidateChildren()
                Me.FournisseurBindingSource.EndEdit()
                Me.FournisseurTableAdapter.Update(Me.Renvora2017DataSet.fournisseur)
                enregistre_ok = True
            Catch ex As Exception
                MsgBox(ex.Message)
                ' On failure enregistre_ok stays False, and after a Nouveau the two buttons stay
                ' disabled.
                Exit Sub
            End Try
            ' The reload runs only when Update succeeds, so unsaved edits are kept otherwise.
            Me.FournisseurTableAdapter.Fill(Me.Renvora2017DataSet.fournisseur)
            Try
                ' This refreshes the supplier list form; any error from it is ignored, so the save
                ' itself still counts as done.
                Liste_des_Fournisseurs_Form.Liste_fournisseursTableAdapter.Fill(Liste_des_Fournisseurs_Form.DataSet_tiers.Liste_fournisseurs)
            Catch ex As Exception
            End Try
            FournisseurBindingSource.Position = pos
            Nouveau_btn.Enabled = True
            supprimer_btn.Enabled = True
        End If
    End Sub

    Private Sub supprimer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles supprimer_btn.Click
        If MsgBox("voulez vous supprimer cet enregistrement ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            ' RemoveCurrent only marks the row as deleted in the dataset; the Update below sends
            ' it to the database. The Update still runs if the removal failed, and then it writes
            ' any other pending changes.
            Me.FournisseurBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            Me.ValidateChildren()
            Me.FournisseurBindingSource.EndEdit()
            Me.FournisseurTableAdapter.Update(Me.Renvora2017DataSet.fournisseur)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        System.Diagnostics.Process.Start("IEXPLORE.EXE", "www.gmail.com")
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim s As String
        s = TextBox1.Text
        ' Doubling each single quote keeps the typed text inside the quoted literal of the filter.
        ' For example, O'Neil becomes O''Neil.
        s = EchapperLike(s).Replace("'", "''")
        ' The % signs on both sides match the text anywhere in nom_four; an empty box gives "%%",
        ' which matches any name.
        s = "%" & s & "%"
        ' The first row is made current before the list shortens, so the bound fields stay on a row.
        FournisseurBindingSource.Position = 0
        FournisseurBindingSource.Filter = "nom_four like'" & s & "'"
    End Sub

    Private Sub cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel_Button.Click
        Me.Close()
    End Sub

    Private Sub ok_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ok_Button.Click
        ' The same save runs as for the save button, including its name check and its messages.
        enregistrer_btn_Click(sender, e)
        If Not enregistre_ok Then Exit Sub
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Nom_fourTextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Nom_fourTextBox.KeyUp
        ' The Enter chain runs code, name, address, activity, contact, bank,
        ' account, billing mode, R.C., NIF, N° Art., tel, fax, e-mail, then OK.
        If e.KeyValue = Keys.Enter Then
            Me.Adresse_fourTextBox.Select()
            Me.Adresse_fourTextBox.SelectAll()
        End If
    End Sub

    Private Sub Adresse_fourTextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Adresse_fourTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            Me.Activite_fourTextBox.Select()
            Me.Activite_fourTextBox.SelectAll()
        End If
    End Sub

    Private Sub Activite_fourTextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Activite_fourTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            Me.Contact_fourTextBox.Select()
            Me.Contact_fourTextBox.SelectAll()
        End If
    End Sub

    Private Sub Contact_fourTextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Contact_fourTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            Me.Banque_fourTextBox.Select()
            Me.Banque_fourTextBox.SelectAll()

        End If
    End Sub

    Private Sub Banque_fourTextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Banque_fourTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            Me.Compte_fourTextBox.Select()
            Me.Compte_fourTextBox.SelectAll()
        End If
    End Sub

    Private Sub Compte_fourTextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Compte_fourTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            ' ComboBox1 is the billing-mode step of the Enter chain.
            Me.ComboBox1.Select()
            Me.ComboBox1.SelectAll()
        End If
    End Sub

    Private Sub ComboBox1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyUp
        If e.KeyValue = Keys.Enter Then
            Me.Registre_fourTextBox.Select()
            Me.Registre_fourTextBox.SelectAll()
        End If
    End Sub

    Private Sub Registre_fourTextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Registre_fourTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            Me.Mf_fourTextBox.Select()
            Me.Mf_fourTextBox.SelectAll()
        End If
    End Sub

    Private Sub Mf_fourTextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Mf_fourTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            Me.Ai_fourTextBox.Select()
            Me.Ai_fourTextBox.SelectAll()
        End If
    End Sub

    Private Sub Ai_fourTextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Ai_fourTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            Tel_fourTextBox.Select()
            Tel_fourTextBox.SelectAll()
        End If
    End Sub

    Private Sub Tel_fourTextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Tel_fourTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            Me.Fax_fourTextBox.Select()
            Me.Fax_fourTextBox.SelectAll()
        End If
    End Sub

    Private Sub Fax_fourTextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Fax_fourTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            Me.Email_fourTextBox.Select()
            Me.Email_fourTextBox.SelectAll()
        End If
    End Sub

    Private Sub Email_fourTextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Email_fourTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            ' This only moves focus to OK; the save-and-close runs when the button itself is
            ' activated.
            Me.ok_Button.Select()
        End If
    End Sub

    Private Sub imp_liste_fournisseurs_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imp_liste_fournisseurs_button.Click
        ' ShowDialog blocks until the list form is dismissed, and Close then runs on that same
        ' default instance.
        Liste_Fournisseurs_Form.ShowDialog()
        Liste_Fournisseurs_Form.Close()
    End Sub

    Private Sub ClientDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClientDataGridView.DoubleClick
        ' Switching to tab 1 also makes tabcontrol_SelectedIndexChanged apply the rule for the
        ' code box.
        Me.tabcontrol.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' The Enter chain starts here, going from the code box to the name.
    ''' </summary>
    Private Sub Code_FourTextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Code_FourTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            Me.Nom_fourTextBox.Select()
            Me.Nom_fourTextBox.SelectAll()
        End If
    End Sub

    Private Sub tabcontrol_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabcontrol.SelectedIndexChanged
        ' Nouveau_btn_Click only ever sets ReadOnly to True. Each entry into tab 1 sets it again
        ' from the preference, which unlocks the code box when automatic codes are off.
        If tabcontrol.SelectedIndex = 1 Then
            If Me.PreferencesBindingSource.Current("code_four_auto") = True Then
                Code_FourTextBox.ReadOnly = True
            Else
                Code_FourTextBox.ReadOnly = False
            End If
        End If
    End Sub
End Class
