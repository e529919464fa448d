''' <summary>
''' Shows suppliers' purchases over a date period and their grand total. On load it fills the
''' default period and runs the same search as Button1. Button1 checks both dates, refills the grid
''' from the shared connection and sums net_achat over the rows the binding source shows. The search
''' box narrows those rows by supplier name, and Button2 opens achat_four_Form once the period is
''' valid.
''' </summary>
Public Class Etat_achats_par_Fournisseur_Form

    Private Sub Etat_achats_par_Fournisseur_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Etat_achats_par_fourTableAdapter.Connection = Demmarage_Form.con
        ' The start date is "01/01/20" followed by the text of Demmarage_Form.ex.
        d1.Text = "01/01/20" + Demmarage_Form.ex.ToString
        d2.Text = Date.Today
        Button1_Click(sender, e)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim v1, v2 As Date
        ' An empty or invalid date shows the message and stops before any query runs.
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        v1 = CDate(d1.Text)
        v2 = CDate(d2.Text)
        Etat_achats_par_fourTableAdapter.Fill(Statistiques_DataSet.Etat_achats_par_four, v1, v2, Demmarage_Form.ex)
        Dim g As Decimal = 0
        Dim k As Integer = 0
        If Etat_achats_par_fourBindingSource.Count = 0 Then
            tot_gener.Text = FormatNumber(0, 2)
        Else
            ' Moving Position onto each row lets Current read its net_achat. Count covers only the
            ' rows that pass the active Filter.
            For k = 0 To Etat_achats_par_fourBindingSource.Count - 1
                Etat_achats_par_fourBindingSource.Position = k
                g += Etat_achats_par_fourBindingSource.Current("net_achat") ' total valeurs 
            Next
            tot_gener.Text = FormatNumber(g, 2)

        End If

    End Sub

    Private Sub Etat_achats_par_fourDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Etat_achats_par_fourDataGridView.DataError

    End Sub

    Private Sub RechTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechTextBox.TextChanged
        'filtre la liste selon le texte entré dans la zone recherche 
        Dim k As String = EchapperLike(RechTextBox.Text)
        ' Doubling single quotes keeps typed text from closing the quoted filter value.
        k = k.Replace("'", "''")
        k = "%" + k + "%" ' % remplace n'importe quelle suite de caractères
        Etat_achats_par_fourBindingSource.Filter = "nom_four like'" & k & "'"
    End Sub

    Private Sub d1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles d1.Click
        ' SelectAll highlights the whole date so a click lets it be retyped at once.
        d1.Select()
        d1.SelectAll()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        achat_four_Form.Show()
    End Sub
End Class
