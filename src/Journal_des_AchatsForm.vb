''' <summary>
''' Lists purchase-journal rows for a date range, totals their amounts, filters them by supplier
''' name and opens a detail or receipt form for the selected row. Load points the table adapter at
''' the shared connection, sets both dates to today and runs the same query as the validate button.
''' That button refills the dataset, enables the action buttons only when rows came back, and sums
''' three columns by moving through the binding source.
''' </summary>
Public Class Journal_des_AchatsForm

    Private Sub Journal_des_AchatsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection must be set before the call below runs its first Fill.
        Me.Journal_des_achatsTableAdapter.Connection = Demmarage_Form.con
        d1.Text = Date.Today
        d2.Text = Date.Today
        detailBonButton.Enabled = False
        valider_Button_Click(sender, e)
    End Sub

    ''' <summary>
    ''' An empty handler keeps the grid from showing its default error dialog for bad cell values.
    ''' </summary>
    Private Sub Journal_des_AchatsDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Journal_des_AchatsDataGridView.DataError

    End Sub

    Private Sub valider_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles valider_Button.Click
        Dim d1, d2 As Date
        Dim HT, TTC, TVA As Decimal
        HT = 0 : TVA = 0 : TTC = 0
        If Not IsDate(Me.d1.Text) OrElse Not IsDate(Me.d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        d1 = CDate(Me.d1.Text)
        d2 = CDate(Me.d2.Text)
        ' Fill replaces the table's rows with those from d1 through d2, so the totals below
        ' reflect only this query.
        Me.Journal_des_achatsTableAdapter.Fill(Me.DataSet_tiers.journal_des_achats, d1, d2, Demmarage_Form.ex)
        If Journal_des_achatsBindingSource.Count = 0 Then
            Me.detailBonButton.Enabled = False
            Me.Imp_jour_des_achats.Enabled = False
            Me.BR_Boutton.Enabled = False
        Else
            Me.detailBonButton.Enabled = True
            Me.Imp_jour_des_achats.Enabled = True
            Me.BR_Boutton.Enabled = True
        End If
        If Journal_des_achatsBindingSource.Count < 0 Then Exit Sub
        ' Setting Position moves the selection, which ends on the last row, and the sum covers
        ' only rows that pass the current filter. For example, tot_achat values of 100 and 50 give
        ' Total_HT 150 with two decimals.
        For i As Integer = 0 To Journal_des_achatsBindingSource.Count - 1
            Journal_des_achatsBindingSource.Position = i
            HT += Journal_des_achatsBindingSource.Current("tot_achat")

            TVA += Journal_des_achatsBindingSource.Current("total_tva_achat")
            TTC += Journal_des_achatsBindingSource.Current("net_achat")
        Next
        Me.Total_HT.Text = FormatNumber(HT, 2)
        Me.tot_ttc.Text = FormatNumber(TTC, 2)
        Me.tot_tva.Text = FormatNumber(TVA, 2)
        If Me.Journal_des_achatsBindingSource.Count = 0 Then
            Me.Imp_jour_des_achats.Enabled = False
            Me.BR_Boutton.Enabled = False
        End If
    End Sub

    Private Sub d1_Click(sender As Object, e As EventArgs) Handles d1.Click
        d1.SelectAll()
    End Sub

    Private Sub RechTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles RechTextBox.TextChanged
        Dim recherche As String
        ' Quotes are doubled after LIKE escaping so a name such as O'Neil stays inside the
        ' filter's string literal.
        recherche = EchapperLike(Me.RechTextBox.Text).Replace("'", "''")
        recherche = "%" & recherche & "%"

        ' Changing the filter does not recompute the totals.
        Journal_des_achatsBindingSource.Filter = "nom_four like'" & recherche & "'"
    End Sub

    Private Sub Imp_jour_des_achats_Click(sender As Object, e As EventArgs) Handles Imp_jour_des_achats.Click
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        jour_achat_Form.Show()
    End Sub

    Private Sub detailBonButton_Click(sender As Object, e As EventArgs) Handles detailBonButton.Click
        If Journal_des_achatsBindingSource.Current Is Nothing Then Exit Sub
        With Bon_detail_Form
            ' pmov is set before Show so the opened form has the selected row's mvt_idf.
            .pmov = CInt(Journal_des_achatsBindingSource.Current("mvt_idf"))
            .Show()
        End With
    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles BR_Boutton.Click
        If Journal_des_achatsBindingSource.Current Is Nothing Then Exit Sub
        With Bon_reception_Form
            .pmov = CInt(Journal_des_achatsBindingSource.Current("mvt_idf"))
            .Show()
        End With
    End Sub
End Class
