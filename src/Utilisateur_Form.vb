' Lets the user browse, add, edit, delete and search rows of the utilisateur table through a
' binding source over a typed dataset, using the connection held by Demmarage_Form. Load fills the
' table, and changes go to the database only through enregistrer_btn_Click. That method ends the
' edit, writes with the table adapter, refills the table, restores the position, then calls
' Demmarage_Form.Droit_Acces and reloads the startup form's picture from the font_ecran
' preference. Delete and OK both run that save, and the enregistrementEchoue field carries its
' outcome back so OK closes only after a successful write.
Partial Public Class Utilisateur_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reset to False at the start of each save and set to True when ValidateChildren, EndEdit or
    ''' Update throws; ok_Button_Click reads it right after calling the save, since that handler is
    ''' a Sub with no return value.
    ''' </summary>
    Private enregistrementEchoue As Boolean

    Private Sub Utilisateur_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The connection is assigned before Fill, so this load and later Updates through this
        ' adapter use Demmarage_Form.con.
        UtilisateurTableAdapter.Connection = Demmarage_Form.con
        UtilisateurTableAdapter.Fill(Me.Renvora2017DataSet.utilisateur)

    End Sub

    Private Sub ToolStripButton2_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        Close()
    End Sub

    Private Sub Nouveau_btn_Click(sender As Object, e As EventArgs) Handles Nouveau_btn.Click

        'Les droits d'accès qui sont les suivants
        With Me.Renvora2017DataSet.utilisateur
            ' Defaults are set on the DataTable columns before AddNew, so the new row starts with
            ' each listed access-right column at False rather than DBNull; the defaults stay on
            ' the table and also apply to rows added afterwards.
            .gerantColumn.DefaultValue = False
            .bt1Column.DefaultValue = False
            .bt2Column.DefaultValue = False
            .bt3Column.DefaultValue = False
            .bt4Column.DefaultValue = False
            .bt5Column.DefaultValue = False
            .bt6Column.DefaultValue = False
            .bt7Column.DefaultValue = False
            .bt8Column.DefaultValue = False
            .bt9Column.DefaultValue = False
            .bt10Column.DefaultValue = False
            .bt11Column.DefaultValue = False
            .bt12Column.DefaultValue = False
            .bt13Column.DefaultValue = False
            .tab_bordColumn.DefaultValue = False
            .f1Column.DefaultValue = False
            .f2Column.DefaultValue = False
            .f3Column.DefaultValue = False
            .f4Column.DefaultValue = False
            .f5Column.DefaultValue = False
            .f6Column.DefaultValue = False
            .f7Column.DefaultValue = False
            .A1Column.DefaultValue = False
            .A2Column.DefaultValue = False
            .A3Column.DefaultValue = False
            .A4Column.DefaultValue = False
            .A5Column.DefaultValue = False
            .A6Column.DefaultValue = False
            .v1Column.DefaultValue = False
            .v2Column.DefaultValue = False
            .v3Column.DefaultValue = False
            .v4Column.DefaultValue = False
            .v5Column.DefaultValue = False
            .v6Column.DefaultValue = False
            .v7Column.DefaultValue = False
            .v8Column.DefaultValue = False
            .v9Column.DefaultValue = False
            .v10Column.DefaultValue = False
            .v11Column.DefaultValue = False
            .v12Column.DefaultValue = False
            .E1Column.DefaultValue = False
            .E2Column.DefaultValue = False
            .E3Column.DefaultValue = False
            .E4Column.DefaultValue = False
            .E5Column.DefaultValue = False
            .E6Column.DefaultValue = False
            .E7Column.DefaultValue = False
            .T1Column.DefaultValue = False
            .T2Column.DefaultValue = False
            .T3Column.DefaultValue = False
            .T4Column.DefaultValue = False
            .T5Column.DefaultValue = False
            .T6Column.DefaultValue = False
            .T7Column.DefaultValue = False
            .T8Column.DefaultValue = False
            .T9Column.DefaultValue = False
            .ST1Column.DefaultValue = False
            .ST2Column.DefaultValue = False
            .ST3Column.DefaultValue = False
            .ST4Column.DefaultValue = False
            .ST5Column.DefaultValue = False
            .ST6Column.DefaultValue = False
            .ST7Column.DefaultValue = False
            .ST8Column.DefaultValue = False
            .ST9Column.DefaultValue = False
            .ST10Column.DefaultValue = False
            .ST11Column.DefaultValue = False
            .ST12Column.DefaultValue = False
            .ST13Column.DefaultValue = False
            .D1Column.DefaultValue = False
            .D2Column.DefaultValue = False
            .D3Column.DefaultValue = False
            .D4Column.DefaultValue = False
            .D5Column.DefaultValue = False
            .D6Column.DefaultValue = False
            .D7Column.DefaultValue = False
            .D8Column.DefaultValue = False
            .D9Column.DefaultValue = False
            .D10Column.DefaultValue = False
            .D11Column.DefaultValue = False
            .D12Column.DefaultValue = False
            .D13Column.DefaultValue = False

            .A7Column.DefaultValue = False
            .ST11Column.DefaultValue = False
            .modifier_BonColumn.DefaultValue = False
            .supprimer_bonColumn.DefaultValue = False
            .afficher_tous_bonsColumn.DefaultValue = False
            .f7Column.DefaultValue = False
            .v13Column.DefaultValue = False
            .v14Column.DefaultValue = False
            .A8Column.DefaultValue = False
            .Etat_timbre_TimbreColumn.DefaultValue = False
            .B_avarieColumn.DefaultValue = False
            .B_transfertColumn.DefaultValue = False
        End With

        ' Any exception from AddNew is shown in a message box, and focus still moves to the name
        ' box afterwards.
        Try
            Me.UtilisateurBindingSource.AddNew()
            ' Mono's AddNew leaves the position on the old row: the new row is the last one.
            Me.UtilisateurBindingSource.Position = Me.UtilisateurBindingSource.Count - 1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Selecting the name box and all of its text lets the user type the new name straight over
        ' the existing content.
        Nom_userTextBox.Select()
        Nom_userTextBox.SelectAll()
    End Sub

    Private Sub enregistrer_btn_Click(sender As Object, e As EventArgs) Handles enregistrer_btn.Click

        Dim ppp As String

        Dim x As Integer
        ' The position is kept because Fill reloads the table; it is restored after the refill, so
        ' position 3 before the save is position 3 again afterwards, which is the same user only
        ' if the reloaded row order matches.
        x = UtilisateurBindingSource.Position
        enregistrementEchoue = False
        Try
            ' Order matters: ValidateChildren pushes pending control values through validation,
            ' EndEdit commits the current row to the DataTable, and only then does Update send the
            ' inserted, changed and deleted rows to the database.
            Me.ValidateChildren()
            Me.UtilisateurBindingSource.EndEdit()
            Me.UtilisateurTableAdapter.Update(Me.Renvora2017DataSet.utilisateur)
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Leaving here also skips Droit_Acces and the picture reload.
            enregistrementEchoue = True
            Exit Sub
        End Try

        ' The reload runs only when Update succeeded, so pending edits are kept after an error.
        Me.UtilisateurTableAdapter.Fill(Me.Renvora2017DataSet.utilisateur)
        Me.UtilisateurBindingSource.Position = x

        Demmarage_Form.Droit_Acces()
        ' Reads the font_ecran column of the current preferences row as a file path.
        ppp = Demmarage_Form.PreferencesBindingSource.Current.Item("font_ecran")

        ' An empty path leaves the picture as it is.
        If ppp <> "" Then 'verifier si la ligne est vide
            If My.Computer.FileSystem.FileExists(ppp) Then 'vérifie si le fichier photo existe et alors effectuer l'action qui suit
                ' The old image is disposed only after the new one is assigned. Copying into a new
                ' Bitmap inside Using releases the file that Image.FromFile opened.
                Dim ancienneImage As Image = Demmarage_Form.PictureBox.Image
                Using img As Image = Image.FromFile(ppp)
                    Demmarage_Form.PictureBox.Image = New Bitmap(img)
                End Using
                If ancienneImage IsNot Nothing Then ancienneImage.Dispose()
            Else
                Exit Sub
            End If
        End If

    End Sub

    Private Sub supprimer_btn_Click(sender As Object, e As EventArgs) Handles supprimer_btn.Click

        ' With YesNo the only other answer is Yes, which goes on to the delete.
        If MsgBox("voulez vous supprimer cette enregistrement ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If

        Try
            ' Count covers only the rows visible through the binding source, so with a search
            ' filter showing one row the delete is refused even when the table holds more.
            If UtilisateurBindingSource.Count = 1 Then
                MsgBox("Impossible de vider la table des utilisateurs ,ATTENTION")
                Exit Sub
            End If

            ' RemoveCurrent only changes the row in the DataTable; the save below is what sends
            ' the delete to the database.
            Me.UtilisateurBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' After a caught exception the save still runs and writes any other pending changes.
        enregistrer_btn_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Saves, then closes. The form stays open if the save failed.
    ''' </summary>
    Private Sub ok_Button_Click(sender As Object, e As EventArgs) Handles ok_Button.Click

        enregistrer_btn_Click(sender, e)
        If enregistrementEchoue Then Exit Sub

        Me.Close()

    End Sub


    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged

        ' Single quotes are doubled so the value fits inside the quoted filter literal, and % on
        ' both sides matches anywhere in the name; for example, O'Neil becomes %O''Neil%, and
        ' empty text gives %%, which matches every non-null name.
        Dim x As String = EchapperLike(RechTextBox.Text)

        x = "%" & x.Replace("'", "''") & "%"

        'recherche du nom_user
        ' The first row is made current before the list shortens, so the bound fields stay on a row.
        UtilisateurBindingSource.Position = 0
        UtilisateurBindingSource.Filter = "nom_user like'" & x & "'"

    End Sub
End Class
