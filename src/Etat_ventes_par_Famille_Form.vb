''' <summary>
''' Shows sales totals per product family for a date range, with a grand total and a search filter
''' on family name. On load it sets the table adapter's connection, fills default dates and runs the
''' same fill-and-sum routine as Button1. The search box only narrows the visible rows, and Button2
''' opens a second form once both dates are valid.
''' </summary>
Public Class Etat_ventes_par_Famille_Form

    Private Sub Etat_ventes_par_Famille_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Etat_ventes_par_familleTableAdapter.Connection = Demmarage_Form.con
        ' The year is built by appending Demmarage_Form.ex to "01/01/20", so if ex is 24 the start
        ' date is 01/01/2024.
        d1.Text = "01/01/20" + Demmarage_Form.ex.ToString
        d2.Text = Date.Today
        Call Button1_Click(sender, e)

    End Sub

    ''' <summary>
    ''' This empty handler keeps the grid from showing its default error dialog on bad cell data.
    ''' </summary>
    Private Sub Etat_ventes_par_familleDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Etat_ventes_par_familleDataGridView.DataError

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim dd1, dd2 As Date
        Dim i As Integer
        Dim tot_ As Decimal = 0
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        dd1 = CDate(d1.Text)
        dd2 = CDate(d2.Text)
        Me.Etat_ventes_par_familleTableAdapter.Fill(Me.Statistiques_DataSet.Etat_ventes_par_famille, dd1, dd2, Demmarage_Form.ex)
        i = 0
        If Etat_ventes_par_familleBindingSource.Count = 0 Then
            tot_gener.Text = FormatNumber(0, 2)
            Exit Sub
        End If

        ' The count and position follow the active search filter, so the total only covers
        ' filtered rows, and the selection ends on the last row.
        For i = 0 To Etat_ventes_par_familleBindingSource.Count - 1
            Me.Etat_ventes_par_familleBindingSource.Position = i
            tot_ += Me.Etat_ventes_par_familleBindingSource.Current("total_vente")
        Next
        tot_gener.Text = FormatNumber(tot_, 2)

    End Sub

    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        Dim a As String
        a = EchapperLike(RechTextBox.Text)
        ' Doubling quotes keeps the typed text inside the filter's string literal.
        a = a.Replace("'", "''")
        a = "%" & a & "%"
        Me.Etat_ventes_par_familleBindingSource.Filter = "famille like'" & a & "'"

    End Sub

    Private Sub d1_Click(sender As Object, e As EventArgs) Handles d1.Click
        d1.Select()
        d1.SelectAll()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        vente_par_famille_Form.Show()
    End Sub
End Class
