''' <summary>
''' Edits the Dosseir rows through a binding source, using the database connection held by
''' connection_form. On load it fills the table and reselects the row that was current in
''' connection_form; when Is_New is set beforehand, it also appends a blank row and disables the add
''' button. Valider writes the edits back, reloads this form's table and connection_form's table,
''' then closes. Choisir fills the chemin field from a file dialog or from
''' Connection_Modele_Base_Form.
''' </summary>
Public Class connection_new_form
    Public source_model As String
    Public selct_item As Boolean
    Public Is_New As Boolean

    Public Sub New()
        InitializeComponent()
        AddHandler Choisir_Button.Click, AddressOf Choisir_Button_Click
    End Sub

    Private Sub Nouvelle_connection_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fill and Update run over this connection, so it must be assigned before the Fill below.
        Me.DosseirTableAdapter.Connection = connection_form.conect
        ' Read the key before filling so the same record can be selected again afterwards.
        Dim id_old_item As Object = Nothing
        If connection_form.DosseirBindingSource.Current IsNot Nothing Then
            id_old_item = connection_form.DosseirBindingSource.Current("idf_dossier")
        End If
        Me.DosseirTableAdapter.Fill(Me.DossierDataSet.Dosseir)
        If id_old_item IsNot Nothing Then
            Dim y As Integer = DosseirBindingSource.Find("idf_dossier", id_old_item)
            DosseirBindingSource.Position = y
        End If
        btn_add_identif.Enabled = True
        If Is_New Then
            With Me.DossierDataSet.Dosseir
                ' Empty defaults make the new row's fields start as empty strings instead of
                ' DBNull.
                .codeColumn.DefaultValue = ""
                .DesignationColumn.DefaultValue = ""
                .cheminColumn.DefaultValue = ""
            End With
            DosseirBindingSource.AddNew()
            DosseirBindingSource.Position = DosseirBindingSource.Count - 1
            btn_add_identif.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Runs the same save steps as Valider, but without the reload or the close.
    ''' </summary>
    Private Sub Save_dossier_identif()
        Try
            ' ValidateChildren and EndEdit push pending control edits into the row so that Update
            ' sees them.
            Me.ValidateChildren()
            Me.DosseirBindingSource.EndEdit()
            Me.DosseirTableAdapter.Update(Me.DossierDataSet.Dosseir)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btn_add_identif_Click(sender As Object, e As EventArgs) Handles btn_add_identif.Click
        With Me.DossierDataSet.Dosseir
            .codeColumn.DefaultValue = ""
            .DesignationColumn.DefaultValue = ""
            .cheminColumn.DefaultValue = ""
        End With
        DosseirBindingSource.AddNew()
            DosseirBindingSource.Position = DosseirBindingSource.Count - 1
    End Sub
    Private Sub Valider_Button_Click(sender As System.Object, e As System.EventArgs) Handles Valider_Button.Click
        Try
            Me.ValidateChildren()
            Me.DosseirBindingSource.EndEdit()
            Me.DosseirTableAdapter.Update(Me.DossierDataSet.Dosseir)
        Catch ex As Exception
            MsgBox(ex.Message)
            ' On failure the form stays open with the edits kept, and no reload runs.
            Exit Sub
        End Try
        ' ClearBeforeFill is set, so this reload replaces the rows with what the database now
        ' holds.
        Me.DosseirTableAdapter.Fill(Me.DossierDataSet.Dosseir)
        Try
            ' Refreshes connection_form's list so it shows the saved rows; errors here are
            ' ignored.
            connection_form.DosseirTableAdapter.Fill(connection_form.DossierDataSet.Dosseir)
        Catch ex As Exception
        End Try

        Me.Close()
    End Sub

    Private Sub Choisir_Button_Click(sender As System.Object, e As System.EventArgs)
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            CheminTextBox.Text = OpenFileDialog1.FileName
            ' Setting Text from code does not commit it, so WriteValue stores it in the bound row
            ' now.
            CheminTextBox.DataBindings("Text").WriteValue()
        ElseIf MsgBox("Créer une nouvelle base à partir d'un modèle ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Connection_Modele_Base_Form.ShowDialog()
            CheminTextBox.DataBindings("Text").WriteValue()
        End If
    End Sub

    Private Sub Annuler_Button_Click(sender As System.Object, e As System.EventArgs) Handles Annuler_Button.Click
        Me.Close()
    End Sub

    Private Sub Nouvelle_connection_Form_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Enter runs the same save-and-close as Valider.
        If e.KeyValue = Keys.Enter Then
            Valider_Button_Click(sender, e)
        End If
    End Sub
End Class
