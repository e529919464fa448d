''' <summary>
''' Lists customer payments for a date range typed into d1 and d2, optionally narrowed to one
''' payment mode and by customer name, and shows the sum of their amounts. Load points both table
''' adapters at the connection held by Demmarage_Form and fills the mode list. Button1 loads the
''' range and keeps the chosen mode in code_mp, which the search box then reuses in its filter.
''' Button3 reloads the whole range with no mode and no filter.
''' </summary>
Public Class Liste_Reglements_Clients_Form
    ''' <summary>
    ''' Set only in Button1, so the search filter uses the mode chosen at the last Button1 click,
    ''' not the combo's current value.
    ''' </summary>
    Dim code_mp As String = ""

    Private Sub Liste_Reglements_Clients_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.ModeComboBox.SelectedIndex = -1
        Catch ex As Exception

        End Try
        Me.Liste_reglements_clientTableAdapter.Connection = Demmarage_Form.con
        Me.Mode_pmtTableAdapter.Connection = Demmarage_Form.con
        Me.Mode_pmtTableAdapter.Fill(Me.Renvora2017DataSet.mode_pmt)
        Me.ModeComboBox.SelectedIndex = -1
        Me.ModeComboBox.SelectedIndex = -1
        Me.ModeComboBox.Text = ""
        ' Both dates start at today, so a first click loads only today's payments.
        Me.d1.Text = DateTime.Today.ToString
        Me.d2.Text = DateTime.Today.ToString
    End Sub

    Private Sub Etat_ventes_par_zoneDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Etat_ventes_par_zoneDataGridView.DataError

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        Dim v1 As Date = Me.d1.Text
        Dim v2 As Date = Me.d2.Text
        Me.code_mp = Me.ModeComboBox.SelectedValue
        Me.Liste_reglements_clientTableAdapter.Fill(Me.Tresorerie_DataSet.Liste_reglements_client, v1, v2)
        ' With no mode selected, the binding source keeps whatever filter it already had.
        If Me.ModeComboBox.SelectedIndex <> -1 Then
            Liste_reglements_clientBindingSource.Filter = "idf_mp ='" & Me.code_mp.ToString & "'"
        End If
        Dim tot_lignes As Decimal = 0
        Dim i As Integer = 0
        ' The sum walks the binding source, so it counts only rows that pass the current filter,
        ' and it leaves the current row on the last one; amounts 100.5 and 20 show 120.50.
        For i = 0 To Me.Liste_reglements_clientBindingSource.Count - 1
            Me.Liste_reglements_clientBindingSource.Position = i
            tot_lignes += Me.Liste_reglements_clientBindingSource.Current("montant")
        Next
        Me.tot_gener.Text = FormatNumber(tot_lignes, 2)
    End Sub
    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged
        If Me.ModeComboBox.SelectedIndex <> -1 Then
            Dim str1 As String = EchapperLike(Me.RechTextBox.Text)
            ' Doubling quotes keeps a name containing an apostrophe inside the filter literal, and
            ' the % on each side matches the text anywhere in nom_client.
            str1 = "%" & str1.Replace("'", "''") & "%"
            Me.Liste_reglements_clientBindingSource.Filter = "nom_client like'" & str1 & "'AND idf_mp = '" & Me.code_mp.ToString & "'"
        Else
            Dim str As String = EchapperLike(Me.RechTextBox.Text)
            str = "%" & str.Replace("'", "''") & "%"
            Me.Liste_reglements_clientBindingSource.Filter = "nom_client like'" & str & "'"
        End If
    End Sub

    ''' <summary>
    ''' Only the dates are checked before the other form opens.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        reglmt_client_Form.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        ' Twice, as in Load: the bound combo goes back to its first mode on the first -1, and the
        ' printed list would keep that mode.
        Me.ModeComboBox.SelectedIndex = -1
        Me.ModeComboBox.SelectedIndex = -1
        ' Removing the filter drops both the mode and the name search, so the total covers every
        ' row in the range.
        Me.Liste_reglements_clientBindingSource.RemoveFilter()
        Dim v1 As Date = Me.d1.Text
        Dim v2 As Date = Me.d2.Text
        Me.Liste_reglements_clientTableAdapter.Fill(Me.Tresorerie_DataSet.Liste_reglements_client, v1, v2)
        Dim tot_lignes As Decimal = 0
        Dim i As Integer = 0
        For i = 0 To Me.Liste_reglements_clientBindingSource.Count - 1
            Me.Liste_reglements_clientBindingSource.Position = i
            tot_lignes += Me.Liste_reglements_clientBindingSource.Current("montant")
        Next
        Me.tot_gener.Text = FormatNumber(tot_lignes, 2)
        ' Clearing the box raises RechTextBox_TextChanged, which sets a name filter again after
        ' the total has been computed.
        Me.RechTextBox.Text = ""
    End Sub

End Class
