Public Class Parametre_Form

    Private Sub Parametre_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The adapter uses the connection held by Demmarage_Form, not its own.
        Me.PreferencesTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)


        ' With an empty preferences table, a new row is added so the bound controls have a row to
        ' edit. It reaches the database only through Update.
        If PreferencesBindingSource.Count = 0 Then
            Try
                PreferencesBindingSource.AddNew()

            Catch ex As Exception
                'pour voir on va afficher tous les
                'erreurs trouvées pendant l opération
                MsgBox(ex.Message)
            End Try



        End If

    End Sub

    Private Sub sauvegarde_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sauvegarde_Button.Click
        FolderBrowserDialog.SelectedPath = ""
        Select Case FolderBrowserDialog.ShowDialog()

            Case DialogResult.OK

                ' The path box is disabled, so this button is the only way to change it.
                Chemin_sauvegardeTextBox.Text = FolderBrowserDialog.SelectedPath
                ' Written to the row at once: the box is disabled, so it never validates by itself.
                Chemin_sauvegardeTextBox.DataBindings("Text").WriteValue()


        End Select

    End Sub
    Private Sub Arr_planButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Arr_planButton.Click
        If MsgBox("Voulez-vous modifier l'image de font d'écran ?", MsgBoxStyle.YesNo, "Attention...") = MsgBoxResult.Yes Then
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Filter = "Base Files(*.png;*.jpg;*.jpeg)|*.png;*.jpg;*.jpeg"
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                If OpenFileDialog1.FileName = "" Then
                    Exit Sub
                Else
                    ' The image path is saved at once, not on Ok, so Cancel does not undo it.
                    chemin_Text_Box.Text = OpenFileDialog1.FileName
                    chemin_Text_Box.DataBindings("Text").WriteValue()
                    Try
                        Me.ValidateChildren()
                        PreferencesBindingSource.EndEdit()
                        PreferencesTableAdapter.Update(Renvora2017DataSet.preferences)
                    Catch ex As Exception
                        'pour voir on va afficher tous les
                        'erreurs trouvées pendant l opération
                        MsgBox(ex.Message)
                    End Try

                    ' The picture is loaded even when the save above failed.
                    Dim ancienneImage As Image = Demmarage_Form.PictureBox.Image
                    Using img As Image = Image.FromFile(chemin_Text_Box.Text)
                        Demmarage_Form.PictureBox.Image = New Bitmap(img)
                    End Using
                    If ancienneImage IsNot Nothing Then ancienneImage.Dispose()
                    Demmarage_Form.Refresh()
                End If
            End If
        End If
    End Sub

    Private Sub ok_Button_Click(sender As Object, e As EventArgs) Handles ok_Button.Click
        Try
            Me.ValidateChildren()
            PreferencesBindingSource.EndEdit()
            PreferencesTableAdapter.Update(Renvora2017DataSet.preferences)
        Catch ex As Exception
            'pour voir on va afficher tous les
            'erreurs trouvées pendant l opération
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' Runs only after a successful save; ClearBeforeFill reloads the row from the database.
        PreferencesTableAdapter.Fill(Renvora2017DataSet.preferences)
        Me.Close()
    End Sub

    Private Sub cancel_Button_Click(sender As Object, e As EventArgs) Handles cancel_Button.Click
        Me.Close()
    End Sub
End Class
