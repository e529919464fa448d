''' <summary>
''' Lists sales per product for a date range and the fiscal year in Demmarage_Form.ex, with a grand
''' total of total_vente. Load points both table adapters at the shared Demmarage_Form.con
''' connection, fills the families, sets the period and then runs the same refresh as Button1. The
''' family combo and the search box each replace the binding source filter instead of combining with
''' it, and Button3 clears it.
''' </summary>
Public Class Etat_ventes_produit_Form


    Private Sub Etat_ventes_produit_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Famille_produitTableAdapter.Connection = Demmarage_Form.con
        Me.Famille_produitTableAdapter.Fill(Me.Renvora2017DataSet.famille_produit)
        Me.Etat_ventes_par_produitTableAdapter.Connection = Demmarage_Form.con
        ' The year is built by text concatenation, so ex = 17 gives "01/01/2017".
        d1.Text = "01/01/20" & Demmarage_Form.ex.ToString
        d2.Text = Date.Today
        ComboBox2.SelectedIndex = -1
        ComboBox2.Text = ""
        ' Filling the families selects the first one through ComboBox2_SelectedIndexChanged: the
        ' list opens on every family.
        Etat_ventes_par_produitBindingSource.RemoveFilter()

        Call Button1_Click(sender, e)


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        Dim dateDeb As Date = CDate(d1.Text)
        Dim dateFin As Date = CDate(d2.Text)

        Me.Etat_ventes_par_produitTableAdapter.Fill(Me.Statistiques_DataSet.Etat_ventes_par_produit, dateDeb, dateFin, Demmarage_Form.ex)
        'total_general
        Dim i As Integer
        Dim total As Decimal = 0
        i = 0


        ' With no visible rows the total shows 0.00 and the position loop is skipped.
        If Etat_ventes_par_produitBindingSource.Count = 0 Then
            tot_gener.Text = FormatNumber(0, 2)

            Exit Sub

        End If

        ' The loop walks the binding source, so only rows passing the current filter are summed;
        ' later filter changes leave the total stale until the next click.
        For i = 0 To Etat_ventes_par_produitBindingSource.Count - 1

            Me.Etat_ventes_par_produitBindingSource.Position = i
            total = total + Me.Etat_ventes_par_produitBindingSource.Current("total_vente")


        Next

        tot_gener.Text = FormatNumber(total, 2)
    End Sub

    Private Sub Etat_achats_par_produitDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Etat_achats_par_produitDataGridView.DataError

    End Sub

    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        Dim filtre As String
        ' Quotes are doubled after EchapperLike so that "l'eau" becomes %l''eau% and stays inside
        ' the literal.
        filtre = EchapperLike(RechTextBox.Text).Replace("'", "''")
        filtre = "%" & filtre & "%"

        Me.Etat_ventes_par_produitBindingSource.Filter = "libelle_prod like'" & filtre & "'"
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        vente_par_produit_Form.Show()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged

        Try

            ' With no selection SelectedValue is Nothing, so ToString throws; the empty Catch
            ' keeps the previous filter.
            Etat_ventes_par_produitBindingSource.Filter = "idf_fam = '" & ComboBox2.SelectedValue.ToString & "'"
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ComboBox2.SelectedIndex = -1
        Etat_ventes_par_produitBindingSource.RemoveFilter()
        ComboBox2.SelectedIndex = -1
    End Sub
End Class
