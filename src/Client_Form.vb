' Edits the client table in a data-bound form: on load, every table adapter gets the shared
' connection from Demmarage_Form and fills the lookup tables, the client table and the current
' user's row. The form either jumps to the client given in pclient_id or starts on the list, and
' it can open directly on a new row when var is set. Saving, deleting and adding all go through
' ClientBindingSource and ClientTableAdapter. ok_Button reuses the save handler and reads the
' enregistre_ok flag it sets to decide whether the dialog closes with OK.
Imports System.Data.SqlClient
Public Class Client_Form
    ''' <summary>
    ''' Client to show when the form opens; the value -1 means none, and then the list tab is shown
    ''' instead.
    ''' </summary>
    Public pclient_id As Integer = -1
    ''' <summary>
    ''' Set by the caller before showing the form so that Load starts a new client at once; a
    ''' successful save clears it again.
    ''' </summary>
    Public var As Boolean = False
    ''' <summary>
    ''' Set to False at the start of each save attempt and to True only after the whole save
    ''' finishes, so ok_Button can tell whether to close.
    ''' </summary>
    Private enregistre_ok As Boolean = False
    Private Sub Client_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        FournisseurComboBox.Visible = False
        Exoneration_tvaCheckBox.Visible = False
        Four_Button.Visible = False
        ' Each adapter is pointed at the same connection before its Fill, so every table here
        ' reads through that single connection.
        Me.PreferencesTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)
        Me.ClientTableAdapter.Connection = Demmarage_Form.con
        Me.ClientTableAdapter.Fill(Me.Renvora2017DataSet.client)
        Me.Mode_facturationTableAdapter.Connection = Demmarage_Form.con
        Me.Mode_facturationTableAdapter.Fill(Me.Renvora2017DataSet1.Mode_facturation)
        Me.Categorie_clientTableAdapter.Connection = Demmarage_Form.con
        Me.Categorie_clientTableAdapter.Fill(Me.Renvora2017DataSet1.categorie_client)
        Me.Super_codeClientTableAdapter.Connection = Demmarage_Form.con
        Me.Super_codeClientTableAdapter.Fill(Me.DataSet_tiers.super_codeClient)
        Me.ZoneTableAdapter.Connection = Demmarage_Form.con
        Me.ZoneTableAdapter.Fill(Me.Renvora2017DataSet.Zone)
        Me.WilayaTableAdapter.Connection = Demmarage_Form.con
        Me.WilayaTableAdapter.Fill(Me.Renvora2017DataSet.wilaya)
        Me.Un_utilisateurTableAdapter.Connection = Demmarage_Form.con
        ' Only the logged-in user's row is loaded; initialiser_Click later reads its "gerant" flag
        ' from the current row.
        Me.Un_utilisateurTableAdapter.Fill(Me.DataSet_tiers.un_utilisateur, Demmarage_Form.pidf_user)
        Me.FournisseurTableAdapter.Connection = Demmarage_Form.con
        Me.FournisseurTableAdapter.Fill(Me.Renvora2017DataSet.fournisseur)
        ' BindingSource.Find returns the index of the first row whose idf_client matches, and that
        ' index becomes the current position.
        If pclient_id <> -1 Then
            ClientBindingSource.Position = ClientBindingSource.Find("idf_client", pclient_id)
        Else
            ' The supplier picker, exemption checkbox and their buttons start hidden and are shown
            ' only when the preferences row has format_zero set.
            If PreferencesBindingSource.Current("format_zero") = True Then
                FournisseurComboBox.Visible = True
                Exoneration_tvaCheckBox.Visible = True
                Four_Button.Visible = True
                Annuler_select.Visible = True
            End If
            tabcontrol.SelectedIndex = 0
            ' MoveLast makes the most recently loaded client current before any filter is applied.
            ClientBindingSource.MoveLast()
            ClientDataGridView.Select()
            ClientBindingSource.RemoveFilter()
            RechTextBox.Select()
            RechTextBox.SelectAll()
            ' With var False, CancelEdit drops any pending edit on the current row, so opening the
            ' form leaves no uncommitted change behind.
            If var = True Then
                Nouveau_btn_Click(sender, e)
            Else
                Me.ClientBindingSource.CancelEdit()
            End If
        End If
     
    End Sub

    ''' <summary>
    ''' An empty handler still counts as handling the event, so the grid shows none of its own error
    ''' dialogs for bad cell values.
    ''' </summary>
    Private Sub ClientDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ClientDataGridView.DataError

    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        Me.Close()
    End Sub

    Private Sub enregistrer_btn_Click(sender As Object, e As EventArgs) Handles enregistrer_btn.Click
        Dim pos As Integer
        enregistre_ok = False
        ' The position is remembered because the Fill after Update rebuilds the table, and the
        ' form returns to this index afterwards.
        pos = ClientBindingSource.Position
        ' Both required fields are checked before any data is touched; each failure focuses the
        ' field and leaves enregistre_ok False.
        If Nom_clientTextBox.Text = "" Then
            MsgBox(" Attention ! Veuillez renseigner le champ <Nom ou Raison social>")
            Me.Nom_clientTextBox.Select()
            Exit Sub
        End If
        If ComboBox2.SelectedIndex = -1 Then
            MsgBox(" Attention ! Veuillez renseigner le champ <Catégorie Client>")
            Me.ComboBox2.Select()
            Exit Sub
        End If

        Try
            ' ValidateChildren pushes values still in the controls into the bindings, and EndEdit
            ' commits the row, so Update sends the latest edits.
            Me.ValidateChildren()
            Me.ClientBindingSource.EndEdit()
            Me.ClientTableAdapter.Update(Me.Renvora2017DataSet.client)

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' This runs only if Update succeeded. ClearBeforeFill is set, so the table is reloaded from
        ' the database.
        Me.ClientTableAdapter.Fill(Me.Renvora2017DataSet.client)

        Try
            ' Refreshes the client list kept by Liste_des_clients_Form; any error there is
            ' ignored, so the save itself still counts as done.
            Liste_des_clients_Form.Liste_des_clientsTableAdapter.Fill(Liste_des_clients_Form.DataSet_tiers.Liste_des_clients)

        Catch ex As Exception

        End Try
        Me.ClientBindingSource.Position = pos
        Nouveau_btn.Enabled = True
        supprimer_btn.Enabled = True
        ' Clearing var and setting the flag last means enregistre_ok is True only when every step
        ' above ran.
        var = False
        enregistre_ok = True

    End Sub

    ''' <summary>
    ''' Deletion is a two-step process: RemoveCurrent marks the row deleted in the dataset, and
    ''' Update then sends that delete to the database.
    ''' </summary>
    Private Sub supprimer_btn_Click(sender As Object, e As EventArgs) Handles supprimer_btn.Click
        If MsgBox("voulez vous supprimer cet enregistrement ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        Else
            Try
                Me.ClientBindingSource.RemoveCurrent()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' This block runs even if RemoveCurrent failed, in which case Update only sends
            ' whatever other changes are pending.
            Try
                Me.ValidateChildren()
                Me.ClientBindingSource.EndEdit()
                Me.ClientTableAdapter.Update(Me.Renvora2017DataSet.client)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Prepares column defaults and then adds a row that picks them up; the buttons stay disabled
    ''' until a save succeeds.
    ''' </summary>
    Private Sub Nouveau_btn_Click(sender As Object, e As EventArgs) Handles Nouveau_btn.Click

        'REMPLISSAGE DU CHAMP "code-Client"
        Dim code_cl As String = "00001"
        Nouveau_btn.Enabled = False
        supprimer_btn.Enabled = False
        tabcontrol.SelectedIndex = 1
        ' The maximum code is re-read just before use, so rows saved since the form loaded are
        ' counted.
        Super_codeClientTableAdapter.Fill(Me.DataSet_tiers.super_codeClient)
        If DataSet_tiers.super_codeClient(0).Ismax_codecleintNull = False Then
            ' Val reads the leading number and the result is padded to five digits, e.g. a max of
            ' "00042" gives 42 + 1 = 43, which becomes "00043"; PadLeft never shortens, so 99999
            ' yields "100000".
            Dim code As Double = Int(Val(Me.DataSet_tiers.super_codeClient(0).max_codecleint) + 1)
            code_cl = code.ToString.PadLeft(5, "0"c)
        End If

        ' The DefaultValue set on each column applies to every row added later to this table, not
        ' only to the row added below.
        With Renvora2017DataSet.client
            If PreferencesBindingSource.Current("code_cli_auto") = True Then
                .code_clientColumn.DefaultValue = code_cl
            Else
                .code_clientColumn.DefaultValue = ""
            End If


            .nom_clientColumn.DefaultValue = ""
            .adresse_clientColumn.DefaultValue = ""
            .activite_clientColumn.DefaultValue = ""
            .exoneration_tvaColumn.DefaultValue = False
            .mf_clientColumn.DefaultValue = ""
            .ai_clientColumn.DefaultValue = ""
            .credit_maxColumn.DefaultValue = 0
            ' Date.Today is taken at the time of this click, so both date columns default to the
            ' day the row is created.
            .echeance_pmtColumn.DefaultValue = Date.Today
            .Dernier_decompteColumn.DefaultValue = Date.Today
        End With


        Try
            ClientBindingSource.AddNew()
            ' Mono's AddNew leaves the position on the old row: the new row is the last one.
            ClientBindingSource.Position = ClientBindingSource.Count - 1
            ' With automatic codes the code box is locked and focus moves to the name; otherwise
            ' the user types the code first.
            If PreferencesBindingSource.Current("code_cli_auto") = True Then
                Nom_clientTextBox.Select()
                Code_clientTextBox.ReadOnly = True
            Else
                Code_clientTextBox.Select()
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    '********************** Critere de Recherche***************
    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        ' Apostrophes are doubled so the text stays inside the quoted literal of the filter
        ' expression, e.g. O'Brien becomes %O''Brien% and matches any name containing it.
        Dim str As String = EchapperLike(RechTextBox.Text).Replace("'", "''")
        str = "%" & str & "%"
        ' The first row is made current before the list shortens, so the bound fields stay on a row.
        ClientBindingSource.Position = 0
        ClientBindingSource.Filter = "nom_client like'" & str & "'"
    End Sub

    ''' <summary>
    ''' TextBox1 applies the same filter on nom_client as RechTextBox, so both boxes filter the same
    ''' list.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Dim str As String = EchapperLike(TextBox1.Text).Replace("'", "''")
        str = "%" & str & "%"
        ClientBindingSource.Position = 0
        ClientBindingSource.Filter = "nom_client like'" & str & "'"
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        System.Diagnostics.Process.Start("IEXPLORE.EXE", "www.gmail.com")
    End Sub

    Private Sub cancel_Button_Click(sender As Object, e As EventArgs) Handles cancel_Button.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Calls the save handler directly instead of saving here, so any rule added to the save also
    ''' applies when OK is used.
    ''' </summary>
    Private Sub ok_Button_Click(sender As Object, e As EventArgs) Handles ok_Button.Click
        ' DialogResult is set to OK only when enregistrer_btn_Click completed the save.
        enregistrer_btn_Click(sender, e)
        If Not enregistre_ok Then Exit Sub
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub nature_Button_Click(sender As Object, e As EventArgs) Handles nature_Button.Click
        Categorie_clientForm.Show()
    End Sub

    ''' <summary>
    ''' This KeyUp handler and the ones after it form a chain in which Enter moves focus from code
    ''' to name, address and so on through email, ending on ok_Button; SelectAll lets the next key
    ''' replace the whole value.
    ''' </summary>
    Private Sub Nom_clientTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles Nom_clientTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            Adresse_clientTextBox.Select()
            Adresse_clientTextBox.SelectAll()
        End If
    End Sub

    Private Sub Adresse_clientTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles Adresse_clientTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            Activite_clientTextBox.Select()
            Activite_clientTextBox.SelectAll()
        End If
    End Sub

    Private Sub Activite_clientTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles Activite_clientTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            ComboBox2.Select()
            ComboBox2.SelectAll()
        End If
    End Sub

    Private Sub ComboBox2_KeyUp(sender As Object, e As KeyEventArgs) Handles ComboBox2.KeyUp
        If e.KeyValue = Keys.Enter Then
            Contact_clientTextBox.Select()
            Contact_clientTextBox.SelectAll()
        End If
    End Sub

    Private Sub Contact_clientTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles Contact_clientTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            ComboBox1.Select()
            ComboBox1.SelectAll()
        End If
    End Sub

    Private Sub ComboBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles ComboBox1.KeyUp
        If e.KeyValue = Keys.Enter Then
            Banque_clientTextBox.Select()
            Banque_clientTextBox.SelectAll()
        End If
    End Sub

    Private Sub Banque_clientTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles Banque_clientTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            Compte_clientTextBox.Select()
            Compte_clientTextBox.SelectAll()
        End If
    End Sub

    Private Sub Compte_clientTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles Compte_clientTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            Credit_maxTextBox.Select()
            Credit_maxTextBox.SelectAll()
        End If
    End Sub

    Private Sub Credit_maxTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles Credit_maxTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            Registre_clientTextBox.Select()
            Registre_clientTextBox.SelectAll()
        End If
    End Sub


    Private Sub Registre_clientTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles Registre_clientTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            Mf_clientTextBox.Select()
            Mf_clientTextBox.SelectAll()
        End If
    End Sub

    Private Sub Mf_clientTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles Mf_clientTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            Ai_clientTextBox.Select()
            Ai_clientTextBox.SelectAll()
        End If
    End Sub

    Private Sub Ai_clientTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles Ai_clientTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            Tel_clientTextBox.Select()
            Tel_clientTextBox.SelectAll()
        End If
    End Sub

    Private Sub Tel_clientTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles Tel_clientTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            Fax_clientTextBox.Select()
            Fax_clientTextBox.SelectAll()
        End If
    End Sub


    Private Sub Fax_clientTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles Fax_clientTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            Email_clientTextBox.Select()
            Email_clientTextBox.SelectAll()
        End If
    End Sub

    Private Sub Email_clientTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles Email_clientTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            ok_Button.Select()
        End If
    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the report form closes, and Close afterwards releases it.
    ''' </summary>
    Private Sub imp_liste_client_button_Click(sender As Object, e As EventArgs) Handles imp_liste_client_button.Click
        Liste_clients_Form.ShowDialog()
        Liste_clients_Form.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Wilaya_Form.Show()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Zone_Form.Show()
    End Sub

    ''' <summary>
    ''' Refresh only repaints the form; it does not reload any table.
    ''' </summary>
    Private Sub actualiser_Click(sender As Object, e As EventArgs) Handles actualiser.Click
        Me.Refresh()
    End Sub

    Private Sub ClientDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles ClientDataGridView.DoubleClick
        tabcontrol.SelectedIndex = 1

    End Sub

    Private Sub Code_clientTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles Code_clientTextBox.KeyUp
        If e.KeyValue = Keys.Enter Then
            Nom_clientTextBox.Select()
            Nom_clientTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Each time the detail tab opens, the code box's read-only state follows the code_cli_auto
    ''' preference, which matters for rows reached by double-click rather than through Nouveau_btn.
    ''' </summary>
    Private Sub tabcontrol_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabcontrol.SelectedIndexChanged
        If tabcontrol.SelectedIndex = 1 Then
            If PreferencesBindingSource.Current("code_cli_auto") = True Then
                Code_clientTextBox.ReadOnly = True
            Else
                Code_clientTextBox.ReadOnly = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only a user whose gerant flag is True may unlock the credit limit; the button then swaps
    ''' with valider until editing ends.
    ''' </summary>
    Private Sub initialiser_Click(sender As Object, e As EventArgs) Handles initialiser.Click
        If Un_utilisateurBindingSource.Current("gerant") = False Then
            MsgBox("Attention ! Opération n'est pas autoriser contacter le Gerant SVP...")
            Exit Sub
        End If
        initialiser.Visible = False
        valider.Visible = True
        Credit_maxTextBox.ReadOnly = False
        Credit_maxTextBox.Select()
    End Sub

    ''' <summary>
    ''' Only the box is locked again here; the typed limit stays in the bound row and reaches the
    ''' database only through a save.
    ''' </summary>
    Private Sub valider_Click(sender As Object, e As EventArgs) Handles valider.Click
        valider.Visible = False
        Credit_maxTextBox.ReadOnly = True
        initialiser.Visible = True
    End Sub

    ''' <summary>
    ''' Setting SelectedIndex to -1 clears the choice, so the combo shows no selection.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ComboBox3.SelectedIndex = -1
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ComboBox4.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' The supplier can be chosen only while the exemption is checked, and the clear button is
    ''' active only while it is not.
    ''' </summary>
    Private Sub Exoneration_tvaCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Exoneration_tvaCheckBox.CheckedChanged
        If Exoneration_tvaCheckBox.Checked Then
            FournisseurComboBox.Enabled = True
            Annuler_select.Enabled = False
        Else
            FournisseurComboBox.Enabled = False
            Annuler_select.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Applies the same enable rule again when the current client row changes, reading the checkbox
    ''' as it then stands; Annuler_select is left unchanged here.
    ''' </summary>
    Private Sub ClientBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles ClientBindingSource.PositionChanged
        If Exoneration_tvaCheckBox.Checked Then
            FournisseurComboBox.Enabled = True
        Else
            FournisseurComboBox.Enabled = False
        End If
    End Sub

    Private Sub Annuler_select_Click(sender As Object, e As EventArgs) Handles Annuler_select.Click
        FournisseurComboBox.SelectedIndex = -1
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ComboBox2.SelectedIndex = -1
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ComboBox1.SelectedIndex = -1
    End Sub
End Class
