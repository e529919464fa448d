''' <summary>
''' Shows purchase totals per product for a date range and the exercise held in Demmarage_Form.ex,
''' along with their grand total. On load it binds the table adapter to Demmarage_Form's shared
''' connection, presets the range and then runs Button1's fill. Typing in the search box narrows the
''' bound rows by product label.
''' </summary>
Public Class Etat_achats_produit_Form

    Private Sub Etat_ventes_par_produit_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Etat_achats_par_produitTableAdapter.Connection = Demmarage_Form.con
        ' With ex = 24 this gives 01/01/2024, the first day of that year.
        d1.Text = "01/01/20" + Demmarage_Form.ex.ToString
        d2.Text = CType(Date.Today, String)
        Call Button1_Click(sender, e)
    End Sub

    Private Sub Etat_achats_par_produitDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Etat_achats_par_produitDataGridView.DataError

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim dd1, dd2 As Date
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        dd1 = CType(d1.Text, Date)
        dd2 = CType(d2.Text, Date)
        Me.Etat_achats_par_produitTableAdapter.Fill(Me.Statistiques_DataSet.Etat_achats_par_produit, dd1, dd2, Demmarage_Form.ex)
        Dim i As Integer = 0
        Dim tot As Decimal = 0
        If Me.Etat_achats_par_produitBindingSource.Count = 0 Then
            tot_gener.Text = FormatNumber(0, 2)
            Exit Sub
        Else
            ' Walks the rows through Position, so the sum covers only rows that pass the current
            ' filter, and the last row is left current.
            For i = 0 To Me.Etat_achats_par_produitBindingSource.Count - 1
                Me.Etat_achats_par_produitBindingSource.Position = i
                tot += Me.Etat_achats_par_produitBindingSource.Current("tot_achats")
            Next
        End If
        tot_gener.Text = FormatNumber(tot, 2)
    End Sub

    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        ' Doubling single quotes keeps a label like O'Neil from closing the filter's quoted
        ' literal.
        Dim chaine As String = EchapperLike(RechTextBox.Text).Replace("'", "''")
        chaine = "%" + chaine + "%"
        Me.Etat_achats_par_produitBindingSource.Filter = "libelle_prod like'" & chaine & "'"
    End Sub

    Private Sub d1_Click(sender As Object, e As EventArgs) Handles d1.Click
        ' Selecting all the text lets a typed date replace the old one.
        d1.Select()
        d1.SelectAll()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        achat_produit_Form.Show()
    End Sub
End Class
