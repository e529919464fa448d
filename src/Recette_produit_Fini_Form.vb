''' <summary>
''' Manages finished-product recipes (recette_produit rows) and, for the selected recipe, its
''' raw-material lines (Recette_detail_MP), plus a photo stored as a file path. Every table adapter
''' uses the shared connection Demmarage_Form.con. Each move in the recipe list reloads that
''' recipe's lines, its product label from UN_produit and its photo. The add, delete and photo
''' actions save to the database right away and then reload. Grid edits on the lines are saved as
''' they happen.
''' </summary>
Public Class Recette_produit_Fini_Form

    Private Sub Recette_produit_Fini_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection must be assigned before each adapter's first Fill; each adapter gets the
        ' same shared connection.
        Me.ProduitTableAdapter.Connection = Demmarage_Form.con
        Me.ProduitTableAdapter.Fill(Me.Renvora2017DataSet.produit)
        Me.UN_produitTableAdapter.Connection = Demmarage_Form.con
        Me.Recette_produitTableAdapter.Connection = Demmarage_Form.con
        Me.Recette_produitTableAdapter.Fill(Me.Renvora2017DataSet.recette_produit)
        Me.Recette_detail_MPTableAdapter.Connection = Demmarage_Form.con
        ' With no recipes, Current is Nothing and reading a column from it would fail, so the
        ' dependent fills are skipped.
        If Recette_produitBindingSource.Count > 0 Then
            Me.Recette_detail_MPTableAdapter.Fill(Me.Renvora2017DataSet.Recette_detail_MP, Recette_produitBindingSource.Current("recette_idf"))
            Me.UN_produitTableAdapter.Fill(Me.DataSet_tiers.UN_produit, Recette_produitBindingSource.Current("idf_prod"))
            Me.ArticleTextBox.Text = Me.UN_produitBindingSource.Current("libelle_prod")
        End If
        ' Moving to the last row raises PositionChanged, which reloads lines and label for it.
        ' With a single row the position does not change and no event fires, so the fills above
        ' cover that case.
        Recette_produitBindingSource.MoveLast()
    End Sub

    Private Sub Nouveau_btn_Click(sender As Object, e As EventArgs) Handles Nouveau_btn.Click

        ' Takes the product id and label from the row selected in the product-list dialog.
        If Liste_produits_fini_Form.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim IDFN As Integer
            IDFN = Liste_produits_fini_Form.Etat_Stock_PFBindingSource.Current("idf_prod")
            Dim LIBN As String
            LIBN = Liste_produits_fini_Form.Etat_Stock_PFBindingSource.Current("libelle_prod")
            ArticleTextBox.Text = LIBN
            ' Column DefaultValues fill the row that AddNew creates. They stay on the table, so
            ' later rows added elsewhere get the same date, product and label.
            With Me.Renvora2017DataSet.recette_produit
                .recette_dateColumn.DefaultValue = Date.Today
                .idf_prodColumn.DefaultValue = (IDFN)
                .lib_prodColumn.DefaultValue = (LIBN)

            End With

            Try
                Me.Recette_produitBindingSource.AddNew()
                ' The new recipe is made current so that the save below commits it.
                Me.Recette_produitBindingSource.MoveLast()
            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
            ' The save runs even when AddNew failed. It commits the pending row and reloads the
            ' list.
            enregistrer_btn_Click(sender, e)
        End If
    End Sub

    Private Sub enregistrer_btn_Click(sender As Object, e As EventArgs) Handles enregistrer_btn.Click
        ' The position is kept as an index, not a row. After a reload it points at whatever row
        ' now sits there. For example, deleting row 3 of 5 leaves position 3 on the row that
        ' followed.
        Dim pos As Integer = Me.Recette_produitBindingSource.Position
        Try
            ' ValidateChildren pushes pending control edits into the bound row before EndEdit commits it.
            Me.ValidateChildren()
            Me.Recette_produitBindingSource.EndEdit()

            ' Update sends inserts, changes and deletions according to each row's RowState.
            Me.Recette_produitTableAdapter.Update(Me.Renvora2017DataSet.recette_produit)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Reloading makes the table match the database, including any key values it assigned to
        ' newly inserted rows, which detail lines read through recette_idf.
        Me.Recette_produitTableAdapter.Fill(Me.Renvora2017DataSet.recette_produit)
        Me.Recette_produitBindingSource.Position = pos
    End Sub

    Private Sub supprimer_btn_Click(sender As Object, e As EventArgs) Handles supprimer_btn.Click
        If MsgBox("voulez vous supprimer cette enregistrement ! ATTENTION", vbYesNo) = vbNo Then
            Exit Sub
        End If
        Try
            ' RemoveCurrent only marks the row deleted in the table. The save call below sends the
            ' deletion. On an empty list the call throws and the message is shown.
            Me.Recette_produitBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        enregistrer_btn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Having a handler suppresses the grid's default error dialog; invalid cell values produce no
    ''' message.
    ''' </summary>
    Private Sub Recette_detail_MPDataGridView_DataError(sender As Object, e As Windows.Forms.DataGridViewDataErrorEventArgs) Handles Recette_detail_MPDataGridView.DataError

    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        ' The recipe is saved first, so the recipe the new line points to is stored before the
        ' line references its recette_idf.
        enregistrer_btn_Click(sender, e)
        If Recette_produitBindingSource.Current Is Nothing Then Exit Sub
        If Liste_MF_Form.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim IDFN As Integer
            IDFN = Liste_MF_Form.Etat_Stock_MFBindingSource.Current("idf_prod")
            Dim UMN As String
            UMN = Liste_MF_Form.Etat_Stock_MFBindingSource.Current("UM")
            With Me.Renvora2017DataSet.Recette_detail_MP
                .idf_prodColumn.DefaultValue = (IDFN)
                ' Linking the line to the current recipe's recette_idf makes it appear when lines
                ' are reloaded for that recipe. All three quantities start at 0.
                .recette_idfColumn.DefaultValue = (Recette_produitBindingSource.Current("recette_idf"))
                .UMColumn.DefaultValue = (UMN)
                .qte_casseColumn.DefaultValue = (0)
                .qte_mpColumn.DefaultValue = (0)
                .qte_netColumn.DefaultValue = (0)

            End With

            Try
                Me.Recette_detail_MPBindingSource.AddNew()
                ' Mono leaves the position where it was: the new line is made current.
                Me.Recette_detail_MPBindingSource.MoveLast()
            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
            ' Grid row index equals the binding position because the grid is bound to this source.
            ' Focus goes to column index 3 of the new line for typing.
            Recette_detail_MPDataGridView.CurrentCell = Recette_detail_MPDataGridView.Rows(Recette_detail_MPBindingSource.Position).Cells(3)

            Recette_detail_MPDataGridView.Select()
        End If
    End Sub

    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        If MsgBox("voulez vous supprimer cette enregistrement ! ATTENTION", vbYesNo) = vbNo Then
            Exit Sub
        End If
        Try
            Me.Recette_detail_MPBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The deleted line is sent to the database and the lines for the current recipe are
        ' reloaded.
        sauv_ligne_Click(sender, e)
    End Sub

    Private Sub sauv_ligne_Click(sender As Object, e As EventArgs) Handles sauv_ligne.Click
        Dim pos As Integer = Me.Recette_detail_MPBindingSource.Position
        Try
            Me.Validate()
            Me.Recette_detail_MPBindingSource.EndEdit()


            Me.Recette_detail_MPTableAdapter.Update(Me.Renvora2017DataSet.Recette_detail_MP)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try

            ' Reload errors are swallowed. This includes the case where no recipe is current and
            ' reading recette_idf from Nothing fails.
            Me.Recette_detail_MPTableAdapter.Fill(Me.Renvora2017DataSet.Recette_detail_MP, Recette_produitBindingSource.Current("recette_idf"))
        Catch ex As Exception
        End Try
        Me.Recette_detail_MPBindingSource.Position = pos
    End Sub

    Private Sub Recette_detail_MPDataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles Recette_detail_MPDataGridView.CellValueChanged
        ' Every cell edit is saved and the lines reloaded immediately, with no separate confirm
        ' step.
        ' Posted, so that the grid ends its edit before the lines are saved and reloaded.
        Me.BeginInvoke(New MethodInvoker(Sub()
                                            sauv_ligne_Click(sender, e)
                                        End Sub))
    End Sub

    ''' <summary>
    ''' Any failure in this block lands in the Catch. Only when no recipe is current (empty or fully
    ''' filtered list) are the lines, label and photo cleared.
    ''' </summary>
    Private Sub Recette_produitBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles Recette_produitBindingSource.PositionChanged
        Try
            Me.Recette_detail_MPTableAdapter.Fill(Me.Renvora2017DataSet.Recette_detail_MP, Recette_produitBindingSource.Current("recette_idf"))

            Me.UN_produitTableAdapter.Fill(Me.DataSet_tiers.UN_produit, Recette_produitBindingSource.Current("idf_prod"))
            Me.ArticleTextBox.Text = Me.UN_produitBindingSource.Current("libelle_prod")
            If Not (Recette_produitBindingSource.Count = 0) Then

                ' A missing path clears the picture box instead of trying to load a file.
                If String.IsNullOrEmpty(Recette_produitBindingSource.Current("photo").ToString) Then
                    SetPhoto(Nothing)
                Else
                    Try
                        SetPhoto(LoadPhoto(Recette_produitBindingSource.Current("photo")))
                    Catch ex As Exception
                        MsgBox(ex.Message)
                        ' If the file cannot be loaded, the message is shown and the previous
                        ' picture stays in place.
                        Exit Sub
                    End Try
                End If
            End If

        Catch ex As Exception
            If Recette_produitBindingSource.Current Is Nothing Then
                Me.Renvora2017DataSet.Recette_detail_MP.Clear()
                Me.ArticleTextBox.Text = ""
                SetPhoto(Nothing)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The old image is disposed only after the box holds the new one, so the box is never left
    ''' showing a disposed image.
    ''' </summary>
    Private Sub SetPhoto(img As Image)
        Dim old As Image = Produit_PictureBox.Image
        Produit_PictureBox.Image = img
        If old IsNot Nothing Then old.Dispose()
    End Sub

    ''' <summary>
    ''' Copying into a new Bitmap lets the Using block dispose the original, which releases the lock
    ''' Image.FromFile keeps on the file.
    ''' </summary>
    Private Function LoadPhoto(path As String) As Image
        Using img As Image = Image.FromFile(path)
            Return New Bitmap(img)
        End Using
    End Function

    Private Sub Recherche_TextChanged(sender As Object, e As EventArgs) Handles Recherche.TextChanged
        Dim ss As String = EchapperLike(Recherche.Text)
        ' Quotes are doubled so the text stays inside the filter's string literal, and % on both
        ' sides gives a contains match. For example, ab'c becomes ab''c wrapped in %.
        ss = "%" & ss.Replace("'", "''") & "%"
        ' The first row is made current before the list shortens, so the bound fields stay on a row.
        Recette_produitBindingSource.Position = 0
        Recette_produitBindingSource.Filter = "lib_prod like'" & ss & "'"
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim s As String
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Base Files(*.png;*.jpg;*.jpeg)|*.png;*.jpg;*.jpeg"

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Only the file path is stored. The picture is read from that path again on each
            ' recipe change, so moving or deleting the file breaks it.
            Recette_produitBindingSource.Current("photo") = OpenFileDialog1.FileName()
            s = Recette_produitBindingSource.Current("photo")

            If Not s = "" Then
                SetPhoto(LoadPhoto(OpenFileDialog1.FileName))

            End If
            ' The new path is committed and saved at once, without the recipe save button.
            Try
                Me.Validate()
                Me.Recette_produitBindingSource.EndEdit()
                Me.Recette_produitTableAdapter.Update(Me.Renvora2017DataSet.recette_produit)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Recette_produitDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Recette_produitDataGridView.DataError

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' The default button is No, so pressing Enter keeps the photo.
        If MessageBox.Show("Voulez-vous annuler cette Photo ?", "Attention...", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.No Then
            Exit Sub
        End If
        Dim c As Integer
        Try
            c = Recette_produitBindingSource.Current("recette_idf")
            ' The row is found by its key. If the key is not found, Nothing is returned and the
            ' call throws; the error is shown and the reload still runs.
            Renvora2017DataSet.recette_produit.FindByRecette_idf(c).SetPhotoNull()
            Recette_produitBindingSource.EndEdit()
            Recette_produitTableAdapter.Update(Renvora2017DataSet.recette_produit)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Dim pos As Integer = Me.Recette_produitBindingSource.Position()

        ' The reload and position restore run even when the save failed.
        Me.Recette_produitTableAdapter.Fill(Me.Renvora2017DataSet.recette_produit)
        Me.Recette_produitBindingSource.Position() = pos
    End Sub
End Class
