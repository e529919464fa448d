''' <summary>
''' Collects a database name and, on confirmation, builds a path to an .mdb file next to the
''' application, writes it into Connection_New_Form's path box, and records as its model source the
''' file selected in Connection_Modele_Base_Form, then closes both forms.
''' </summary>
Public Class Connection_Nom_Base_Form
    Private Sub Connection_Nom_Base_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Base_TextBox.Select()
    End Sub

    Private Sub Confirmer_Button_Click(sender As Object, e As EventArgs) Handles Confirmer_Button.Click
        ' An empty name or one with characters not allowed in file names keeps the form open.
        If Base_TextBox.Text.Trim() = "" OrElse Base_TextBox.Text.IndexOfAny(IO.Path.GetInvalidFileNameChars()) >= 0 Then
            Base_TextBox.Select()
            Exit Sub
        End If
        connection_new_form.CheminTextBox.Text = My.Application.Info.DirectoryPath & "\" & Base_TextBox.Text & ".mdb"
        ' The text was set in code, so the binding is pushed explicitly to reach the data source.
        connection_new_form.CheminTextBox.DataBindings("Text").WriteValue()
        Connection_New_Form.source_model = My.Application.Info.DirectoryPath + "\" + Connection_Modele_Base_Form.Source_ListBox.SelectedItem
        ' The model form closes only after its selection has been read on the line above.
        Connection_Modele_Base_Form.Close()
        Me.Close()
    End Sub

    Private Sub Annuler_Button_Click(sender As Object, e As EventArgs) Handles Annuler_Button.Click
        Me.Close()
    End Sub

End Class
