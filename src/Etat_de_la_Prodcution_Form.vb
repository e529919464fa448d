''' <summary>
''' Shows production records for a date range, with totals of amount and quantity, and narrows them
''' by product label. Loading links the table adapter to the connection held by Demmarage_Form, sets
''' both dates to today and runs the same query as Button1. Button1 fills the dataset, then adds up
''' the rows the binding source exposes. Typing in the search box sets a label filter, then refills
''' when both dates parse, so the totals follow the filter. Button2 checks the dates, then opens the
''' report form as a dialog.
''' </summary>
Public Class Etat_de_la_Prodcution_Form

    Private Sub Etat_de_la_Prodcution_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Etat_de_ProductionTableAdapter.Connection = Demmarage_Form.con

        d1.Text = Date.Today
        d2.Text = Date.Today
        ' Reuses the button handler so the form opens with today's rows and totals already shown.
        Button1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Handling this event keeps the grid from showing its default dialog when a cell value fails
    ''' to convert.
    ''' </summary>
    Private Sub Etat_de_ProductionDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Etat_de_ProductionDataGridView.DataError

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim d_1, d_2 As Date
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then
            MsgBox("Veuillez saisir la période (Du / Au) !")
            Exit Sub
        End If
        d_1 = d1.Text
        d_2 = d2.Text
        Me.Etat_de_ProductionTableAdapter.Fill(Me.DataSet_Divers.Etat_de_Production, d_1, d_2)

        Dim i, q As Integer
        Dim t As Decimal = 0
        q = 0
        ' The binding source count honours its Filter, so only rows matching the search text are
        ' summed.
        For i = 0 To Etat_de_ProductionBindingSource.Count - 1
            Etat_de_ProductionBindingSource.Position = i
            t += Etat_de_ProductionBindingSource.Current("montant")
            q += Etat_de_ProductionBindingSource.Current("quantite")
        Next
        tot_gener.Text = FormatNumber(t, 2)
        tot_qte.Text = FormatNumber(q, 0)

    End Sub

    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        Dim recher_text As String
        ' Doubling apostrophes stops them from closing the filter's string literal: "l'eau"
        ' becomes "%l''eau%".
        recher_text = EchapperLike(RechTextBox.Text).Replace("'", "''")
        recher_text = "%" & recher_text & "%"
        Me.Etat_de_ProductionBindingSource.Filter = "libelle_prod like'" & recher_text & "'"

        If IsDate(d1.Text) And IsDate(d2.Text) Then Button1_Click(sender, e)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        Etat_ProductionForm.ShowDialog()
        Etat_ProductionForm.Close()
    End Sub
End Class
