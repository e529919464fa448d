' Loads the Dosseir table from Dossier.mdb in the current directory into a grid, and lets the user
' filter it by Designation, delete rows and pick a record. New and edit actions open
' connection_new_form as a dialog, with Is_New telling it which one. The form closes with
' DialogResult Yes or No so the caller can tell whether a record was confirmed.
Imports System.data
Imports System.Data.OleDb
Public Class connection_form
    Public conect As New OleDbConnection
   
    Private Sub Acces_au_dossier_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim db As String
        Dim provider As String
        db = My.Computer.FileSystem.CurrentDirectory + "\Dossier.mdb"
        provider = " Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & db & ";Persist Security Info=True;"
        conect.ConnectionString = provider
        ' The connection is opened only as a test; if it fails, the form closes before any data is
        ' loaded.
        Try
            conect.Open()
        Catch ex As Exception
            MsgBox("Echec de connexion")
            Me.Close()
            Exit Sub
        End Try
        ' The connection is left closed because the table adapter opens and closes it by itself
        ' during Fill and Update.
        conect.Close()
        DosseirTableAdapter.Connection = conect
        Me.DosseirTableAdapter.Fill(Me.DossierDataSet.Dosseir)

        Me.RechTextBox.Select()
        Me.Confirmer_Button.Select()
    End Sub

    Private Sub DosseirDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DosseirDataGridView.DataError

    End Sub

    Private Sub Save_dossier()
        ' Validate pushes the focused control's value, EndEdit commits the current row, and only
        ' then does Update write the changes back to the file.
        Me.Validate()
        Me.DosseirBindingSource.EndEdit()
        Me.DosseirTableAdapter.Update(Me.DossierDataSet.Dosseir)

    End Sub

    Private Sub Nouv_doss_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nouv_doss.Click
        connection_new_form.Is_New = True
        connection_new_form.ShowDialog()
        ' Fill reloads the table and resets the position, so the current index is kept and
        ' restored.
        Dim Pos As Integer = DosseirBindingSource.Position
        Me.DosseirTableAdapter.Fill(Me.DossierDataSet.Dosseir)
        DosseirBindingSource.Position = Pos
    End Sub

    Private Sub dossierBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dossierBindingNavigatorSaveItem.Click
        connection_new_form.Is_New = False
        connection_new_form.ShowDialog()
    End Sub

    Private Sub supp_doss_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles supp_doss.Click
        If MsgBox("Voulez-vous supprimer ce dossier ?", MsgBoxStyle.YesNo, "Attention...") = MsgBoxResult.No Then
            Exit Sub
        End If
        Try
            DosseirBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' This save runs even when RemoveCurrent failed.
        Me.Save_dossier()
    End Sub

    Private Sub Confirmer_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Confirmer_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Yes
        Me.Close()

    End Sub

    Private Sub Fermer_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fermer_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

    Private Sub connection_form_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Enter
        Confirmer_Button_Click(sender, e)
    End Sub

    Private Sub RechTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechTextBox.TextChanged
        ' Single quotes are doubled so the text stays inside the filter's string literal, and the
        ' % signs make it a substring match: typing abc gives Designation like'%abc%'.
        Dim res As String = EchapperLike(RechTextBox.Text).Replace("'", "''")
        res = "%" + res + "%"
        DosseirBindingSource.Filter = "Designation like'" & res & "'"

    End Sub

End Class
