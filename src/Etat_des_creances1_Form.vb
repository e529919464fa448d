' Loads the receivables, totals and client tables through the connection held by Demmarage_Form,
' adds computed columns, and starts the grid with only nonzero final balances. The search box and
' Test_CheckBox together rebuild the binding source filter. The selected row's idf_client is
' passed to the client sheet form, from either the button or a double-click.
Imports System.Data.OleDb
Public Class Etat_des_creances1_Form

    Private Sub Etat_des_creances1_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '''''''''''''''Definir le chemin de connexion avec la Base de données'''''''''''''
        Me.Etat_des_creances_globalTableAdapter.Connection = Demmarage_Form.con
        ' Each adapter gets its connection assigned before its Fill, so every fill reads through
        ' that shared connection.
        Me.Etat_des_creances_globalTableAdapter.Fill(Me.Tresorerie_DataSet.Etat_des_creances_global)
        Me.Total_des_creancesTableAdapter.Connection = Demmarage_Form.con
        Me.Total_des_creancesTableAdapter.Fill(Me.Tresorerie_DataSet.total_des_creances)
        Me.ClientTableAdapter.Connection = Demmarage_Form.con
        Me.ClientTableAdapter.Fill(Me.Renvora2017DataSet.client)

        ' Computed per row and kept current as values change, e.g. solde_final 500 and dettes 200
        ' give libre 300.
        Me.Tresorerie_DataSet.Etat_des_creances_global.libreColumn.Expression = "solde_final - dettes"

        Me.Renvora2017DataSet.Mouvements_Detail.montant_htColumn.Expression = "nbr_carton  * Prix_Vente "
        ' Initial view hides rows whose final balance is zero.
        Etat_des_creances_globalBindingSource.Filter = "solde_final <>'0'"

    End Sub

    ''' <summary>
    ''' Having a handler, even an empty one, stops the grid from showing its default data-error
    ''' dialog.
    ''' </summary>
    Private Sub Etat_des_creances1_globalDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Etat_des_creances_globalDataGridView.DataError

    End Sub

#Region "Les 3 Modules de recherche"

    Private Sub RechTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechTextBox.TextChanged
        Dim rech As String
        ' Quotes are doubled so the text stays inside the quoted filter literal, and the
        ' surrounding % makes a contains match on nom_client.
        rech = Replace(EchapperLike(Me.RechTextBox.Text), "'", "''")
        rech = "%" + rech + "%"
        ' This replaces the whole filter; the zero-balance filter is kept while the box is unchecked.
        If Test_CheckBox.Checked = True Then
            Me.Etat_des_creances_globalBindingSource.Filter = "nom_client like'" + rech + "'"
        Else
            Me.Etat_des_creances_globalBindingSource.Filter = "solde_final <>'0' AND nom_client like'" + rech + "'"
        End If

    End Sub

    Private Sub Test_CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Test_CheckBox.CheckedChanged

        ' With search text, the search handler rebuilds the whole filter. Otherwise a checked box
        ' shows all rows and an unchecked box restores the zero-balance filter.
        If RechTextBox.Text <> "" Then
            RechTextBox_TextChanged(sender, e)
        ElseIf Test_CheckBox.Checked = True Then

            Etat_des_creances_globalBindingSource.RemoveFilter()

        Else
            Etat_des_creances_globalBindingSource.Filter = "solde_final <>'0'"
        End If

    End Sub
#End Region

    Private Sub BouttonImprimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BouttonImprimer.Click

        Etat_Creances1_Form.Show()
    End Sub

    Private Sub etat_creances_boutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles etat_creances_boutton.Click
        'Fiche client
        Dim x As Integer
        ' Nothing to open when the list is empty or has no current row.
        If Etat_des_creances_globalBindingSource.Current Is Nothing Then Exit Sub
        x = Etat_des_creances_globalBindingSource.Current("idf_client")

        With Fiche_credir_client_Form
            ' The client id is set before Show so the form has it when it opens.
            .cli = x
            .Show()
        End With

    End Sub

    Private Sub Etat_des_creances_globalDataGridView_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles Etat_des_creances_globalDataGridView.DoubleClick
        etat_creances_boutton_Click(sender, e)
    End Sub
End Class
