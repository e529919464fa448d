Public Class ordre_de_Fabrication_Form

    ''' <summary>
    ''' Stays -1 until a product is picked, so Tester run first fills with product id -1.
    ''' </summary>
    Dim code_prod As Integer = -1

    Private Sub ordre_de_Fabrication_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Must run before any Fill, which uses this shared connection.
        Me.Ordre_de_fabricationTableAdapter.Connection = Demmarage_Form.con
        Button1.Select()
        qtiteTextBox.Text = "1"
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim article As String
        If (Liste_produits_fini_Form.ShowDialog = Windows.Forms.DialogResult.OK) Then
            code_prod = Liste_produits_fini_Form.Etat_Stock_PFBindingSource.Current("idf_prod")
            article = Liste_produits_fini_Form.Etat_Stock_PFBindingSource.Current("libelle_prod")
            Article_TextBox.Text = article.ToString
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim Qtite, i, a As Integer
        Dim cpt As Integer = 0
        If qtiteTextBox.Text = "" Then
            MsgBox("Renseigner le champ Quantité SVP !")
        Else
            Qtite = CInt(qtiteTextBox.Text)
            ' The quantity goes once for each of the query's four quantity parameters, followed by
            ' the product id; keep this order.
            Me.Ordre_de_fabricationTableAdapter.Fill(Me.Statistiques_DataSet.ordre_de_fabrication, Qtite, Qtite, Qtite, Qtite, code_prod)
            For i = 0 To Ordre_de_fabricationBindingSource.Count - 1
                ' Moving Position makes Current return row i; the grid ends up on the last row.
                Ordre_de_fabricationBindingSource.Position = i
                If Ordre_de_fabricationBindingSource.Current("equart_stock") < 0 Then
                    MsgBox("Attention ! Le stock de " & Ordre_de_fabricationBindingSource.Current("lib_prod_matiere").ToString & " est insuffisant pour cette Production")
                    cpt = cpt + 1
                End If
            Next
            ' cpt counts short materials, so this shows only when no gap is negative.
            If cpt = 0 Then
                MsgBox("Le Stock Disponible est suffisant pour lancer cette Production")
            End If
        End If
        
    End Sub

    Private Sub Fiche_StockDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Fiche_StockDataGridView.DataError

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Ordre_Fab_Form.Show()
    End Sub
End Class
