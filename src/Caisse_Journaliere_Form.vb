''' <summary>
''' Shows the cash movements and balances of one account over a date period. On load, each table
''' adapter is pointed at Demmarage_Form.con, the account list is filled, and both dates are set to
''' today. It then runs the same refresh as the button: five tables are filled for the period and
''' account, grid rows are coloured, and the opening and net balances are computed into two text
''' boxes. The picture opens another form for the chosen account.
''' </summary>
Public Class Caisse_Journaliere_Form
    Private Sub Caisse_Journaliere_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every adapter must get the connection before any Fill, because the refresh at the end of
        ' Load fills all of them.
        Tot_recetteTableAdapter.Connection = Demmarage_Form.con
        Caisses_entrepriseTableAdapter.Connection = Demmarage_Form.con
        Caisses_entrepriseTableAdapter.Fill(Renvora2017DataSet.caisses_entreprise)
        Total_encaissementTableAdapter.Connection = Demmarage_Form.con
        Total_decaissementTableAdapter.Connection = Demmarage_Form.con
        Solde_init_par_compteTableAdapter.Connection = Demmarage_Form.con
        Solde_avant_dateTableAdapter.Connection = Demmarage_Form.con

        ' Today's date is always parseable, so the first refresh passes the IsDate check.
        d1.Text = CStr(Date.Today)
        d2.Text = CStr(Date.Today)
        ' Under Mono the list box has no selection yet during Load: the first account is chosen.
        If ComboBox1.SelectedIndex = -1 And ComboBox1.Items.Count > 0 Then ComboBox1.SelectedIndex = 0

        '' Remplir le DataGrid
        Call valider_Button_Click(sender, e)
    End Sub

    Private Sub Tot_recetteDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Tot_recetteDataGridView.DataError

    End Sub

    Private Sub valider_Button_Click(sender As Object, e As EventArgs) Handles valider_Button.Click
        ' Nothing is filled unless both boxes parse as dates.
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        Dim date11 As Date = CDate(d1.Text)  ''convertir en Date 
        Dim date22 As Date = CDate(d2.Text)  ''convertir en Date 
        ' If no account is selected, SelectedValue is Nothing and CInt turns it into 0.
        Dim Compte As Integer = CInt(ComboBox1.SelectedValue)

        Tot_recetteTableAdapter.Fill(Tresorerie_DataSet.tot_recette, date11, date22, Compte)
        ' This balance depends only on the start date and the account, not on d2.
        Solde_avant_dateTableAdapter.Fill(Tresorerie_DataSet.solde_avant_date, date11, Compte)
        Solde_init_par_compteTableAdapter.Fill(Tresorerie_DataSet.solde_init_par_compte, Compte)
        ' This adapter takes the account as text and before the dates, unlike the encaissement
        ' adapter.
        Total_decaissementTableAdapter.Fill(Tresorerie_DataSet.total_decaissement, CStr(Compte), date11, date22)
        Total_encaissementTableAdapter.Fill(Tresorerie_DataSet.total_encaissement, Compte, date11, date22)

        ' Grid row i is coloured from data row i, which assumes the grid shows tot_recette in the
        ' same order.
        For i = 0 To Tot_recetteBindingSource.Count - 1
            ''----------- traitement cas Encaissement
            If (Tresorerie_DataSet.tot_recette(i).Encais = 0) Then
                'afficher la ligne avec la couleur rouge
                Tot_recetteDataGridView.Rows(i).DefaultCellStyle.BackColor = Color.LightCoral
            Else
                Tot_recetteDataGridView.Rows(i).DefaultCellStyle.BackColor = Color.PaleTurquoise
            End If

        Next
        Dim soldeD = 0D ''decimal = 0
        Dim soldeA = 0D ''decimal = 0
        Dim sold_init = 0D ''decimal = 0
        Dim TotEnc = 0D ''decimal = 0
        Dim Totdec = 0D ''decimal = 0
        Dim soldef As Decimal

        ''Solde Initial par compte
        If (Solde_init_par_compteBindingSource.Count = 0) Then
            sold_init = 0
        Else
            ' Only the first row is read; an empty result counts as zero.
            sold_init = CDec(Tresorerie_DataSet.solde_init_par_compte(0).montant)
        End If
        ''Solde avant date
        If (Solde_avant_dateBindingSource.Count = 0) Then
            soldeA = 0
        Else
            soldeA = CDec(Tresorerie_DataSet.solde_avant_date(0).solde)
        End If

        ' These sums are read from row 0, and a null sum (no movements) counts as zero.
        If Tresorerie_DataSet.total_encaissement(0).Istot_encaissementNull Then
            TotEnc = 0
        Else
            TotEnc = CDec(Tresorerie_DataSet.total_encaissement(0).tot_encaissement)
        End If
        If Tresorerie_DataSet.total_decaissement(0).Istot_decaissementNull Then
            Totdec = 0
        Else
            Totdec = CDec(Tresorerie_DataSet.total_decaissement(0).tot_decaissement)
        End If

        ' Example: a balance before the date of 100 plus an initial balance of 50 gives an opening
        ' of 150; with 40 in and 30 out, the net shown is 160.00.
        solded = soldeA + sold_init
        soldef = solded + TotEnc
        recette_net_TextBox.Text = FormatNumber(Math.Round(soldef - Totdec, 2), 2)
        solde_init_TextBox.Text = FormatNumber(solded, 2)


    End Sub

    ''' <summary>
    ''' Selecting all lets a click retype the whole date.
    ''' </summary>
    Private Sub d1_Click(sender As Object, e As EventArgs) Handles d1.Click
        d1.SelectAll()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub

        ' The shared default form instance gets the account id before Show, so it is set when the
        ' form appears.
        With Etat_de_la_Caisse_Form
            .compte_id = CInt(ComboBox1.SelectedValue)
            .Show()
        End With

    End Sub
End Class
