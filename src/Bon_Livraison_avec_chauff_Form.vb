''' <summary>
''' Loads the data behind a delivery-note printout for the movement held in pmov, makes sure a
''' footer row holding the client's balances exists for it, then refreshes the report. Load points
''' every table adapter at the shared connection of Demmarage_Form, fills the client and preference
''' tables, and stops early when Bon_de_Livraison_Form has no current movement. Otherwise it loads
''' the driver, company, footer, report lines, today's payment and movement totals, then picks one
''' of three footer formulas from the format_zero preference and the client's exoneration_tva flag.
''' A missing footer is created from column default values, while an existing one is recomputed only
''' when it is the sole footer and the note is dated today. Each save is followed by a reload of the
''' footer table for pmov.
''' </summary>
Public Class Bon_Livraison_avec_chauff_Form
   
    ''' <summary>
    ''' Movement id the form works on; Load uses it to filter the driver, footer, report line, daily
    ''' payment and movement-total queries and stamps it as mvt_idf on a new footer, so it has to be
    ''' set before the form loads, and if left at -1 the queries run with -1.
    ''' </summary>
    Public pmov As Integer = -1

    ''' <summary>
    ''' Client and preferences are filled before the early exit, so they are loaded even when no
    ''' movement is selected; everything after the exit, including the report refresh, needs a
    ''' current movement.
    ''' </summary>
    Private Sub Bon_Livraison_avec_chauff_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ClientTableAdapter.Connection = Demmarage_Form.con
        Me.ClientTableAdapter.Fill(Me.Renvora2017DataSet.client)
        Me.PreferencesTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)
        Dim i, j As Integer
        ' Position -1 means the movement list has no current row; returning here avoids reading
        ' Current("idf_client") and date_bon from an empty source, and the report is then left
        ' unrefreshed.
        If Bon_de_Livraison_Form.MouvementsBindingSource.Position = -1 Then
            Exit Sub
        End If
        Etat_des_creancesTableAdapter.Connection = Demmarage_Form.con
        versement_journalierTableAdapter.Connection = Demmarage_Form.con
        Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        sociteTableAdapter.Connection = Demmarage_Form.con
        Pied_BLTableAdapter.Connection = Demmarage_Form.con
        ChauffeurTableAdapter.Connection = Demmarage_Form.con
        ' The fills below take pmov as a filter and so load only rows of this movement;
        ' versement_journalier is further restricted to today's date, and Mouvements_rapport also
        ' receives Demmarage_Form.ex.
        ChauffeurTableAdapter.Fill(Renvora2017DataSet.chauffeur, pmov)
        sociteTableAdapter.Fill(DataSet_Eddition.socite)
        Pied_BLTableAdapter.Fill(Renvora2017DataSet.Pied_BL, pmov)
        Mouvements_rapportTableAdapter.Connection = Demmarage_Form.con
        Mouvements_rapportTableAdapter.Fill(Me.DataSet_Eddition.Mouvements_rapport, pmov, Demmarage_Form.ex)
        versement_journalierTableAdapter.Fill(Me.Tresorerie_DataSet.versement_journalier, CDate(Today), pmov)
        Mouvement_toatl_busTableAdapter.Fill(Me.DataSet_tiers.Mouvement_toatl_bus, pmov)
        ' Repeats the earlier test; since Load has already returned on -1, the Else branch is the
        ' one that runs.
        If Bon_de_Livraison_Form.MouvementsBindingSource.Position = -1 Then

        Else
            ' The solde_final and dettes figures used in every formula below come from the current
            ' row of Etat_des_creances, filled for the note's client.
            Etat_des_creancesTableAdapter.Fill(Me.Tresorerie_DataSet.Etat_des_creances, Bon_de_Livraison_Form.MouvementsBindingSource.Current("idf_client"))
            i = Bon_de_Livraison_Form.MouvementsBindingSource.Current("idf_client")
            ' Find returns the index of the client row with this id, and moving there makes
            ' ClientBindingSource.Current the note's client, whose exoneration_tva chooses between
            ' the two format_zero branches.
            j = ClientBindingSource.Find("idf_client", i)
            ClientBindingSource.Position = j
            ' Without format_zero the balances use solde_final as it is; dettes is subtracted only
            ' for format_zero clients whose exoneration_tva is True.
            If PreferencesBindingSource.Current("format_zero") = False Then

                ' An empty footer source means no footer is stored for pmov yet, so one is created
                ' from defaults; otherwise the existing row is edited in place.
                If Pied_BLBindingSource.Count = 0 Then
                    ' DefaultValue is set on the table's columns so that AddNew produces a row
                    ' already holding these figures; the defaults stay on the table afterwards.
                    With Me.Renvora2017DataSet.Pied_BL
                        .mvt_idfColumn.DefaultValue = pmov
                        ' With no payment today vers_jour is 0; otherwise only the current row's
                        ' montant is taken, even if several payment rows were loaded.
                        If versement_journalierBindingSource.Count = 0 Then
                            .vers_jourColumn.DefaultValue = 0
                        Else
                            .vers_jourColumn.DefaultValue = versement_journalierBindingSource.Current("montant")
                        End If
                        ' Example: solde_final 1500, net_vente 400 and vers_jour 100 give
                        ' ancien_solde 1500 - 400 + 100 = 1200 and nouveau_solde 1500; a sum of
                        ' exactly zero is stored as a plain 0.
                        If (Etat_des_creancesBindingSource.Current("solde_final") - Mouvement_toatl_busBindingSource.Current("net_vente") + .vers_jourColumn.DefaultValue) = 0 Then
                            .ancien_soldeColumn.DefaultValue = 0

                        Else
                            .ancien_soldeColumn.DefaultValue = Etat_des_creancesBindingSource.Current("solde_final") - Mouvement_toatl_busBindingSource.Current("net_vente") + .vers_jourColumn.DefaultValue
                        End If
                        .total_venteColumn.DefaultValue = Mouvement_toatl_busBindingSource.Current("net_vente")
                        .nouveau_soldeColumn.DefaultValue = Etat_des_creancesBindingSource.Current("solde_final")
                    End With

                    ' An exception from AddNew is discarded without a message, and the save below
                    ' still runs.
                    Try
                        Pied_BLBindingSource.AddNew()
                    Catch ex As Exception

                    End Try
                    ' Validate commits pending control edits, EndEdit commits the new row to the
                    ' table and Update writes it to the database; a failure is only shown in a
                    ' message box and Load carries on to the report.
                    Try
                        Validate()
                        Pied_BLBindingSource.EndEdit()
                        Me.Pied_BLTableAdapter.Update(Renvora2017DataSet.Pied_BL)
                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                    End Try
                    ' The footer table is refilled from the database for pmov so the report shows
                    ' stored values, and the saved position is put back so the same row stays
                    ' current.
                    Dim pospied_bl = Pied_BLBindingSource.Position
                    Pied_BLTableAdapter.Fill(Me.Renvora2017DataSet.Pied_BL, pmov)
                    Pied_BLBindingSource.Position = pospied_bl


                Else ' il ya deja un pied de bl
                    ' An existing footer is recomputed only when it is the only one for pmov and
                    ' the note's date_bon equals today; in every other case the stored figures are
                    ' left as they are and only displayed.
                    If Pied_BLBindingSource.Count = 1 And Bon_de_Livraison_Form.MouvementsBindingSource.Current("date_bon") = CDate(Today) Then

                        If versement_journalierBindingSource.Count = 0 Then
                            ' Values are written through Current straight into the existing row,
                            ' so the later EndEdit and Update save them; vers_jour is set first
                            ' because the balance below reads it back from the row.
                            Pied_BLBindingSource.Current("vers_jour") = 0
                        Else
                            Pied_BLBindingSource.Current("vers_jour") = versement_journalierBindingSource.Current("montant")
                        End If

                        ' Same formula as for a new footer, except that the payment is read from
                        ' the row just edited instead of from a column default.
                        If (Etat_des_creancesBindingSource.Current("solde_final") - Mouvement_toatl_busBindingSource.Current("net_vente")) + Pied_BLBindingSource.Current("vers_jour") = 0 Then
                            Pied_BLBindingSource.Current("ancien_solde") = 0
                        Else
                            Pied_BLBindingSource.Current("ancien_solde") = Etat_des_creancesBindingSource.Current("solde_final") - Mouvement_toatl_busBindingSource.Current("net_vente") + Pied_BLBindingSource.Current("vers_jour")
                        End If
                        Pied_BLBindingSource.Current("total_vente") = Mouvement_toatl_busBindingSource.Current("net_vente")
                        Pied_BLBindingSource.Current("nouveau_solde") = Etat_des_creancesBindingSource.Current("solde_final")
                        ' Same save sequence as for a new footer; an error is reported but does
                        ' not stop the load.
                        Try
                            Validate()
                            Pied_BLBindingSource.EndEdit()
                            Pied_BLTableAdapter.Update(Renvora2017DataSet.Pied_BL)
                        Catch ex As Exception
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                        End Try
                        Dim pospied_bl = Pied_BLBindingSource.Position
                        Pied_BLTableAdapter.Fill(Me.Renvora2017DataSet.Pied_BL, pmov)
                        Pied_BLBindingSource.Position = pospied_bl
                   
                    End If
                    
                End If

            Else
                ' si on utilise le format_zero 
                If PreferencesBindingSource.Current("format_zero") = True And ClientBindingSource.Current("exoneration_tva") = True Then

                    ' For format_zero with a client whose exoneration_tva is True, both balances
                    ' start from solde_final minus dettes instead of solde_final.
                    If Pied_BLBindingSource.Count = 0 Then 
                        With Me.Renvora2017DataSet.Pied_BL
                            .mvt_idfColumn.DefaultValue = pmov
                            If versement_journalierBindingSource.Count = 0 Then
                                .vers_jourColumn.DefaultValue = 0
                            Else
                                .vers_jourColumn.DefaultValue = versement_journalierBindingSource.Current("montant")
                            End If
                            ' Example: solde_final 1500, dettes 300, net_vente 400 and vers_jour
                            ' 100 give ancien_solde 1500 - 300 - 400 + 100 = 900 and nouveau_solde
                            ' 1500 - 300 = 1200.
                            If (Etat_des_creancesBindingSource.Current("solde_final") - Etat_des_creancesBindingSource.Current("dettes") - Mouvement_toatl_busBindingSource.Current("net_vente") + .vers_jourColumn.DefaultValue) = 0 Then
                                .ancien_soldeColumn.DefaultValue = 0

                            Else
                                .ancien_soldeColumn.DefaultValue = Etat_des_creancesBindingSource.Current("solde_final") - Etat_des_creancesBindingSource.Current("dettes") - Mouvement_toatl_busBindingSource.Current("net_vente") + .vers_jourColumn.DefaultValue
                            End If
                            .total_venteColumn.DefaultValue = Mouvement_toatl_busBindingSource.Current("net_vente")
                            .nouveau_soldeColumn.DefaultValue = Etat_des_creancesBindingSource.Current("solde_final") - Etat_des_creancesBindingSource.Current("dettes")
                        End With

                        Try
                            ' As in the other branches, a failure of AddNew is ignored silently.
                            Pied_BLBindingSource.AddNew()
                        Catch ex As Exception

                        End Try
                        Try
                            Validate()
                            Pied_BLBindingSource.EndEdit()
                            Me.Pied_BLTableAdapter.Update(Renvora2017DataSet.Pied_BL)
                        Catch ex As Exception
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                        End Try
                        Dim pospied_bl = Pied_BLBindingSource.Position
                        Pied_BLTableAdapter.Fill(Me.Renvora2017DataSet.Pied_BL, pmov)
                        Pied_BLBindingSource.Position = pospied_bl

                    Else ' il ya deja un pied de bl
                        ' Same rule as the other branches: only a single footer on a note dated
                        ' today is recomputed.
                        If Pied_BLBindingSource.Count = 1 And Bon_de_Livraison_Form.MouvementsBindingSource.Current("date_bon") = CDate(Today) Then

                            If versement_journalierBindingSource.Count = 0 Then
                                Pied_BLBindingSource.Current("vers_jour") = 0
                            Else
                                Pied_BLBindingSource.Current("vers_jour") = versement_journalierBindingSource.Current("montant")
                            End If

                            ' The existing row's ancien_solde uses the same dettes-reduced formula
                            ' as a new footer, with vers_jour read back from the row.
                            If (Etat_des_creancesBindingSource.Current("solde_final") - Etat_des_creancesBindingSource.Current("dettes") - Mouvement_toatl_busBindingSource.Current("net_vente")) + Pied_BLBindingSource.Current("vers_jour") = 0 Then
                                Pied_BLBindingSource.Current("ancien_solde") = 0
                            Else
                                Pied_BLBindingSource.Current("ancien_solde") = Etat_des_creancesBindingSource.Current("solde_final") - Etat_des_creancesBindingSource.Current("dettes") - Mouvement_toatl_busBindingSource.Current("net_vente") + Pied_BLBindingSource.Current("vers_jour")
                            End If
                            Pied_BLBindingSource.Current("total_vente") = Mouvement_toatl_busBindingSource.Current("net_vente")
                            ' nouveau_solde also excludes dettes here, matching the value a newly
                            ' created footer would get.
                            Pied_BLBindingSource.Current("nouveau_solde") = Etat_des_creancesBindingSource.Current("solde_final") - Etat_des_creancesBindingSource.Current("dettes")
                            Try
                                Validate()
                                Pied_BLBindingSource.EndEdit()
                                Pied_BLTableAdapter.Update(Renvora2017DataSet.Pied_BL)
                            Catch ex As Exception
                                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                            End Try
                            Dim pospied_bl = Pied_BLBindingSource.Position
                            Pied_BLTableAdapter.Fill(Me.Renvora2017DataSet.Pied_BL, pmov)
                            Pied_BLBindingSource.Position = pospied_bl
                           
                        End If
                         
                    End If

                    ' si on utilise le format_zero 
                Else
                    ' format_zero with exoneration_tva False uses exactly the formulas of the
                    ' branch without format_zero, so changing one of these two branches alone
                    ' makes them give different footers.
                    If PreferencesBindingSource.Current("format_zero") = True And ClientBindingSource.Current("exoneration_tva") = False Then

                        ' No stored footer for pmov yet, so one is built from column defaults as
                        ' in the other branches.
                        If Pied_BLBindingSource.Count = 0 Then

                            With Me.Renvora2017DataSet.Pied_BL
                                .mvt_idfColumn.DefaultValue = pmov
                                If versement_journalierBindingSource.Count = 0 Then
                                    .vers_jourColumn.DefaultValue = 0
                                Else
                                    .vers_jourColumn.DefaultValue = versement_journalierBindingSource.Current("montant")
                                End If
                                ' dettes plays no part here: ancien_solde is solde_final -
                                ' net_vente + vers_jour, zero being stored as a plain 0.
                                If (Etat_des_creancesBindingSource.Current("solde_final") - Mouvement_toatl_busBindingSource.Current("net_vente") + .vers_jourColumn.DefaultValue) = 0 Then
                                    .ancien_soldeColumn.DefaultValue = 0

                                Else
                                    .ancien_soldeColumn.DefaultValue = Etat_des_creancesBindingSource.Current("solde_final") - Mouvement_toatl_busBindingSource.Current("net_vente") + .vers_jourColumn.DefaultValue
                                End If
                                .total_venteColumn.DefaultValue = Mouvement_toatl_busBindingSource.Current("net_vente")
                                .nouveau_soldeColumn.DefaultValue = Etat_des_creancesBindingSource.Current("solde_final")
                            End With

                            Try
                                Pied_BLBindingSource.AddNew()
                            Catch ex As Exception

                            End Try
                            Try
                                Validate()
                                Pied_BLBindingSource.EndEdit()
                                Me.Pied_BLTableAdapter.Update(Renvora2017DataSet.Pied_BL)
                            Catch ex As Exception
                                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                            End Try
                            Dim pospied_bl = Pied_BLBindingSource.Position
                            Pied_BLTableAdapter.Fill(Me.Renvora2017DataSet.Pied_BL, pmov)
                            Pied_BLBindingSource.Position = pospied_bl


                        Else ' il ya deja un pied de bl
                            ' Recompute only a single footer on a note dated today; otherwise the
                            ' stored one is shown unchanged.
                            If Pied_BLBindingSource.Count = 1 And Bon_de_Livraison_Form.MouvementsBindingSource.Current("date_bon") = CDate(Today) Then

                                If versement_journalierBindingSource.Count = 0 Then
                                    Pied_BLBindingSource.Current("vers_jour") = 0
                                Else
                                    Pied_BLBindingSource.Current("vers_jour") = versement_journalierBindingSource.Current("montant")
                                End If

                                ' Balance recomputed on the existing row with vers_jour read back
                                ' from it, without dettes.
                                If (Etat_des_creancesBindingSource.Current("solde_final") - Mouvement_toatl_busBindingSource.Current("net_vente")) + Pied_BLBindingSource.Current("vers_jour") = 0 Then
                                    Pied_BLBindingSource.Current("ancien_solde") = 0
                                Else
                                    Pied_BLBindingSource.Current("ancien_solde") = Etat_des_creancesBindingSource.Current("solde_final") - Mouvement_toatl_busBindingSource.Current("net_vente") + Pied_BLBindingSource.Current("vers_jour")
                                End If
                                Pied_BLBindingSource.Current("total_vente") = Mouvement_toatl_busBindingSource.Current("net_vente")
                                Pied_BLBindingSource.Current("nouveau_solde") = Etat_des_creancesBindingSource.Current("solde_final")
                                Try
                                    Validate()
                                    Pied_BLBindingSource.EndEdit()
                                    Pied_BLTableAdapter.Update(Renvora2017DataSet.Pied_BL)
                                Catch ex As Exception
                                    MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                                End Try
                                Dim pospied_bl = Pied_BLBindingSource.Position
                                Pied_BLTableAdapter.Fill(Me.Renvora2017DataSet.Pied_BL, pmov)
                                Pied_BLBindingSource.Position = pospied_bl

                            End If

                        End If
                    End If

                End If


            End If

            ' The report is refreshed only here, after the footer has been written and reloaded,
            ' so that the pied_bl data source shows the stored values.
            ' Amount of the note in words.
            If Me.Mouvement_toatl_busBindingSource.Count > 0 AndAlso Not IsDBNull(Me.Mouvement_toatl_busBindingSource.Current("net_vente")) Then
                ' Parameter p1 receives the text returned by chiffre_Lettre for net_vente
                ' converted with CDbl; when there is no total row or net_vente is DBNull, p1 is
                ' not set here.
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("p1", chiffre_Lettre(CDbl(Me.Mouvement_toatl_busBindingSource.Current("net_vente")))))
            End If
            Me.ReportViewer1.ZoomPercent = 100
            Me.ReportViewer1.RefreshReport()
        End If
        

    End Sub
End Class
