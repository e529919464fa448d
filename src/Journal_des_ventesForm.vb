''' <summary>
''' Shows the sales journal for the period typed in d1 and d2, and optionally narrows it by the
''' document-code and payment-mode combos and by a client-name search. Every data adapter runs on
''' the shared connection Demmarage_Form.con. The journal fill also takes Demmarage_Form.ex. On load
''' the form fills the lookup tables and the current user, sets both dates to today and calls
''' OK_Button_Click to run the first query. OK_Button_Click and Button2_Click both refill the
''' journal and sum six columns of the visible rows into the total boxes. Button2_Click first clears
''' every filter. The row buttons pass the current row's mvt_idf to other forms.
''' </summary>
Public Class Journal_des_ventesForm

    Private Sub Journal_des_ventesForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' With constraints off, Fill can load journal rows without the dataset's keys and
        ' relations being checked.
        Me.DataSet_Eddition.EnforceConstraints = False

        Try
            ' Any exception from clearing the selection here is ignored. The same reset is
            ' repeated after the lookup tables are filled.
            Me.ComboBox.SelectedIndex = -1
            Me.modepmt_ComboBox.SelectedIndex = -1
        Catch ex As Exception

        End Try
        Me.Code_docTableAdapter.Connection = Demmarage_Form.con
        Me.Code_docTableAdapter.Fill(Me.DataSet_Divers.code_doc)
        Me.Journal_des_ventesTableAdapter1.Connection = Demmarage_Form.con

        Me.Un_utilisateurTableAdapter.Connection = Demmarage_Form.con
        ' Loads the row for pidf_user. The OK and Button2 handlers read its gerant flag through
        ' Un_utilisateurBindingSource.Current.
        Me.Un_utilisateurTableAdapter.Fill(Me.DataSet_tiers.un_utilisateur, Demmarage_Form.pidf_user)

        Me.Mode_pmtTableAdapter.Connection = Demmarage_Form.con
        Me.Mode_pmtTableAdapter.Fill(Me.Renvora2017DataSet.mode_pmt)

        ' Today's date becomes text in the current culture, which IsDate accepts, so the first
        ' query covers today's sales.
        Me.d1.Text = Date.Today
        Me.d2.Text = Date.Today

        Me.modepmt_ComboBox.SelectedIndex = -1
        Me.ComboBox.SelectedIndex = -1
        ' Neither combo shows a choice until one is picked.
        Me.modepmt_ComboBox.Text = ""
        Me.ComboBox.Text = ""
        ' The click handler is called directly so the journal and totals are loaded without a user
        ' click.
        Me.OK_Button_Click(sender, e)
    End Sub

    ''' <summary>
    ''' An empty handler stops the grid from showing its default error dialog when a cell value
    ''' cannot be displayed.
    ''' </summary>
    Private Sub Journal_des_ventesDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Journal_des_ventesDataGridView.DataError

    End Sub

    Private Sub d1_Click(sender As System.Object, e As System.EventArgs) Handles d1.Click
        ' Selecting the whole text lets a new date be typed over the old one.
        d1.SelectAll()
    End Sub

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim tot_vente As Decimal
        Dim tva As Decimal

        Dim t As Decimal

        Dim mdc As Decimal
        Dim benefice As Decimal
        Dim d, e1 As Date
        Dim timbre As Decimal
        ' Non-managers lose the profit box, its label and grid column 9. Nothing here sets them
        ' visible again.
        If Un_utilisateurBindingSource.Current("gerant") = False Then
            beneficeTextBox.Visible = False
            Label9.Visible = False
            Journal_des_ventesDataGridView.Columns(9).Visible = False
        End If

        mdc = 0
        t = 0
        tva = 0
        tot_vente = 0
        benefice = 0
        timbre = 0
        ' OrElse stops before the Date conversions below, which would throw on text that is not a
        ' date.
        If Not IsDate(d1.Text) OrElse Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        d = d1.Text
        e1 = d2.Text
        ' The fill replaces the rows for the d to e1 range and ex. If neither combo is selected,
        ' the Filter below is left unchanged, so an earlier search filter still applies.
        Journal_des_ventesTableAdapter1.Fill(Me.DataSet_Eddition.journal_des_ventes, d, e1, Demmarage_Form.ex)


        ' code docu 
        Dim r As String

        If ComboBox.SelectedIndex <> -1 Then
            r = ComboBox.SelectedValue.ToString
            If modepmt_ComboBox.SelectedIndex <> -1 Then
                ' For example, code "FA" and mode 2 give the filter code_doc ='FA' AND idf_mp =
                ' '2'. Both values are compared as quoted strings.
                JournaldesventesBindingSource.Filter = "code_doc ='" & r & "' AND idf_mp = '" & modepmt_ComboBox.SelectedValue.ToString & "'"
            Else
                JournaldesventesBindingSource.Filter = "code_doc ='" & r & "'"
            End If
        ElseIf modepmt_ComboBox.SelectedIndex <> -1 Then
            JournaldesventesBindingSource.Filter = "idf_mp = '" & modepmt_ComboBox.SelectedValue.ToString & "'"
        End If

        ' The row buttons and the print button are enabled only while the filtered view has rows.
        If JournaldesventesBindingSource.Count = 0 Then
            Button1.Enabled = False
            BL_Boutton.Enabled = False
            Imp_jour_des_ventes.Enabled = False

        Else
            Button1.Enabled = True
            BL_Boutton.Enabled = True
            Imp_jour_des_ventes.Enabled = True
        End If
        ' Count is never negative, so the totals are always rewritten. With no rows, each box
        ' shows 0.00.
        If JournaldesventesBindingSource.Count < 0 Then

        Else
            ' Moving Position makes Current each visible row in turn, in filter and sort order.
            ' The last row is left current. For example, tot_vente values of 100 and 50.5 give t =
            ' 150.5, shown as 150.50.
            For i = 0 To JournaldesventesBindingSource.Count - 1
                JournaldesventesBindingSource.Position = i
                t += JournaldesventesBindingSource.Current("tot_vente")
                tva += JournaldesventesBindingSource.Current("l_tva_vente")
                ' Note the mapping: net_vente feeds the TTC box, while tot_vente above feeds the
                ' HT box.
                tot_vente += JournaldesventesBindingSource.Current("net_vente")
                mdc += JournaldesventesBindingSource.Current("montant_remise")
                benefice += JournaldesventesBindingSource.Current("benefice")
                timbre += JournaldesventesBindingSource.Current("montant_timbre")
            Next
            Total_HT.Text = FormatNumber(t, 2)
            tot_ttc.Text = FormatNumber(tot_vente, 2)
            tot_tva.Text = FormatNumber(tva, 2)
            RemiseTextBox.Text = FormatNumber(mdc, 2)
            beneficeTextBox.Text = FormatNumber(benefice, 2)
            TimbreTextBox.Text = FormatNumber(timbre, 2)

            If JournaldesventesBindingSource.Count = 0 Then

                BL_Boutton.Enabled = False
                Imp_jour_des_ventes.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' The whole filter is rebuilt on each keystroke from the search text plus whichever combos are
    ''' selected. Typing "ab" alone gives client like'%ab%'. The totals are not recomputed here.
    ''' </summary>
    Private Sub RechTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RechTextBox.TextChanged
        Dim p As String
        If ComboBox.SelectedIndex <> -1 Then
            ' Doubled quotes and bracketed * % [ ] keep the filter valid, e.g. O'Neil gives O''Neil; the
            ' % wrapping matches the text anywhere in the client name.
            p = EchapperLike(RechTextBox.Text).Replace("'", "''")
            p = "%" & p & "%"
            If modepmt_ComboBox.SelectedIndex <> -1 Then
                JournaldesventesBindingSource.Filter = "client like'" & p & "' AND code_doc ='" & ComboBox.SelectedValue.ToString & "' AND idf_mp = '" & modepmt_ComboBox.SelectedValue.ToString & "'"
            Else
                JournaldesventesBindingSource.Filter = "client like'" & p & "' AND code_doc ='" & ComboBox.SelectedValue.ToString & "'"
            End If
        Else
            Dim j As String
            j = EchapperLike(RechTextBox.Text).Replace("'", "''")
            j = "%" & j & "%"
            If modepmt_ComboBox.SelectedIndex <> -1 Then
                JournaldesventesBindingSource.Filter = "client like'" & j & "' AND idf_mp = '" & modepmt_ComboBox.SelectedValue.ToString & "'"
            Else
                JournaldesventesBindingSource.Filter = "client like'" & j & "'"
            End If
        End If

    End Sub

    ''' <summary>
    ''' The current row's mvt_idf is handed to the delivery-note form's default instance, which
    ''' opens modally.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BL_Boutton.Click
        ' Needs a current row; the search filter can leave none while the button stays enabled.
        If JournaldesventesBindingSource.Current Is Nothing Then Exit Sub
        Bon_Livraison_Form.pmov = JournaldesventesBindingSource.Current("mvt_idf")
        Bon_Livraison_Form.ShowDialog()


    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If JournaldesventesBindingSource.Current Is Nothing Then Exit Sub
        ' Show is non-modal, so repeated clicks reuse the same default instance with the latest
        ' mvt_idf.
        Bon_detail_Form.pmov = JournaldesventesBindingSource.Current("mvt_idf")
        Bon_detail_Form.Show()


    End Sub

    Private Sub Imp_jour_des_ventes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Imp_jour_des_ventes.Click
        ' Or evaluates both IsDate calls, which is harmless here. The report form receives no
        ' values from this handler.
        If Not IsDate(d1.Text) Or Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub

        jour_vente_Form.Show()

    End Sub

    ''' <summary>
    ''' Resets both combos and the filter, refills the journal for the period and recomputes the
    ''' totals over every row. It finishes by clearing the search box.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim tot_vente As Decimal
        Dim tva As Decimal

        Dim t As Decimal
        Dim mdc As Decimal
        Dim benefice As Decimal
        Dim d, e1 As Date
        Dim timbre As Decimal

        If Un_utilisateurBindingSource.Current("gerant") = False Then
            beneficeTextBox.Visible = False
            Label9.Visible = False
            Journal_des_ventesDataGridView.Columns(9).Visible = False
        End If

        ComboBox.SelectedIndex = -1
        modepmt_ComboBox.SelectedIndex = -1
        JournaldesventesBindingSource.RemoveFilter()
        ComboBox.SelectedIndex = -1
        modepmt_ComboBox.SelectedIndex = -1
        JournaldesventesBindingSource.RemoveFilter()

        mdc = 0
        t = 0
        tva = 0
        tot_vente = 0
        benefice = 0
        timbre = 0
        If Not IsDate(d1.Text) OrElse Not IsDate(d2.Text) Then MsgBox("Veuillez saisir la période (Du / Au) !") : Exit Sub
        d = d1.Text
        e1 = d2.Text
        Journal_des_ventesTableAdapter1.Fill(Me.DataSet_Eddition.journal_des_ventes, d, e1, Demmarage_Form.ex)

        If JournaldesventesBindingSource.Count = 0 Then
            Button1.Enabled = False
            BL_Boutton.Enabled = False
            Imp_jour_des_ventes.Enabled = False

        Else
            Button1.Enabled = True
            BL_Boutton.Enabled = True
            Imp_jour_des_ventes.Enabled = True
        End If

        If JournaldesventesBindingSource.Count < 0 Then

        Else
            For i = 0 To JournaldesventesBindingSource.Count - 1
                JournaldesventesBindingSource.Position = i
                t += JournaldesventesBindingSource.Current("tot_vente")
                tva += JournaldesventesBindingSource.Current("l_tva_vente")
                tot_vente += JournaldesventesBindingSource.Current("net_vente")
                mdc += JournaldesventesBindingSource.Current("montant_remise")
                benefice += JournaldesventesBindingSource.Current("benefice")
                timbre += JournaldesventesBindingSource.Current("montant_timbre")
            Next
            Total_HT.Text = FormatNumber(t, 2)
            tot_ttc.Text = FormatNumber(tot_vente, 2)
            tot_tva.Text = FormatNumber(tva, 2)
            RemiseTextBox.Text = FormatNumber(mdc, 2)
            beneficeTextBox.Text = FormatNumber(benefice, 2)
            TimbreTextBox.Text = FormatNumber(timbre, 2)

            If JournaldesventesBindingSource.Count = 0 Then

                BL_Boutton.Enabled = False
                Imp_jour_des_ventes.Enabled = False
            End If
            ' Clearing the text fires RechTextBox_TextChanged. With both combos cleared, that
            ' handler sets the filter to client like'%%'.
            RechTextBox.Text = ""
        End If
    End Sub

End Class
