''' <summary>
''' Lists purchase totals per family for a chosen period and exercise, with a grand total below the
''' grid. Load binds the table adapter to the connection that Demmarage_Form shares and presets the
''' period from the exercise's first of January to today. It then refreshes at once. The refresh
''' fills the dataset and sums tot_achats over the rows the binding source exposes, and the search
''' box only changes that binding source's filter.
''' </summary>
Public Class Etat_achats_par_Famille_Form

    Private Sub Etat_achats_par_Famille_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This must run before the Button1_Click call below, because Fill uses this connection.
        Etat_achat_par_familleTableAdapter.Connection = Demmarage_Form.con
        ' With ex = 17 this gives "01/01/2017", so ex must have two digits.
        d1.Text = "01/01/20" & Demmarage_Form.ex.ToString
        d2.Text = Date.Today
        Button1_Click(sender, e)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        Dim du As Date = d1.Text
        Dim Au As Date = d2.Text
        Me.Etat_achat_par_familleTableAdapter.Fill(Me.Statistiques_DataSet.Etat_achat_par_famille, du, Au, Demmarage_Form.ex)
        Dim i% = 0
        Dim tot_g As Decimal = 0
        ' An empty result shows a zero total.
        If Etat_achat_par_familleBindingSource.Count = 0 Then
            tot_gener.Text = FormatNumber(0, 2)
            Exit Sub
        End If
        ' Count honours the search filter, so the total covers only the matching families.
        While i < Etat_achat_par_familleBindingSource.Count
            ' Moving Position makes Current return row i, so each visible row is added once; rows
            ' of 120.50 and 79.50 give 200.00.
            Etat_achat_par_familleBindingSource.Position = i
            tot_g = tot_g + Etat_achat_par_familleBindingSource.Current("tot_achats")
            i = i + 1
        End While
        tot_gener.Text = FormatNumber(tot_g, 2)
    End Sub

    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        ' Doubled quotes keep a typed apostrophe from closing the filter literal.
        Dim deb_b$ = EchapperLike(RechTextBox.Text).Replace("'", "''")
        ' The % signs match the text anywhere in the family name, and empty text gives %%, which
        ' shows every row.
        deb_b$ = "%" & deb_b$ & "%"
        Etat_achat_par_familleBindingSource.Filter = "famille like'" & deb_b$ & "'"
    End Sub

    Private Sub Etat_achat_par_familleDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Etat_achat_par_familleDataGridView.DataError

    End Sub

    Private Sub d1_Click(sender As Object, e As EventArgs) Handles d1.Click
        d1.Select()
        d1.SelectAll()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' This is the same period check as Button1, so Achats_famille_Form opens only when both
        ' dates parse.
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        Achats_famille_Form.Show()
    End Sub
End Class
