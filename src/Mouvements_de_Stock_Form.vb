''' <summary>
''' Loads stock movements for a Du/Au date period into DataSet_Divers through the table adapter,
''' narrows the bound rows by product reference or label as the user types, and opens the movement
''' report dialog. Load must run first, as it sets the adapter's connection and the default period.
''' </summary>
Public Class Mouvements_de_Stock_Form
    Private Sub Mouvements_de_Stock_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Start date is the literal prefix followed by Demmarage_Form.ex; with ex = 24 it reads
        ' 01-01-2024.
        d1.Text = "01-01-20" & Demmarage_Form.ex.ToString
        d2.Text = Date.Today
        ' Must be set before any Fill.
        Etat_mvt_stockTableAdapter.Connection = Demmarage_Form.con
        TextBox2.Select()
    End Sub
    Private Sub valider_Button_Click(sender As Object, e As EventArgs) Handles valider_Button.Click
        Dim dt1 As Date
        Dim dt2 As Date
        ' Both texts are checked first because the implicit String-to-Date conversions below would
        ' throw on invalid input.
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        dt1 = d1.Text
        dt2 = d2.Text
        Me.Etat_mvt_stockTableAdapter.Fill(Me.DataSet_Divers.Etat_mvt_stock, dt1, dt2)
        ' Puts the current position back on the first row after each reload.
        Etat_mvt_stockBindingSource.MoveFirst()
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Setting Filter replaces the description filter, so only one search box applies at a
        ' time; doubling quotes stops a typed apostrophe from breaking the expression.
        Me.Etat_mvt_stockBindingSource.Filter = "ref_prod like'%" & EchapperLike(Me.TextBox1.Text).Replace("'", "''") & "%'"
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        Me.Etat_mvt_stockBindingSource.Filter = "libelle_prod like'%" & EchapperLike(Me.TextBox2.Text).Replace("'", "''") & "%'"
    End Sub

    Private Sub Imp_jour_des_achats_Click(sender As Object, e As EventArgs) Handles Imp_jour_des_achats.Click
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        Etat_mvt_Stock_Form.ShowDialog()
        Etat_mvt_Stock_Form.Close()
    End Sub
End Class
