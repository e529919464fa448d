''' <summary>
''' Shows sales per wilaya for a chosen date period and the exercise held in Demmarage_Form.ex, over
''' Demmarage_Form's shared connection. Load sets the period and runs the Button1_Click refresh,
''' which refills the table and sums total_vente into tot_gener; the search box filters rows and
''' refreshes again.
''' </summary>
Public Class Etat_ventes_par_wilaya_Form

    Private Sub Etat_ventes_par_wilaya_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Etat_ventes_par_wilayaTableAdapter.Connection = Demmarage_Form.con
        ' The start date is the text "01/01/20" followed by ex.
        d1.Text = "01/01/20" + Demmarage_Form.ex.ToString
        d2.Text = Date.Today
        Button1_Click(sender, e)

    End Sub

    Private Sub Etat_ventes_par_wilayaDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Etat_ventes_par_wilayaDataGridView.DataError

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim t1, t2 As Date
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then
            MsgBox("Veuillez saisir la période (Du / Au) !")
            Exit Sub
        End If
        t1 = d1.Text
        t2 = d2.Text
        ' Reloads the table for t1 to t2 and the exercise, replacing earlier rows.
        Etat_ventes_par_wilayaTableAdapter.Fill(Statistiques_DataSet.Etat_ventes_par_wilaya, t1, t2, Demmarage_Form.ex)
        Dim h = 0
        Dim tot_ventes2 As Decimal = 0.0
        If Etat_ventes_par_wilayaBindingSource.Count = 0 Then
            tot_gener.Text = FormatNumber(tot_ventes2, 2)
        Else
            ' Count and Current follow the binding source's filter, so only filtered rows are
            ' summed, and the current row ends on the last one.
            For h = 0 To Etat_ventes_par_wilayaBindingSource.Count - 1 Step 1
                Etat_ventes_par_wilayaBindingSource.Position = h
                tot_ventes2 += Etat_ventes_par_wilayaBindingSource.Current("total_vente")
            Next
            tot_gener.Text = FormatNumber(tot_ventes2, 2)
        End If

    End Sub

    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        Dim texte As String
        texte = EchapperLike(RechTextBox.Text)
        ' Doubling apostrophes keeps the filter's quoted literal valid; the % marks match the text
        ' anywhere in wilaya.
        texte = "%" & texte.Replace("'", "''") & "%"
        Etat_ventes_par_wilayaBindingSource.Filter = "wilaya like'" & texte & "'"
        ' Skipped when a date is invalid, so typing never raises the period message.
        If IsDate(d1.Text) And IsDate(d2.Text) Then Button1_Click(sender, e)

    End Sub
    Private Sub d1_Click(sender As Object, e As EventArgs) Handles d1.Click
        d1.Select()
        d1.SelectAll()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        vente_par_wilaya_Form.Show()
    End Sub
End Class
