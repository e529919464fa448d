''' <summary>
''' The company's identity (table Entreprise, one row), as the prints show it.
''' </summary>
Public Class Identification_Form

    Private Sub Identification_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.EntrepriseTableAdapter.Connection = Demmarage_Form.con
        Me.EntrepriseTableAdapter.Fill(Me.Renvora2017DataSet.Entreprise)
        ' When Entreprise has no row yet, one is added so Current exists for the logo and the
        ' bound fields; OK later inserts it.
        If Me.EntrepriseBindingSource.Count = 0 Then Me.EntrepriseBindingSource.AddNew()
        Afficher_Logo()
    End Sub

    ''' <summary>
    ''' Shows the current row's logo bytes as an image, or clears the picture when logo is DBNull;
    ''' called after loading and after picking a file.
    ''' </summary>
    Private Sub Afficher_Logo()
        If IsDBNull(Me.EntrepriseBindingSource.Current("logo")) Then
            Me.LogoPictureBox.Image = Nothing
        Else
            Me.LogoPictureBox.Image = Image.FromStream(New IO.MemoryStream(CType(Me.EntrepriseBindingSource.Current("logo"), Byte())))
        End If
    End Sub

    Private Sub Logo_Button_Click(sender As Object, e As EventArgs) Handles Logo_Button.Click
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' The raw file bytes go into the row's logo column; nothing reaches the database until
            ' OK runs Update.
            Me.EntrepriseBindingSource.Current("logo") = IO.File.ReadAllBytes(OpenFileDialog1.FileName)
            Afficher_Logo()
        End If
    End Sub

    Private Sub ok_Button_Click(sender As Object, e As EventArgs) Handles ok_Button.Click
        Try
            Me.ValidateChildren()
            Me.EntrepriseBindingSource.EndEdit()
            Me.EntrepriseTableAdapter.Update(Me.Renvora2017DataSet.Entreprise)
        Catch ex As Exception
            MsgBox(ex.Message)
            ' On a failed save the message is shown and the form stays open.
            Exit Sub
        End Try
        Me.Close()
    End Sub

    Private Sub cancel_Button_Click(sender As Object, e As EventArgs) Handles cancel_Button.Click
        ' Closes without calling Update, so nothing is written to the database.
        Me.Close()
    End Sub

End Class
