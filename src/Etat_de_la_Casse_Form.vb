Public Class Etat_de_la_Casse_Form

    Private Sub Etat_de_la_Casse_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form's table adapter uses the shared connection from Demmarage_Form, so it must be
        ' set before the first Fill.
        Me.Etat_de_CasseTableAdapter.Connection = Demmarage_Form.con
        d1.Text = Date.Today
        d2.Text = Date.Today
        ' Both bounds start at today, so the form opens showing today's records and totals.
        Call Button1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' An empty handler stops the grid from showing its default error dialog when a cell value
    ''' cannot be displayed.
    ''' </summary>
    Private Sub Etat_de_CasseDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Etat_de_CasseDataGridView.DataError

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ddd1, ddd2 As Date
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then
            MsgBox("Veuillez saisir la période (Du / Au) !")
            Exit Sub
        End If
        ddd1 = CDate(d1.Text)
        ddd2 = CDate(d2.Text)
        ' Fill replaces the table's rows with the query result for the two dates.
        Me.Etat_de_CasseTableAdapter.Fill(Me.DataSet_Divers.Etat_de_Casse, ddd1, ddd2)
        'total
        Dim totgen As Decimal = 0
        Dim totqte As Integer = 0
        Dim i As Integer = 0
        ' With no rows, both total boxes show zero.
        If Etat_de_CasseBindingSource.Count = 0 Then
            tot_gener.Text = FormatNumber(totgen, 2)
            tot_qte.Text = FormatNumber(totqte, 0)
        Else
            ' Totals walk the binding source, so only rows passing the current search filter
            ' count; e.g. montant 10.5 and 4 give "14.50".
            For i = 0 To Etat_de_CasseBindingSource.Count - 1
                Etat_de_CasseBindingSource.Position = i
                totgen += Etat_de_CasseBindingSource.Current("montant")
                totqte += Etat_de_CasseBindingSource.Current("quantite")
            Next i

            tot_gener.Text = FormatNumber(totgen, 2)
            tot_qte.Text = FormatNumber(totqte, 0)
        End If
    End Sub

    Private Sub RechTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RechTextBox.TextChanged
        Dim ch As String = RechTextBox.Text
        ' Quotes are doubled so the text stays inside the literal, and the % on both sides makes
        ' it a contains match, e.g. it's becomes %it''s%.
        ch = "%" + EchapperLike(ch).Replace("'", "''") + "%"
        Me.Etat_de_CasseBindingSource.Filter = "libelle_prod like'" & ch & "'"
        ' Reloading recomputes the totals over the newly filtered rows.
        If IsDate(d1.Text) And IsDate(d2.Text) Then Button1_Click(sender, e)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        Etat_Casse_Form.ShowDialog()
        Etat_Casse_Form.Close()

    End Sub
End Class
