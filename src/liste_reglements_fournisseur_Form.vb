''' <summary>
''' Lists supplier payments dated between the two dates in d1 and d2. The list can be narrowed to
''' one payment mode chosen in ModeComboBox, or to supplier names containing the search text, and
''' tot_gener shows the sum of "montant" over the visible rows. Load points both table adapters at
''' Demmarage_Form.con before any Fill, then runs Button1_Click. Button1 reloads and applies the
''' mode, the search box rebuilds the filter from name and mode, and Button3 drops both filters
''' before reloading and totalling.
''' </summary>
Public Class liste_reglements_fournisseur_Form
    ''' <summary>
    ''' Holds the mode combo's SelectedValue from the last Button1 click and is read only there.
    ''' </summary>
    Dim code As String = ""
    Private Sub liste_reglements_fournisseur_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ModeComboBox.SelectedIndex = -1
        Catch ex As Exception

        End Try
        ' Each adapter needs its connection set before it fills, so the connections are assigned
        ' first.
        Me.Mode_pmtTableAdapter.Connection = Demmarage_Form.con
        Me.Mode_pmtTableAdapter.Fill(Me.Renvora2017DataSet.mode_pmt)

        Me.Liste_reglements_FournisseurTableAdapter.Connection = Demmarage_Form.con

        ModeComboBox.SelectedIndex = -1
        ModeComboBox.SelectedIndex = -1
        ' The combo shows no mode until one is picked.
        ModeComboBox.Text = ""

        ' Both bounds default to today, so the first list shows only today's payments.
        Me.d1.Text = Date.Today.ToString
        Me.d2.Text = Date.Today.ToString
        Button1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Handling DataError, even with an empty body, keeps the grid from showing its default error
    ''' dialog for values it cannot display.
    ''' </summary>
    Private Sub Liste_reglements_FournisseurDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Liste_reglements_FournisseurDataGridView.DataError

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dat1, dat2 As Date
        ' The date check comes first so the CDate calls below cannot fail on bad text.
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        dat1 = CDate(d1.Text)
        dat2 = CDate(d2.Text)
        ' Fill does not clear the binding source filter, so with no mode chosen an earlier name or
        ' mode filter still applies.
        Me.Liste_reglements_FournisseurTableAdapter.Fill(Me.Tresorerie_DataSet.liste_reglements_Fournisseur, dat1, dat2)
        Dim n As Integer
        Dim totauxgener As Decimal = 0
        n = 0
        code = ModeComboBox.SelectedValue
        If (ModeComboBox.SelectedIndex <> -1) Then
            Me.Liste_reglements_FournisseurBindingSource.Filter = "idf_mp ='" & code.ToString & "'"
        End If
        ' Only rows that pass the filter are visited, so the total matches the grid. For rows of
        ' 100, 250.5 and 49.5 the total is 400, shown as "400.00".
        For n = 0 To Liste_reglements_FournisseurBindingSource.Count - 1
            Liste_reglements_FournisseurBindingSource.Position = n
            totauxgener += Liste_reglements_FournisseurBindingSource.Current("montant")
        Next
        Me.tot_gener.Text = FormatNumber(totauxgener, 2)

    End Sub

    Private Sub RechTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechTextBox.TextChanged

        If ModeComboBox.SelectedIndex <> -1 Then
            Dim rech As String
            rech = RechTextBox.Text
            ' Doubling each quote keeps an apostrophe in the search text inside the quoted
            ' literal. Empty text gives "%%", which matches every name.
            rech = ("%" + EchapperLike(rech).Replace("'", "''") + "%")
            ' The whole filter is replaced on each keystroke, so the mode condition is added again
            ' here.
            Me.Liste_reglements_FournisseurBindingSource.Filter = "nom_four like'" & rech & "' AND idf_mp = '" & ModeComboBox.SelectedValue.ToString & "'"
        Else
            Dim rech As String
            rech = RechTextBox.Text
            rech = ("%" + EchapperLike(rech).Replace("'", "''") + "%")
            Me.Liste_reglements_FournisseurBindingSource.Filter = "nom_four like'" & rech & "'"
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        Reglmt_Four_Form.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        ' Twice, as in Load: the bound combo goes back to its first mode on the first -1, and the
        ' printed list would keep that mode.
        Me.ModeComboBox.SelectedIndex = -1
        Me.ModeComboBox.SelectedIndex = -1

        ' The total below covers every payment in the date range.
        Me.Liste_reglements_FournisseurBindingSource.RemoveFilter()
        Dim dat1, dat2 As Date
        dat1 = CDate(d1.Text)
        dat2 = CDate(d2.Text)
        Me.Liste_reglements_FournisseurTableAdapter.Fill(Me.Tresorerie_DataSet.liste_reglements_Fournisseur, dat1, dat2)
        Dim n As Integer
        Dim totauxgener As Decimal = 0
        n = 0
        For n = 0 To Liste_reglements_FournisseurBindingSource.Count - 1
            Liste_reglements_FournisseurBindingSource.Position = n
            totauxgener += Liste_reglements_FournisseurBindingSource.Current("montant")
        Next
        Me.tot_gener.Text = FormatNumber(totauxgener, 2)

        ' Clearing the box raises TextChanged, which sets a "%%" name filter once the total is
        ' already shown.
        Me.RechTextBox.Text = ""

    End Sub
End Class
