''' <summary>
''' Builds and shows the delivery note for one movement, identified by pmov, whose total is also
''' written in words into the report parameter p1. On load, every table adapter is pointed at the
''' shared connection Demmarage_Form.con and the data sets are filled. The footer row in Pied_BL is
''' then created, or recomputed for a note dated today, from three sources: the client's receivables
''' balance, the movement's net sale total and the day's payment. Which balance formula applies
''' depends on the preferences flag format_zero and the client's exoneration_tva flag. The report
''' viewer is refreshed only after that footer is saved and reloaded.
''' </summary>
Public Class Bon_Livraison_Form

    ''' <summary>
    ''' Movement key that filters every movement-based query in Load, so the caller must set it
    ''' before the form loads. It stays -1 until then.
    ''' </summary>
    Public pmov As Integer = -1

    Private Sub Bon_Livraison_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter must receive the shared connection before its Fill runs, since Fill opens
        ' that connection to query.
        Me.ClientTableAdapter.Connection = Demmarage_Form.con
        Me.ClientTableAdapter.Fill(Me.Renvora2017DataSet.client)
        Me.PreferencesTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)

        Me.Etat_des_creancesTableAdapter.Connection = Demmarage_Form.con
        Me.versement_journalierTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Connection = Demmarage_Form.con
        Me.Pied_BLTableAdapter.Connection = Demmarage_Form.con
        Me.sociteTableAdapter.Fill(Me.DataSet_Eddition.socite)
        '-------- Remplissage tableadaptateur Pied BL et connexion---------
        Me.Pied_BLTableAdapter.Fill(Me.Renvora2017DataSet.Pied_BL, pmov)
        Me.Mouvements_rapportTableAdapter.Connection = Demmarage_Form.con
        ' The rapport query is filtered by both the movement and Demmarage_Form.ex. Its current
        ' row supplies idf_client and date_bon for everything below.
        Me.Mouvements_rapportTableAdapter.Fill(Me.DataSet_Eddition.Mouvements_rapport, pmov, Demmarage_Form.ex)
        ' Only payments dated today for this movement are loaded, so the payment used as vers_jour
        ' is always today's.
        Me.versement_journalierTableAdapter.Fill(Me.Tresorerie_DataSet.versement_journalier, Date.Today, pmov)
        Me.Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, pmov)
        ' Receivables are loaded per client. They can only be fetched when the movement row
        ' exists, because the client key comes from that row.
        If Me.Mouvements_rapportBindingSource.Position <> -1 Then Me.Etat_des_creancesTableAdapter.Fill(Me.Tresorerie_DataSet.Etat_des_creances, Me.Mouvements_rapportBindingSource.Current("idf_client"))


        ' Without a movement row there is no client to balance against. Leaving here skips the
        ' footer and also the report refresh at the end.
        If Me.Mouvements_rapportBindingSource.Position = -1 Then
            Exit Sub

        End If

        Me.Etat_des_creancesTableAdapter.Fill(Me.Tresorerie_DataSet.Etat_des_creances, Me.Mouvements_rapportBindingSource.Current("idf_client"))


        Dim ligne1 As Integer
        Dim ligne2 As Integer
        Dim code As Integer

        ' The client key is kept in an Integer so Find can match it against the client table's
        ' idf_client column.
        code = Me.Mouvements_rapportBindingSource.Current("idf_client")

        ligne1 = Me.ClientBindingSource.Find("idf_client", code)

        ' Moving the client cursor to the matching row makes
        ' ClientBindingSource.Current("exoneration_tva") refer to this note's client in the branch
        ' tests below.
        Me.ClientBindingSource.Position = ligne1

        ' The first branch ignores the client's exoneration flag. It uses the full solde_final,
        ' with no deduction of dettes.
        If PreferencesBindingSource.Current("format_zero") = False Then
            ' An empty footer means the note has never been finalized. A new row is built from
            ' column defaults and saved.
            If Me.Pied_BLBindingSource.Count = 0 Then

                With Me.Renvora2017DataSet.Pied_BL

                    ' The values are set as column DefaultValue so that AddNew creates the row
                    ' already filled. The defaults stay on the table after this method returns.
                    .mvt_idfColumn.DefaultValue = pmov

                    ' With no payment today, vers_jour defaults to 0 rather than reading Current
                    ' from an empty source.
                    If versement_journalierBindingSource.Count = 0 Then

                        .vers_jourColumn.DefaultValue = 0
                    Else

                        .vers_jourColumn.DefaultValue = Me.versement_journalierBindingSource.Current("montant")

                    End If

                    ' ancien_solde is solde_final minus this note's sale plus today's payment. It
                    ' works back from the balance after the sale to the balance before it.
                    ' Example: solde_final 5000, net_vente 1200, vers_jour 300 gives 5000 - 1200 +
                    ' 300 = 4100.
                    If Me.Etat_des_creancesBindingSource.Current("solde_final") -
                        Me.Mouvement_toatl_busBindingSource.Current("net_vente") + .vers_jourColumn.DefaultValue = 0 Then

                        .ancien_soldeColumn.DefaultValue = 0

                    Else

                        .ancien_soldeColumn.DefaultValue = Me.Etat_des_creancesBindingSource.Current("solde_final") -
                            Me.Mouvement_toatl_busBindingSource.Current("net_vente") + .vers_jourColumn.DefaultValue

                    End If

                    ' total_vente is the movement's net sale. nouveau_solde is the client's
                    ' current balance, so in the example it stays 5000.
                    .total_venteColumn.DefaultValue = Me.Mouvement_toatl_busBindingSource.Current("net_vente")
                    .nouveau_soldeColumn.DefaultValue = Me.Etat_des_creancesBindingSource.Current("solde_final")
                End With
                Try
                    ' Any error raised by AddNew is swallowed here, and the save below is still
                    ' attempted.
                    Me.Pied_BLBindingSource.AddNew()

                Catch ex As Exception

                End Try

                Try
                    ' Validate pushes pending control edits and EndEdit commits the new row.
                    ' Update can write the row to the database only after both have run.
                    Me.Validate()
                    Me.Pied_BLBindingSource.EndEdit()
                    Me.Pied_BLTableAdapter.Update(Me.Renvora2017DataSet.Pied_BL)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ' The position is captured before the refill, because Fill reloads the table and
                ' resets the cursor. The line below puts it back.
                ligne2 = Me.Pied_BLBindingSource.Position

                ' Refilling pulls the saved row back from the database, so the report shows the
                ' stored values, including any generated by the database.
                Me.Pied_BLTableAdapter.Fill(Me.Renvora2017DataSet.Pied_BL, pmov)

                Me.Pied_BLBindingSource.Position = ligne2

            ElseIf (Me.Pied_BLBindingSource.Count = 1) And Me.Mouvements_rapportBindingSource.Current("date_bon") = Date.Today Then

                ' An existing footer is recomputed only when it is the only row and the note is
                ' dated today. Older notes keep their stored figures, so later payments and
                ' balances do not rewrite them.
                If versement_journalierBindingSource.Count = 0 Then

                    Me.Pied_BLBindingSource.Current("vers_jour") = 0
                Else

                    Me.Pied_BLBindingSource.Current("vers_jour") = Me.versement_journalierBindingSource.Current("montant")

                End If

                ' The recomputation uses the vers_jour just written to the current footer row, not
                ' the column default, so it reflects today's payment.
                If Me.Etat_des_creancesBindingSource.Current("solde_final") -
                    Me.Mouvement_toatl_busBindingSource.Current("net_vente") + Me.Pied_BLBindingSource.Current("vers_jour") = 0 Then

                    Me.Pied_BLBindingSource.Current("ancien_solde") = 0

                Else

                    Me.Pied_BLBindingSource.Current("ancien_solde") = Me.Etat_des_creancesBindingSource.Current("solde_final") -
                        Me.Mouvement_toatl_busBindingSource.Current("net_vente") + Me.Pied_BLBindingSource.Current("vers_jour")

                End If


                ' Both totals are overwritten in place on the current row. The save below then
                ' persists the whole edited row.
                Me.Pied_BLBindingSource.Current("total_vente") = Me.Mouvement_toatl_busBindingSource.Current("net_vente")

                Me.Pied_BLBindingSource.Current("nouveau_solde") = Me.Etat_des_creancesBindingSource.Current("solde_final")

                'Sauvegarde
                Try
                    Me.Validate()
                    Me.Pied_BLBindingSource.EndEdit()
                    Me.Pied_BLTableAdapter.Update(Me.Renvora2017DataSet.Pied_BL)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ligne2 = Me.Pied_BLBindingSource.Position

                Me.Pied_BLTableAdapter.Fill(Me.Renvora2017DataSet.Pied_BL, pmov)

                Me.Pied_BLBindingSource.Position = ligne2

            End If
        ElseIf PreferencesBindingSource.Current("format_zero") = True And ClientBindingSource.Current("exoneration_tva") = True Then

            ' This branch applies when format_zero is on and the client is exonerated. It deducts
            ' dettes from solde_final in every balance it derives.
            If Me.Pied_BLBindingSource.Count = 0 Then

                With Me.Renvora2017DataSet.Pied_BL

                    .mvt_idfColumn.DefaultValue = pmov

                    If versement_journalierBindingSource.Count = 0 Then

                        .vers_jourColumn.DefaultValue = 0
                    Else

                        .vers_jourColumn.DefaultValue = Me.versement_journalierBindingSource.Current("montant")

                    End If

                    ' Example: solde_final 5000, dettes 800, net_vente 1200, vers_jour 300 gives
                    ' ancien_solde 5000 - 800 - 1200 + 300 = 3300.
                    If Me.Etat_des_creancesBindingSource.Current("solde_final") - Me.Etat_des_creancesBindingSource.Current("dettes") -
                        Me.Mouvement_toatl_busBindingSource.Current("net_vente") + .vers_jourColumn.DefaultValue = 0 Then

                        .ancien_soldeColumn.DefaultValue = 0

                    Else

                        .ancien_soldeColumn.DefaultValue = Me.Etat_des_creancesBindingSource.Current("solde_final") - Me.Etat_des_creancesBindingSource.Current("dettes") -
                            Me.Mouvement_toatl_busBindingSource.Current("net_vente") + .vers_jourColumn.DefaultValue

                    End If

                    .total_venteColumn.DefaultValue = Me.Mouvement_toatl_busBindingSource.Current("net_vente")
                    ' nouveau_solde is solde_final less dettes, so in the example it is 4200
                    ' rather than 5000.
                    .nouveau_soldeColumn.DefaultValue = Me.Etat_des_creancesBindingSource.Current("solde_final") - Me.Etat_des_creancesBindingSource.Current("dettes")
                End With
                Try
                    Me.Pied_BLBindingSource.AddNew()

                Catch ex As Exception

                End Try

                Try
                    Me.Validate()
                    Me.Pied_BLBindingSource.EndEdit()
                    Me.Pied_BLTableAdapter.Update(Me.Renvora2017DataSet.Pied_BL)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ligne2 = Me.Pied_BLBindingSource.Position

                Me.Pied_BLTableAdapter.Fill(Me.Renvora2017DataSet.Pied_BL, pmov)

                Me.Pied_BLBindingSource.Position = ligne2
            ElseIf Me.Pied_BLBindingSource.Count = 1 And Me.Mouvements_rapportBindingSource.Current("date_bon") = Date.Today Then

                If versement_journalierBindingSource.Count = 0 Then

                    Me.Pied_BLBindingSource.Current("vers_jour") = 0
                Else

                    Me.Pied_BLBindingSource.Current("vers_jour") = Me.versement_journalierBindingSource.Current("montant")

                End If

                ' Same deduction of dettes as for a new footer, recomputed on the existing row of
                ' a note dated today.
                If Me.Etat_des_creancesBindingSource.Current("solde_final") - Me.Etat_des_creancesBindingSource.Current("dettes") -
                    Me.Mouvement_toatl_busBindingSource.Current("net_vente") + Me.Pied_BLBindingSource.Current("vers_jour") = 0 Then

                    Me.Pied_BLBindingSource.Current("ancien_solde") = 0

                Else

                    Me.Pied_BLBindingSource.Current("ancien_solde") = Me.Etat_des_creancesBindingSource.Current("solde_final") - Me.Etat_des_creancesBindingSource.Current("dettes") -
                        Me.Mouvement_toatl_busBindingSource.Current("net_vente") + Me.Pied_BLBindingSource.Current("vers_jour")

                End If


                Me.Pied_BLBindingSource.Current("total_vente") = Me.Mouvement_toatl_busBindingSource.Current("net_vente")

                ' Stores the reduced balance, which keeps this row consistent with the
                ' ancien_solde computed just above.
                Me.Pied_BLBindingSource.Current("nouveau_solde") = Me.Etat_des_creancesBindingSource.Current("solde_final") - Me.Etat_des_creancesBindingSource.Current("dettes")

                'Sauvegarde
                Try
                    Me.Validate()
                    Me.Pied_BLBindingSource.EndEdit()
                    Me.Pied_BLTableAdapter.Update(Me.Renvora2017DataSet.Pied_BL)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ligne2 = Me.Pied_BLBindingSource.Position

                Me.Pied_BLTableAdapter.Fill(Me.Renvora2017DataSet.Pied_BL, pmov)

                Me.Pied_BLBindingSource.Position = ligne2
            End If
        ElseIf PreferencesBindingSource.Current("format_zero") = True And ClientBindingSource.Current("exoneration_tva") = False Then

            ' This branch applies when format_zero is on and the client is not exonerated. It uses
            ' the same formulas as the first branch: no dettes deduction and nouveau_solde equal
            ' to solde_final.
            If Me.Pied_BLBindingSource.Count = 0 Then

                With Me.Renvora2017DataSet.Pied_BL

                    .mvt_idfColumn.DefaultValue = pmov

                    If versement_journalierBindingSource.Count = 0 Then

                        .vers_jourColumn.DefaultValue = 0
                    Else

                        .vers_jourColumn.DefaultValue = Me.versement_journalierBindingSource.Current("montant")

                    End If

                    ' Example: solde_final 2000, net_vente 2500, vers_jour 500 gives 2000 - 2500 +
                    ' 500 = 0, so ancien_solde is stored as 0.
                    If Me.Etat_des_creancesBindingSource.Current("solde_final") -
                        Me.Mouvement_toatl_busBindingSource.Current("net_vente") + .vers_jourColumn.DefaultValue = 0 Then

                        .ancien_soldeColumn.DefaultValue = 0

                    Else

                        .ancien_soldeColumn.DefaultValue = Me.Etat_des_creancesBindingSource.Current("solde_final") -
                            Me.Mouvement_toatl_busBindingSource.Current("net_vente") + .vers_jourColumn.DefaultValue

                    End If

                    .total_venteColumn.DefaultValue = Me.Mouvement_toatl_busBindingSource.Current("net_vente")
                    ' The full current balance is used here, unlike the exonerated branch.
                    .nouveau_soldeColumn.DefaultValue = Me.Etat_des_creancesBindingSource.Current("solde_final")
                End With
                Try
                    Me.Pied_BLBindingSource.AddNew()

                Catch ex As Exception

                End Try

                Try
                    Me.Validate()
                    Me.Pied_BLBindingSource.EndEdit()
                    Me.Pied_BLTableAdapter.Update(Me.Renvora2017DataSet.Pied_BL)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ligne2 = Me.Pied_BLBindingSource.Position

                Me.Pied_BLTableAdapter.Fill(Me.Renvora2017DataSet.Pied_BL, pmov)

                Me.Pied_BLBindingSource.Position = ligne2

            ElseIf (Me.Pied_BLBindingSource.Count = 1) And Me.Mouvements_rapportBindingSource.Current("date_bon") = Date.Today Then

                ' A footer row that is not the only one, or a note not dated today, falls through
                ' all branches and keeps its stored values.
                If versement_journalierBindingSource.Count = 0 Then

                    Me.Pied_BLBindingSource.Current("vers_jour") = 0
                Else

                    Me.Pied_BLBindingSource.Current("vers_jour") = Me.versement_journalierBindingSource.Current("montant")

                End If

                If Me.Etat_des_creancesBindingSource.Current("solde_final") -
                    Me.Mouvement_toatl_busBindingSource.Current("net_vente") + Me.Pied_BLBindingSource.Current("vers_jour") = 0 Then

                    Me.Pied_BLBindingSource.Current("ancien_solde") = 0

                Else

                    Me.Pied_BLBindingSource.Current("ancien_solde") = Me.Etat_des_creancesBindingSource.Current("solde_final") -
                        Me.Mouvement_toatl_busBindingSource.Current("net_vente") + Me.Pied_BLBindingSource.Current("vers_jour")

                End If


                Me.Pied_BLBindingSource.Current("total_vente") = Me.Mouvement_toatl_busBindingSource.Current("net_vente")

                Me.Pied_BLBindingSource.Current("nouveau_solde") = Me.Etat_des_creancesBindingSource.Current("solde_final")

                'Sauvegarde
                Try
                    Me.Validate()
                    Me.Pied_BLBindingSource.EndEdit()
                    Me.Pied_BLTableAdapter.Update(Me.Renvora2017DataSet.Pied_BL)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ligne2 = Me.Pied_BLBindingSource.Position

                Me.Pied_BLTableAdapter.Fill(Me.Renvora2017DataSet.Pied_BL, pmov)

                Me.Pied_BLBindingSource.Position = ligne2

            End If


        End If

        ' The report is refreshed last so it reads the footer as saved and refilled above.
        ' Amount of the note in words.
        If Me.Mouvement_toatl_busBindingSource.Count > 0 AndAlso Not IsDBNull(Me.Mouvement_toatl_busBindingSource.Current("net_vente")) Then
            ' CDbl converts the field value to Double before it is passed to chiffre_Lettre. The
            ' guard above ensures the row exists and the value is not DBNull.
            Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("p1", chiffre_Lettre(CDbl(Me.Mouvement_toatl_busBindingSource.Current("net_vente")))))
        End If
        Me.ReportViewer1.ZoomPercent = 100
        ' Rendering pulls from the bound data sets as they stand now, including the footer just
        ' saved and refilled.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
