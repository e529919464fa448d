''' <summary>
''' Windows Forms screen that lists and edits the nature_charges table, with a list on tab 0 and
''' detail fields on tab 1. Load points the table adapter at the connection held by Demmarage_Form
''' and fills the dataset, and the binding source then drives both the grid and the fields. The
''' search box filters rows by libelle_doc, and the new button adds a row and opens the detail tab.
''' Save writes the table and reloads it here and in Charges_entreprise_Form. Delete removes the
''' current row and then calls save to write it.
''' </summary>
Public Class Nature__des_Charges_Form

    Private Sub Nature__des_Charges_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection must be set before Fill, so every later Fill and Update here uses the
        ' same shared connection.
        Nature_chargesTableAdapter.Connection = Demmarage_Form.con
        Me.Nature_chargesTableAdapter.Fill(Me.Renvora2017DataSet.nature_charges)

        TabControl1.SelectedIndex = 0
    End Sub

    Private Sub Famille_ProduitDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)

    End Sub

    Private Sub RechTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechTextBox.TextChanged
        Dim chaine As String
        chaine = EchapperLike(Me.RechTextBox.Text)
        ' Doubling single quotes keeps typed text from closing the filter's string literal, so
        ' O'Neil becomes O''Neil.
        chaine = chaine.Replace("'", "''")
        ' The % on each side matches the text anywhere in libelle_doc.
        chaine = "%" + chaine + "%"
        ' The first row is made current before the list shortens, so the bound fields stay on a row.
        Me.Nature_chargesBindingSource.Position = 0
        Me.Nature_chargesBindingSource.Filter = "libelle_doc" & " like'" & chaine & "'"
    End Sub

    Private Sub Nouveau_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nouveau_btn.Click
        Try
            Nature_chargesBindingSource.AddNew()
            ' Mono's AddNew leaves the position on the old row: the new row is the last one.
            Nature_chargesBindingSource.Position = Nature_chargesBindingSource.Count - 1

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Focus moves to the code field and the detail tab opens even when AddNew fails.
        Code_docTextBox.Select()
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub enregistrer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles enregistrer_btn.Click
        Dim pos As Integer
        ' The position is restored by index after the reload, so after an insert or a delete it
        ' can land on a different row.
        pos = Nature_chargesBindingSource.Position

        Try
            ' Pending edits in the controls are pushed into the row before Update. On any error
            ' the message is shown and nothing is reloaded.
            Me.ValidateChildren()
            Me.Nature_chargesBindingSource.EndEdit()
            Me.Nature_chargesTableAdapter.Update(Me.Renvora2017DataSet.nature_charges)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' This reload runs only when Update succeeded. ClearBeforeFill is True, so the table is
        ' rebuilt from the database.
        Me.Nature_chargesTableAdapter.Fill(Me.Renvora2017DataSet.nature_charges)
        Try
            ' Errors from refreshing the other form's copy of the table are ignored.
            Charges_entreprise_Form.Nature_chargesTableAdapter.Fill(Charges_entreprise_Form.Renvora2017DataSet.nature_charges)

        Catch ex As Exception
        End Try
        Nature_chargesBindingSource.Position = pos

    End Sub

    ''' <summary>
    ''' This empty handler stops the grid from showing its default data error dialog.
    ''' </summary>
    Private Sub Nature_chargesDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Nature_chargesDataGridView.DataError

    End Sub

    Private Sub supprimer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles supprimer_btn.Click
        Dim reponse As MsgBoxResult
        reponse = MsgBox("voulez vous supprimer cet enregistrement ! ATTENTION", MsgBoxStyle.YesNo)

        If reponse = MsgBoxResult.No Then
            Exit Sub
        End If

        Try
            ' This only marks the row deleted in the dataset. The save call below sends the delete
            ' to the database.
            Me.Nature_chargesBindingSource.RemoveCurrent()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        enregistrer_btn_Click(sender, e) 'procédure de validation de l'enregistrement en cour d'utilisation.

    End Sub

    Private Sub Nature_chargesDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nature_chargesDataGridView.DoubleClick
        ' Double-clicking a row shows its details on tab 1.
        TabControl1.SelectedIndex = 1
    End Sub
End Class
