Partial Public Class Demmarage_Form
    Inherits System.Windows.Forms.Form

    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        BD_Connecte = Emplac_BDD
        Dim file As String
        Dim c As String
        Dim chemin As String
        Dim pos As Integer

        ' Reloads the preferences on every tick so a changed backup folder is used at the next
        ' copy.
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)

        'ceci sered pour avoir la date et l'heure en temps reel 
        c = String.Concat(Date.Now.Day.ToString(), Trim("-"), Date.Now.Month.ToString(), Trim("-"), Date.Now.Year.ToString(), RTrim("a"), Date.Now.Hour.ToString(), Trim("H-").ToString(), Date.Now.Minute.ToString(), Trim("Min").ToString()).ToString()

        'recuperer le chemin declare dans la table preferences
        chemin = PreferencesBindingSource.Current("chemin_sauvegarde")

        If Not My.Computer.FileSystem.DirectoryExists(chemin) Then Exit Sub

        file = BD_Connecte
        pos = file.ToString().LastIndexOfAny("\/".ToCharArray())
        Dim str As String = file.ToString().Substring(pos)
        ' Keeps the leading backslash so the name joins directly onto the folder path, and drops
        ' the last four characters, the ".mdb" extension. For example, C:\Data\Base.mdb becomes
        ' \Base.
        str = str.Substring(0, str.Length - 4)

        If Dir(chemin, FileAttribute.Directory) = "" Then Exit Sub
        ' Copy does not overwrite, so a second tick within the same minute finds an existing
        ' name and skips the copy.
        If IO.File.Exists(chemin + str + "-" + c + ".mdb") Then Exit Sub
        Try
            IO.File.Copy(file, chemin + str + "-" + c + ".mdb")
        Catch ex As Exception
            Timer4.Stop()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Timer4.Start()
        End Try

    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        Etat_Consomation_Form.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        Etat_consomation_par_produit_Form.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles bellenix.Click

        ventes_detail_Form.Show()

    End Sub

End Class
