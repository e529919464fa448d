''' <summary>
''' Loads receivables data through three table adapters that share Demmarage_Form's connection, then
''' shows the rows in a grid filtered through one binding source. The search box and the checkbox
''' both rewrite that single Filter string, so the checkbox handler re-runs the search whenever text
''' is present. A button or a double-click on a row opens the client credit form for that row's
''' idf_client.
''' </summary>
Public Class Etat_des_creances_Form

    Private Sub Etat_des_creances_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter takes the shared connection before its Fill, so all three queries run on
        ' Demmarage_Form.con.
        Etat_des_creances_globalTableAdapter.Connection = Demmarage_Form.con
        Etat_des_creances_globalTableAdapter.Fill(Me.Tresorerie_DataSet.Etat_des_creances_global)
        Total_des_creancesTableAdapter.Connection = Demmarage_Form.con
        Total_des_creancesTableAdapter.Fill(Me.Tresorerie_DataSet.total_des_creances)
        ClientTableAdapter.Connection = Demmarage_Form.con
        ClientTableAdapter.Fill(Me.Renvora2017DataSet.client)
        'cette procedure nous sert à filtrer le dataGridView et nous donner uniquement les lignes qui contient un solde final<>0
        Etat_des_creances_globalBindingSource.Filter = "solde_final <>'0'"

    End Sub

    ''' <summary>
    ''' An empty handler still stops the grid from showing its default error dialog.
    ''' </summary>
    Private Sub Etat_des_creances_globalDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Etat_des_creances_globalDataGridView.DataError

    End Sub

    Private Sub RechTextBox_TextChanged(sender As Object, e As EventArgs) Handles RechTextBox.TextChanged


        Dim recherche As String = RechTextBox.Text
        ' Quotes are doubled before the % wildcards are added, so a name like O'Neil stays inside
        ' the filter's string literal.
        recherche = "%" & EchapperLike(recherche.Replace("'", "''")) & "%"

        ' While the box is unchecked, rows with a zero balance stay hidden during a search.
        recherche = "(nom_client like'" & recherche & "'or code_client like '" & recherche & "')"
        If Test_CheckBox.Checked = False Then recherche = "solde_final <>'0' and " & recherche
        Etat_des_creances_globalBindingSource.Filter = recherche

    End Sub

    Private Sub Test_CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Test_CheckBox.CheckedChanged
        ' With an empty search, checked shows every row and unchecked restores the load-time
        ' filter.
        If RechTextBox.Text <> "" Then
            RechTextBox_TextChanged(sender, e)
        ElseIf Test_CheckBox.Checked = True Then

            Etat_des_creances_globalBindingSource.RemoveFilter()

        Else

            Etat_des_creances_globalBindingSource.Filter = "solde_final <>'0'"

        End If
    End Sub

    Private Sub BouttonImprimer_Click(sender As Object, e As EventArgs) Handles BouttonImprimer.Click
        Etat_Creances_Form.Show()
    End Sub

    Private Sub etat_creances_boutton_Click(sender As Object, e As EventArgs) Handles etat_creances_boutton.Click

        Dim Lig_act As Object = Etat_des_creances_globalBindingSource.Current
        ' Current is Nothing when the filter leaves no rows.
        If Lig_act Is Nothing Then Exit Sub

        Dim id_cli As Integer = Lig_act("idf_client")
        With Fiche_credir_client_Form
            .cli = id_cli
            .Show()
        End With

    End Sub

    Private Sub Etat_des_creances_globalDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles Etat_des_creances_globalDataGridView.DoubleClick
        etat_creances_boutton_Click(sender, e)
    End Sub
End Class
