''' <summary>
''' Shows one product's stock movements with a running balance and its remaining quantity. The Load
''' handler and Button1 follow the same path: fill four table adapters with prod_id and
''' Demmarage_Form.ex, walk the Fiche_Stock rows to compute and store the cumulative stock and
''' colour each grid row by sens, then derive the remaining quantity from the entry and exit totals.
''' Load fills only when a caller has set verif and prod_id before showing the form. Button1 lets
''' the user pick a product instead, and Button2 hands the current prod_id to Fiche_Stock_Form.
''' </summary>
Public Class FormFiche_de_Stock
    ''' <summary>
    ''' Stays -1 until a caller or Button1 sets it; it is passed as the product parameter to every
    ''' Fill.
    ''' </summary>
    Public prod_id As Integer = -1
    ''' <summary>
    ''' Load fills nothing unless this is True, so callers must set it together with prod_id before
    ''' the form loads.
    ''' </summary>
    Public verif As Boolean = False
    Private Sub FormFiche_de_Stock_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The four adapters share Demmarage_Form.con, and it must be assigned before any Fill
        ' runs.
        Me.Fiche_StockTableAdapter.Connection = Demmarage_Form.con
        Me.Tot_Entree_ProdTableAdapter.Connection = Demmarage_Form.con
        Me.Tot_Sortie_ProdTableAdapter.Connection = Demmarage_Form.con
        Me.Qtite_restante_par_prodTableAdapter.Connection = Demmarage_Form.con
        If verif = True Then
            Try
                Me.Fiche_StockTableAdapter.Fill(Me.DataSet_tiers.Fiche_Stock, prod_id, Demmarage_Form.ex)
                Me.Tot_Entree_ProdTableAdapter.Fill(Me.DataSet_tiers.Tot_Entree_Prod, prod_id, Demmarage_Form.ex)

                Me.Tot_Sortie_ProdTableAdapter.Fill(Me.DataSet_tiers.Tot_Sortie_Prod, prod_id, Demmarage_Form.ex)
                Me.Qtite_restante_par_prodTableAdapter.Fill(Me.DataSet_tiers.Qtite_restante_par_prod, prod_id, Demmarage_Form.ex)

                ' Rows are taken in table order: "E" adds Qtite and any other value subtracts it,
                ' e.g. E 10, S 3, E 5 gives Stock 10, 7, 12.
                Dim ind_G As Integer = 0, stck As Integer = 0

                For ind_G = 0 To Fiche_StockBindingSource.Count - 1
                    If DataSet_tiers.Fiche_Stock(ind_G).E_S = "E" Then
                        stck = Convert.ToInt32(stck + DataSet_tiers.Fiche_Stock(ind_G).Qtite)
                    Else

                        stck = Convert.ToInt32(stck - DataSet_tiers.Fiche_Stock(ind_G).Qtite)
                    End If

                    DataSet_tiers.Fiche_Stock(ind_G).Stock = stck
                    If DataSet_tiers.Fiche_Stock(ind_G).sens = 1 Then
                        ' Grid row ind_G is assumed to match table row ind_G, which holds only
                        ' while the binding source is neither sorted nor filtered.
                        Me.Fiche_StockDataGridView.Rows(ind_G).DefaultCellStyle.BackColor = System.Drawing.Color.LightCoral
                    ElseIf DataSet_tiers.Fiche_Stock(ind_G).sens = -1 Then
                        Me.Fiche_StockDataGridView.Rows(ind_G).DefaultCellStyle.BackColor = System.Drawing.Color.PaleTurquoise
                    End If
                Next

                ' Position -1 means there are no exit rows for this product, so exits show 0 and
                ' the remaining quantity equals total entries.
                If Me.Tot_Sortie_ProdBindingSource.Position = -1 Then
                    Me.Total_sortie_par_prodTextBox.Text = "0"
                    Me.Qtite_restant_prodTextBox.Text = FormatNumber(Me.Tot_Entree_ProdBindingSource.Current("total_entree_par_prod"), 0)
                Else
                    ' Entries minus exits, formatted with no decimals, e.g. 12 - 3 shows "9".
                    Me.Qtite_restant_prodTextBox.Text = FormatNumber(Me.Tot_Entree_ProdBindingSource.Current("total_entree_par_prod") - Me.Tot_Sortie_ProdBindingSource.Current("total_sortie_par_prod"), 0)
                End If
            Catch ex As Exception
                ' A failing Fill or calculation is only reported, and the form stays open.
                MessageBox.Show(ex.Message)

            End Try
        End If
        Me.Button1.Select()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If Liste_Tous_Article_Form.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.Article_TextBox.Text = Liste_Tous_Article_Form.Etat_stock_Tous_produits_sansParamBindingSource.Current("Ref_prod").ToString & " / " & Liste_Tous_Article_Form.Etat_stock_Tous_produits_sansParamBindingSource.Current("libelle_prod").ToString
            ' The selected row's idf_prod becomes the product for every later Fill and for
            ' Button2.
            Me.prod_id = Liste_Tous_Article_Form.Etat_stock_Tous_produits_sansParamBindingSource.Current("idf_prod")
            Me.Fiche_StockTableAdapter.Fill(Me.DataSet_tiers.Fiche_Stock, prod_id, Demmarage_Form.ex)
            Me.Tot_Entree_ProdTableAdapter.Fill(Me.DataSet_tiers.Tot_Entree_Prod, prod_id, Demmarage_Form.ex)

            Me.Tot_Sortie_ProdTableAdapter.Fill(Me.DataSet_tiers.Tot_Sortie_Prod, prod_id, Demmarage_Form.ex)
            Me.Qtite_restante_par_prodTableAdapter.Fill(Me.DataSet_tiers.Qtite_restante_par_prod, prod_id, Demmarage_Form.ex)

            ' This repeats the Load computation, so any change to it must be made in both places.
            Dim ind_G As Integer = 0, stck As Integer = 0

            For ind_G = 0 To Fiche_StockBindingSource.Count - 1
                If DataSet_tiers.Fiche_Stock(ind_G).E_S = "E" Then
                    stck = Convert.ToInt32(stck + DataSet_tiers.Fiche_Stock(ind_G).Qtite)
                Else

                    stck = Convert.ToInt32(stck - DataSet_tiers.Fiche_Stock(ind_G).Qtite)
                End If

                DataSet_tiers.Fiche_Stock(ind_G).Stock = stck
                If DataSet_tiers.Fiche_Stock(ind_G).sens = 1 Then
                    Me.Fiche_StockDataGridView.Rows(ind_G).DefaultCellStyle.BackColor = System.Drawing.Color.LightCoral
                ElseIf DataSet_tiers.Fiche_Stock(ind_G).sens = -1 Then
                    Me.Fiche_StockDataGridView.Rows(ind_G).DefaultCellStyle.BackColor = System.Drawing.Color.PaleTurquoise
                End If
            Next
            If Me.Tot_Sortie_ProdBindingSource.Position = -1 Then
                Me.Total_sortie_par_prodTextBox.Text = "0"
                Me.Qtite_restant_prodTextBox.Text = FormatNumber(Me.Tot_Entree_ProdBindingSource.Current("total_entree_par_prod"), 0)
            Else
                Me.Qtite_restant_prodTextBox.Text = FormatNumber(Me.Tot_Entree_ProdBindingSource.Current("total_entree_par_prod") - Me.Tot_Sortie_ProdBindingSource.Current("total_sortie_par_prod"), 0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handling DataError with an empty body stops the grid from showing its default error dialog.
    ''' </summary>
    Private Sub Fiche_StockDataGridView_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Fiche_StockDataGridView.DataError

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        With Fiche_Stock_Form
            ' This passes -1 when no product has been chosen yet, and the form opens modeless.
            .prod_id = Me.prod_id
            .Show()

        End With

    End Sub
End Class
