Public Class Etat_Stock_Form

    Private Sub Etat_Stock_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Index -1 means no family was chosen, so every family is shown.
        If Etat_de_Stock_Form.ComboBox2.SelectedIndex <> -1 Then
            ' A checked box keeps out-of-stock products; unchecked adds the quantity condition.
            If Etat_de_Stock_Form.CheckBox1.Checked Then
                Dim idf As String = Etat_de_Stock_Form.ComboBox2.SelectedValue
                ' The connection is set before each Fill so the adapter reads through
                ' Demmarage_Form.con.
                Etat_stock_Tous_produits_sansParamTableAdapter.Connection = Demmarage_Form.con
                Me.Etat_stock_Tous_produits_sansParamTableAdapter.Fill(Me.DataSet_tiers.Etat_stock_Tous_produits_sansParam)
                ' Apostrophes are doubled so that a family id containing a quote still forms a
                ' valid filter expression.
                Me.Etat_stock_Tous_produits_sansParamBindingSource.Filter = "idf_fam ='" & Replace(idf, "'", "''") & "'"
            Else
                Dim idf As String = Etat_de_Stock_Form.ComboBox2.SelectedValue
                Etat_stock_Tous_produits_sansParamTableAdapter.Connection = Demmarage_Form.con
                Me.Etat_stock_Tous_produits_sansParamTableAdapter.Fill(Me.DataSet_tiers.Etat_stock_Tous_produits_sansParam)
                Me.Etat_stock_Tous_produits_sansParamBindingSource.Filter = "idf_fam ='" & Replace(idf, "'", "''") & "'" + " AND " + "quantite_en_stock > '0'"
            End If
        Else
            If Etat_de_Stock_Form.CheckBox1.Checked Then
                Etat_stock_Tous_produits_sansParamTableAdapter.Connection = Demmarage_Form.con
                Me.Etat_stock_Tous_produits_sansParamTableAdapter.Fill(Me.DataSet_tiers.Etat_stock_Tous_produits_sansParam)
            Else
                Etat_stock_Tous_produits_sansParamTableAdapter.Connection = Demmarage_Form.con
                Me.Etat_stock_Tous_produits_sansParamTableAdapter.Fill(Me.DataSet_tiers.Etat_stock_Tous_produits_sansParam)
                Me.Etat_stock_Tous_produits_sansParamBindingSource.Filter = "quantite_en_stock >'0'"
            End If
        End If

        valeur_stock_FinanciereTableAdapter.Connection = Demmarage_Form.con
        Me.valeur_stock_FinanciereTableAdapter.Fill(Me.Tresorerie_DataSet.valeur_stock_Financiere)
        Me.ReportViewer1.ZoomPercent = 100
        ' The report renders only after both tables are filled.
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
