''' <summary>
''' Lists per-product consumption between the two dates and shows the summed amount. Loading sets
''' the shared connection, fills the dates for year ex and runs the same refresh as Button1, which
''' fills the table and totals its "montant" column; Button2 opens another form once both dates
''' parse.
''' </summary>
Public Class Etat_consomation_par_produit_Form

    Private Sub Etat_consomation_par_produit_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This has to be set before Button1_Click runs below, because the Fill uses this
        ' connection.
        Me.Etat_consomation_par_produitTableAdapter.Connection = Demmarage_Form.con
        ' With ex = 17 this gives 01/01/2017 to 31/12/2017, so ex must have two digits to fill the
        ' mask.
        d1.Text = "01/01/20" + Demmarage_Form.ex.ToString
        d2.Text = "31/12/20" + Demmarage_Form.ex.ToString
        Button1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The empty handler keeps the grid from showing its default error dialog for bad cell values.
    ''' </summary>
    Private Sub Etat_consomation_par_produitDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Etat_consomation_par_produitDataGridView.DataError

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        '---- Remlir
        Dim d As Date
        Dim f As Date
        ' If either text is not a date, nothing is refilled and the grid keeps its previous rows.
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        d = d1.Text
        f = d2.Text
        Me.Etat_consomation_par_produitTableAdapter.Fill(Me.Statistiques_DataSet.Etat_consomation_par_produit, CDate(d), CDate(f))

        '---- Calcul Generale
        Dim i, c As Integer
        Dim mont As Decimal = 0.0
        c = 0
        ' With no rows, the total shows zero.
        If Etat_consomation_par_produitBindingSource.Count = 0 Then tot_gener.Text = FormatNumber(0, 2) : Exit Sub
        For i = 0 To Etat_consomation_par_produitBindingSource.Count - 1
            ' Moving Position leaves the grid's current row on the last line.
            Etat_consomation_par_produitBindingSource.Position() = i
            ' For example, amounts 10.5 and 4.25 sum to 14.75, shown with two decimals.
            mont = mont + CDec(Etat_consomation_par_produitBindingSource.Current("montant"))
        Next

        tot_gener.Text = FormatNumber(mont, 2)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        ' Only the dates are checked here; they are not passed to the opened form.
        Etat_de_la_consomation_par_produit_Form.Show()
    End Sub
End Class
