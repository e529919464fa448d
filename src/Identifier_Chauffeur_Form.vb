''' <summary>
''' Loads the chauffeur rows matching pmov over Demmarage_Form's connection. If none come back while
''' Bon_de_Livraison_Form has movements, it adds a new row seeded with the current time and the
''' current movement's mvt_idf. OK validates and saves, then closes with DialogResult.OK; a failed
''' save shows the message and keeps the dialog open.
''' </summary>
Public Class Identifier_Chauffeur_Form

    ''' <summary>
    ''' Read by Fill during Load, so it must be set before the form is shown.
    ''' </summary>
    Public pmov As Integer = -1

    Private Sub Identifier_Chauffeur_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.ChauffeurTableAdapter.Connection = Demmarage_Form.con
        Me.ChauffeurTableAdapter.Fill(Me.Renvora2017DataSet.chauffeur, pmov)

        ' With no movements there is no mvt_idf to seed, so no new row is added.
        If Bon_de_Livraison_Form.MouvementsBindingSource.Count = 0 Then
            Exit Sub
        End If


        If Me.ChauffeurBindingSource.Count = 0 Then   ' nouvel enregistrement

            Dim dt As Renvora2017DataSet.chauffeurDataTable = Renvora2017DataSet.chauffeur

            ' Column defaults are set before AddNew so the new row picks them up.
            dt.date_sortieColumn.DefaultValue = DateTime.Now
            dt.mvt_idfColumn.DefaultValue = Bon_de_Livraison_Form.MouvementsBindingSource.Current("mvt_idf")

            dt = Nothing
            ChauffeurBindingSource.AddNew()
            Nom_chauffeurTextBox.Select()
        End If
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click

        Dim Index As Integer = Me.ChauffeurBindingSource.Position

        Try
            Me.Validate()
            Me.ChauffeurBindingSource.EndEdit()

            Me.ChauffeurTableAdapter.Update(Me.Renvora2017DataSet.chauffeur)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' Restores the position captured before the save.
        Me.ChauffeurBindingSource.Position = Index
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Annuler_Button_Click(sender As Object, e As EventArgs) Handles Annuler_Button.Click
        Close()
    End Sub
End Class
