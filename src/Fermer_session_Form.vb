' Dialog shown when a session is closing, letting the user leave directly or first copy the
' connected Access database file into a chosen backup folder. On load it fills the preferences and
' folder tables through connections held by other forms, and starts a timer that blinks a warning
' label. Five check boxes each write a drive root into the backup path of the current preferences
' row. The backup button keeps that choice across a refill, builds a timestamped file name, copies
' the database and returns Yes.
Imports System.Data.OleDb
Imports System.IO

Public Class Fermer_session_Form
    Public BD_Connecte As String = ""
    Private Sub Fermer_session_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Both adapters reuse connections owned by other forms, so those forms must have set them
        ' up before this dialog loads.
        PreferencesTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)

        Me.DosseirTableAdapter.Connection = connection_form.conect
        Me.DosseirTableAdapter.Fill(Me.DossierDataSet.Dosseir)
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Closes Demmarage_Form without making a copy: Yes tells the caller to close it (a window
    ''' disabled behind this dialog does not close).
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.DialogResult = Windows.Forms.DialogResult.Yes
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing a modal dialog this way leaves its result as Cancel, so the caller gets neither
        ' Yes outcome.
        Me.Close()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        BD_Connecte = Demmarage_Form.Emplac_BDD
        ' The refill below would replace the current row with stored values, so the unsaved check
        ' box choice is read first and written back afterwards.
        Dim choix_sauvegarde As Object = PreferencesBindingSource.Current("chemin_sauvegarde")
        PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)
        PreferencesBindingSource.Current("chemin_sauvegarde") = choix_sauvegarde
        Dim i, n As String
        Dim Chem As Integer
        Dim chemin As String = BD_Connecte

        ' The parts are not zero padded: day 5, month 3, hour 14, minute 7 give
        ' "5-3-<year>a14H-7Min".
        Dim dt_sauv As String = String.Concat(DateTime.Now.Day.ToString(), Trim("-"), DateTime.Now.Month.ToString(), Trim("-"), DateTime.Now.Year.ToString(), RTrim("a"), DateTime.Now.Hour.ToString(), Trim("H-").ToString(), DateTime.Now.Minute.ToString(), Trim("Min").ToString()).ToString()
        Dim chemin_BD As String = PreferencesBindingSource.Current("chemin_sauvegarde")

        If (My.Computer.FileSystem.DirectoryExists(chemin_BD) = False) Then
            MsgBox("Attention, le Dossier de Sauvegarde n'existe pas")
        Else
            chemin = BD_Connecte
            Chem = chemin.ToString.LastIndexOfAny("\/".ToCharArray)
            ' LastIndexOfAny keeps the leading separator, so the name joins directly onto the backup
            ' folder. The path must contain a backslash (or, here, a slash).
            i = chemin.ToString.Substring(Chem)
            ' Drops a four-character extension, so "C:\data\base.mdb" becomes "\base". The copy is
            ' then named backup folder + "\base" + "-" + stamp + ".mdb".
            i = i.Substring(0, i.Length - 4)
            If (Dir(chemin_BD, vbDirectory)) = "" Then
                MsgBox("Attention, chemin de sauvegarde non trouvé.")
            Else
                Try

                    ' Copy does not overwrite, so an existing target or a bad path throws. The
                    ' message is shown and the code continues.
                    System.IO.File.Copy(chemin, (String.Concat(chemin_BD, i, "-", dt_sauv, ".mdb")))
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            ' Set after the copy whether or not it succeeded, so the caller proceeds with closing
            ' either way.
            Me.DialogResult = Windows.Forms.DialogResult.Yes
        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Flips between empty and the warning text on each tick, which makes the label blink.
        If attentionLabel.Text = "" Then
            attentionLabel.Text = "Attention !"
        Else
            attentionLabel.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' The boxes act independently. The last one changed sets the path, and unchecking any box
    ''' clears it even if another box is still checked.
    ''' </summary>
    Private Sub p1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p1.CheckedChanged
        If p1.Checked = True Then

            PreferencesBindingSource.Current("chemin_sauvegarde") = "D:\".ToString()
        Else
            PreferencesBindingSource.Current("chemin_sauvegarde") = ""
        End If
    End Sub

    Private Sub p2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p2.CheckedChanged
        If p2.Checked = True Then

            PreferencesBindingSource.Current("chemin_sauvegarde") = "E:\"
        Else
            PreferencesBindingSource.Current("chemin_sauvegarde") = ""
        End If
    End Sub

    Private Sub p3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p3.CheckedChanged
        If p3.Checked = True Then

            PreferencesBindingSource.Current("chemin_sauvegarde") = "F:\"
        Else
            PreferencesBindingSource.Current("chemin_sauvegarde") = ""
        End If
    End Sub


    Private Sub p5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p5.CheckedChanged
        If p5.Checked = True Then

            PreferencesBindingSource.Current("chemin_sauvegarde") = "G:\"
        Else
            PreferencesBindingSource.Current("chemin_sauvegarde") = ""
        End If
    End Sub

    Private Sub p4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p4.CheckedChanged
        If p4.Checked = True Then

            PreferencesBindingSource.Current("chemin_sauvegarde") = "H:\"
        Else
            PreferencesBindingSource.Current("chemin_sauvegarde") = ""
        End If
    End Sub
End Class
