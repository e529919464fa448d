Public Class magasins_produit_Form

    Private Sub magasins_produit_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.MagasinsTableAdapter.Connection = Demmarage_Form.con
        Me.MagasinsTableAdapter.Fill(Me.Renvora2017DataSet.magasins)

        Me.Nature_produitTableAdapter.Connection = Demmarage_Form.con
        Me.Nature_produitTableAdapter.Fill(Me.Renvora2017DataSet.nature_produit)


        MagasinsBindingSource.MoveLast()
        TabControl1.SelectedIndex = 0


    End Sub


    Private Sub Famille_ProduitDataGridView_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles magasin_ProduitDataGridView.DataError

    End Sub

    Private Sub RechTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles RechTextBox.TextChanged
        'On ajoute le signe % avant et apres la varible de recherche afin de renvoyer un result meme si la varible respecte pas la casse sensitive 
        'on effectue la recherche meme si la varible de recherche est presente n'importe ou dans la phrase au lieu de la rechrche classique 
        Dim var As String = RechTextBox.Text
        ' Special characters are escaped so typed text matches literally in the LIKE filter.
        ' Brackets make *, % and [ plain characters, and a doubled quote keeps the string literal
        ' closed. For example, 50% becomes %50[%]%.
        Dim sb As New System.Text.StringBuilder()
        For Each ch As Char In var
            Select Case ch
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(ch).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(ch)
            End Select
        Next
        var = "%" + sb.ToString() + "%"
        ' The first row is made current before the list shortens, so the bound fields stay on a row.
        MagasinsBindingSource.Position = 0
        MagasinsBindingSource.Filter = "designation like'" & var & "'"

    End Sub

    Private Sub Nouveau_btn_Click(sender As System.Object, e As System.EventArgs) Handles Nouveau_btn.Click
        Try
            MagasinsBindingSource.AddNew()
            ' Mono's AddNew leaves the position on the old row: the new row is the last one.
            MagasinsBindingSource.Position = MagasinsBindingSource.Count - 1
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        TabControl1.SelectedIndex = 1
        DesignationTextBox.Select()

    End Sub

    Private Sub enregistrer_btn_Click(sender As System.Object, e As System.EventArgs) Handles enregistrer_btn.Click
        Dim pos As Integer = Me.MagasinsBindingSource.Position

        ' An index of -1 means no product type is chosen, and nothing is saved.
        If (ComboBox1.SelectedIndex = -1) Then

            MsgBox(" Attention ! Veuillez renseigner le champ <Nature produit>,ce champ est obligatoire")
            ComboBox1.Select()

        Else
            Try

                Me.ValidateChildren()
                Me.MagasinsBindingSource.EndEdit()
                Me.MagasinsTableAdapter.Update(Me.Renvora2017DataSet.magasins)

            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try


            ' This reload runs only after a successful update; ClearBeforeFill empties the table
            ' first.
            Me.MagasinsTableAdapter.Fill(Me.Renvora2017DataSet.magasins)

            Produit_Form.MagasinsTableAdapter.Fill(Produit_Form.Renvora2017DataSet.magasins)
            ' The position is an index into the filtered view, so after the reload it may point to
            ' a different row.
            Me.MagasinsBindingSource.Position = pos

        End If


    End Sub

    Private Sub supprimer_btn_Click(sender As System.Object, e As System.EventArgs) Handles supprimer_btn.Click
        If (MsgBox("voulez vous supprimer cette enregistrement ! ATTENTION", MsgBoxStyle.YesNo)) = MsgBoxResult.No Then
            Exit Sub
        End If

        Try

            Me.MagasinsBindingSource.RemoveCurrent()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' RemoveCurrent only deletes the row from the dataset. The save writes the delete to the
        ' database, but only if the product-type check passes.
        enregistrer_btn_Click(sender, e)

    End Sub

    Private Sub magasins_produit_Form_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        magasin_ProduitDataGridView.Refresh()
    End Sub
End Class
