''' <summary>
''' Lists sales per client for a date period and the fiscal year in Demmarage_Form.ex, with a grand
''' total. Loading runs the Button1 query, which fills the dataset and sums total_vente into
''' tot_gener. The search box filters rows by client name.
''' </summary>
Public Class Etat_ventes_par_client_Form

    Private Sub Etat_ventes_par_client_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Etat_ventes_par_clientTableAdapter.Connection = Demmarage_Form.con
        ' Starts the period on 1 January of the fiscal year, e.g. ex = 24 gives "01/01/2024".
        d1.Text = "01/01/20" & Demmarage_Form.ex.ToString
        d2.Text = Date.Today
        Button1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Empty handler stops the grid from showing its default error dialog.
    ''' </summary>
    Private Sub Etat_ventes_par_clientDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Etat_ventes_par_clientDataGridView.DataError


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim dateDeb As Date
        Dim dateFin As Date
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        dateDeb = CDate(d1.Text)
        dateFin = CDate(d2.Text)
        Etat_ventes_par_clientTableAdapter.Fill(Statistiques_DataSet.Etat_ventes_par_client, dateDeb, dateFin, Demmarage_Form.ex)

        Dim i As Integer

        Dim totvent_g As Decimal = 0
        i = 0
        ' No rows shows 0.00 and skips the loop.
        If (Etat_ventes_par_clientBindingSource.Count = 0) Then
            tot_gener.Text = FormatNumber(0, 2)
            Return
        End If
        ' BindingSource.Count covers only rows passing the current Filter, so the total matches
        ' the rows visible at click time.
        For i = 0 To Etat_ventes_par_clientBindingSource.Count - 1
            Etat_ventes_par_clientBindingSource.Position = i
            totvent_g += Etat_ventes_par_clientBindingSource.Current("total_vente")
        Next
        tot_gener.Text = FormatNumber(totvent_g, 2)
    End Sub

    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        Dim fil As String
        fil = EchapperLike(RechTextBox.Text).Replace("'", "''")

        ' Wrapping in % makes a contains match, e.g. "ben" becomes "%ben%".
        fil = "%" & fil & "%"
        Etat_ventes_par_clientBindingSource.Filter = "nom_client like'" & fil & "'"

    End Sub

    Private Sub d1_Click(sender As Object, e As EventArgs) Handles d1.Click
        d1.Select()
        d1.SelectAll()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        vente_par_client_Form.Show()

    End Sub
End Class
