''' <summary>
''' Sets the working date (preferences.date_jour) that the login checks against the system date.
''' </summary>
Public Class Changement_Date_Form

    ''' <summary>
    ''' The adapter is given the session's shared connection before the fill, so the preference row
    ''' shown is the one from the open dossier.
    ''' </summary>
    Private Sub Changement_Date_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.PreferencesTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Try
            ' ValidateChildren pushes the edited date into the row before EndEdit and Update write
            ' it.
            Me.ValidateChildren()
            Me.PreferencesBindingSource.EndEdit()
            Me.PreferencesTableAdapter.Update(Me.Renvora2017DataSet.preferences)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' The main window gets the new working date only after a successful save. A failed update
        ' returns above and leaves it unchanged.
        Demmarage_Form.dj = Me.PreferencesBindingSource.Current("date_jour")
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

End Class
