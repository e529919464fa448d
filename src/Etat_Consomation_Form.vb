''' <summary>
''' Shows a consumption report for a date range and its total amount. On load, the table adapter
''' gets the connection from Demmarage_Form, the date boxes get that year's first and last day, and
''' Button1's refresh runs; the refresh refills the dataset and sums montant into tot_gener.
''' </summary>
Public Class Etat_Consomation_Form

    Private Sub Etat_Consomation_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Etat_consomationTableAdapter.Connection = Demmarage_Form.con
        ' The year is "20" followed by ex, so an ex of 24 gives 01/01/2024 here and 31/12/2024
        ' below.
        d1.Text = "01/01/20" & Demmarage_Form.ex.ToString
        d2.Text = "31/12/20" & Demmarage_Form.ex.ToString
        ' Runs the refresh at startup, after the connection is set.
        Button1_Click(sender, e)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim d_1 As Date, d_2 As Date
        ' If either box is not a date, the query never runs and the previous grid and total stay.
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        d_1 = d1.Text
        d_2 = d2.Text
        Etat_consomationTableAdapter.Fill(Statistiques_DataSet.Etat_consomation, d_1, d_2)
        Dim i As Integer
        Dim tot As Decimal = 0
        i = 0
        If Etat_consomationBindingSource.Count = 0 Then
            tot_gener.Text = FormatNumber(0, 2)
            Exit Sub
        Else
            ' Walking Position sums only the rows that pass any active filter, so 10, 20.5 and 4
            ' give 34.50.
            For i = 0 To Etat_consomationBindingSource.Count - 1
                Etat_consomationBindingSource.Position = i
                tot = tot + Etat_consomationBindingSource.Current("montant")
            Next
        End If
        tot_gener.Text = FormatNumber(tot, 2)
    End Sub

    Private Sub Etat_ventes_par_familleDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Etat_ventes_par_familleDataGridView.DataError

    End Sub

    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        Dim rech As String
        ' Single quotes are doubled so the text stays inside the filter's quoted literal.
        rech = EchapperLike(RechTextBox.Text).Replace("'", "''")
        rech = "%" & rech & "%"
        Etat_consomationBindingSource.Filter = "libelle_prod like'" & rech & "'"
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The dates are checked but not passed on.
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        consomation_Form.Show()
    End Sub
End Class
