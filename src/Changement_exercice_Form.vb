''' <summary>
''' Lets the user switch the current year ("ex") stored in the preferences table. On load it reads
''' preferences through Demmarage_Form's shared connection and shows Demmarage_Form.ex. On
''' confirmation, OK writes the new value into the current preferences row and saves it to the
''' database, then updates Demmarage_Form's year and label.
''' </summary>
Public Class Changement_exercice_Form
    Private Sub Changement_exercice_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The adapter must use the shared connection before Fill reads the preferences table.
        Me.PreferencesTableAdapter.Connection = Demmarage_Form.con

        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)
        DateMaskedTextBox.Text = Demmarage_Form.ex.ToString
        ' Selecting all the text lets typing replace the shown year.
        DateMaskedTextBox.Select()
        DateMaskedTextBox.SelectAll()

    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        '---------------Verification des controles ---------------'
        If DateMaskedTextBox.Text = "" Then
            MsgBox("Chaine vide n'est pas autoriser")
        Else
            ' The prompt prefixes "20", so typing 18 asks about 2018; answering No leaves
            ' everything unchanged.
            If MsgBox("Passage vers l’Année  " + "20" + DateMaskedTextBox.Text.ToString, MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Return
            End If
            MsgBox("Attention !!! Informez les autres utilisateurs d'abord ")
            PreferencesBindingSource.Current("ex") = DateMaskedTextBox.Text.ToString
            '========Enregistrer==========='
            Try

                Me.ValidateChildren()
                Me.PreferencesBindingSource.EndEdit()
                ' If saving fails, the message is shown and the method returns, so the main form
                ' keeps its old year.
                Me.PreferencesTableAdapter.Update(Me.Renvora2017DataSet.preferences)

            Catch ex As Exception
                MsgBox(ex.Message)
                Return
            End Try
            'Mettre A jour le structure Exercice '
            Demmarage_Form.ex = DateMaskedTextBox.Text.ToString
            ' The main form changes only after the save succeeded.
            Demmarage_Form.Exercice.Text = "Année : " + "20" + DateMaskedTextBox.Text.ToString
            MsgBox("Opération Terminée avec succés !")
            Me.Close()
        End If
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click

        Me.Close()
    End Sub

    Private Sub DateMaskedTextBox_Click(sender As Object, e As EventArgs) Handles DateMaskedTextBox.Click
        ' Selects all the text again, as on load.
        DateMaskedTextBox.Select()
        DateMaskedTextBox.SelectAll()

    End Sub

    Private Sub PreferencesBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.ValidateChildren()
        Me.PreferencesBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Renvora2017DataSet)

    End Sub

End Class
