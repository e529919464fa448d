''' <summary>
''' Shows sales totals per zone for a date period. On load it sets the adapter's connection and
''' default dates, then runs the same refresh as Button1. The refresh checks both dates, fills the
''' dataset for the period and Demmarage_Form.ex, and sums total_vente over the bound rows into
''' tot_gener. The search filter stays on the binding source, so a later refresh sums only the rows
''' that match it.
''' </summary>
Public Class Etat_ventes_par_Zone_Form

    Private Sub Etat_ventes_par_Zone_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Etat_ventes_par_zoneTableAdapter.Connection = Demmarage_Form.con
        ' With ex = 24 the start date reads "01/01/2024".
        d1.Text = "01/01/20" & Demmarage_Form.ex.ToString
        d2.Text = Date.Today
        Call Button1_Click(sender, e)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim d_1, d_2 As Date
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        d_1 = CDate(d1.Text)
        d_2 = CDate(d2.Text)
        Etat_ventes_par_zoneTableAdapter.Fill(Statistiques_DataSet.Etat_ventes_par_zone, d_1, d_2, Demmarage_Form.ex)
        Dim i As Integer
        Dim som As Decimal = 0
        i = 0
        ' With no rows the total box shows zero.
        If (Etat_ventes_par_zoneBindingSource.Count = 0) Then
            tot_gener.Text = FormatNumber(0, 2)
            Exit Sub
        Else
            Dim f = Etat_ventes_par_zoneBindingSource.Count - 1
            For i = 0 To f
                ' Moving Position makes Current the i-th visible row, and the loop leaves the
                ' selection on the last row.
                Etat_ventes_par_zoneBindingSource.Position = i
                som += Etat_ventes_par_zoneBindingSource.Current("total_vente")

            Next
            tot_gener.Text = FormatNumber(som, 2)
        End If
    End Sub

    Private Sub Etat_ventes_par_zoneDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Etat_ventes_par_zoneDataGridView.DataError

    End Sub

    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        Dim ch As String
        ' Quotes are doubled so a typed quote stays inside the filter's string literal.
        ch = EchapperLike(RechTextBox.Text).Replace("'", "''")
        ch = "%" & ch & "%"
        Etat_ventes_par_zoneBindingSource.Filter = "zone like'" & ch & "'"
    End Sub

    Private Sub d1_Click(sender As Object, e As EventArgs) Handles d1.Click
        d1.Select()
        d1.SelectAll()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        ' Only the date check runs before the form opens.
        vente_par_zone_Form.Show()
    End Sub
End Class
