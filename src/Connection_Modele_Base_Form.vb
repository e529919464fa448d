''' <summary>
''' Chooser of the model database (a .mdb beside the program) that a new dossier starts from; the
''' name of the new base is then asked by Connection_Nom_Base_Form.
''' </summary>
Public Class Connection_Modele_Base_Form

    Private Sub Connection_Modele_Base_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Source_ListBox.Items.Clear()
        For Each f As String In IO.Directory.GetFiles(My.Application.Info.DirectoryPath, "*.mdb")
            Source_ListBox.Items.Add(IO.Path.GetFileName(f))
        Next
        If Source_ListBox.Items.Count > 0 Then Source_ListBox.SelectedIndex = 0
    End Sub

    Private Sub Suivant_Button_Click(sender As Object, e As EventArgs) Handles Suivant_Button.Click
        If Source_ListBox.SelectedItem Is Nothing Then
            MsgBox("Choisissez un modèle de base de données SVP...")
            Exit Sub
        End If
        connection_new_form.source_model = ""
        Connection_Nom_Base_Form.ShowDialog()
        If connection_new_form.source_model = "" Then Exit Sub
        ' The new base is a copy of the model, at the path the name gave.
        If Not My.Computer.FileSystem.FileExists(connection_new_form.CheminTextBox.Text) Then
            Try
                IO.File.Copy(connection_new_form.source_model, connection_new_form.CheminTextBox.Text)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        ' The name dialog closes this one too, except under Mono, where a window disabled behind a
        ' dialog does not close.
        Me.Close()
    End Sub

    Private Sub Annuler_Button_Click(sender As Object, e As EventArgs) Handles Annuler_Button.Click
        Me.Close()
    End Sub

End Class
