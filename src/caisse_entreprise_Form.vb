''' <summary>
''' Edits the caisses_entreprise table through a binding source over the dataset, filled at load via
''' Demmarage_Form's shared connection. New adds a defaulted row, save commits and writes edits,
''' then refills and restores the row index, and delete confirms, removes the current row and reuses
''' save. Typing in the search box filters rows by libelle.
''' </summary>
Public Class caisse_entreprise_Form
    Private Sub caisse_entreprise_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The adapter must get the connection before Fill runs.
        Me.Caisses_entrepriseTableAdapter.Connection = Demmarage_Form.con
        Me.Caisses_entrepriseTableAdapter.Fill(Me.Renvora2017DataSet.caisses_entreprise)
        Me.TabControl1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' An empty handler still stops the grid's default data-error dialog.
    ''' </summary>
    Private Sub Nature_chargesDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Nature_chargesDataGridView.DataError
    End Sub

    Private Sub Nouveau_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nouveau_btn.Click
        With Me.Renvora2017DataSet.caisses_entreprise
            ' AddNew takes these column defaults, so libelle and montant start as empty text and
            ' zero.
            .libelleColumn.DefaultValue = ""
            .montantColumn.DefaultValue = 0
        End With
        Try
            Me.Caisses_entrepriseBindingSource.AddNew()
            ' Mono's AddNew leaves the position on the old row: the new row is the last one.
            Me.Caisses_entrepriseBindingSource.Position = Me.Caisses_entrepriseBindingSource.Count - 1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Me.TabControl1.SelectedIndex = 1
        Me.LibelleTextBox.Select()
    End Sub

    Private Sub enregistrer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles enregistrer_btn.Click
        Dim position As Integer = Me.Caisses_entrepriseBindingSource.Position
        Try
            ' Pushes values still pending in the input controls before EndEdit commits the row.
            Me.ValidateChildren()
            Me.Caisses_entrepriseBindingSource.EndEdit()
            Me.Caisses_entrepriseTableAdapter.Update(Me.Renvora2017DataSet.caisses_entreprise)
        Catch ex As Exception
            MsgBox(ex.Message)
            ' On failure the refill is skipped, so unsaved edits remain in the dataset.
            Exit Sub
        End Try
        ' Refill rebuilds the rows, so the saved index may point to a different row afterwards.
        Me.Caisses_entrepriseTableAdapter.Fill(Me.Renvora2017DataSet.caisses_entreprise)
        Me.Caisses_entrepriseBindingSource.Position = position
    End Sub

    Private Sub supprimer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles supprimer_btn.Click
        If MsgBox("voulez vous supprimer cet enregistrement ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            Me.Caisses_entrepriseBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Save runs even if RemoveCurrent failed, and only its Update sends the deletion to the
        ' database.
        enregistrer_btn_Click(sender, e)
    End Sub

    Private Sub RechTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechTextBox.TextChanged
        ' Quotes are doubled after EchapperLike so the filter literal stays closed: a'b becomes
        ' libelle like'%a''b%'.
        Dim filtre As String = EchapperLike(Me.RechTextBox.Text).Replace("'", "''")

        filtre = "%" & filtre & "%"
        Caisses_entrepriseBindingSource.Filter = "libelle like'" & filtre & "'"
    End Sub
End Class
