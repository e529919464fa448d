''' <summary>
''' A month calendar.
''' </summary>
Public Class Calendrier_Form

    Private Sub Fermer_Button_Click(sender As Object, e As EventArgs) Handles Fermer_Button.Click
        Me.Close()
    End Sub

End Class
