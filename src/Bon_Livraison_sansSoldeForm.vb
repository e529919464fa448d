''' <summary>
''' Loads a delivery-note report for the movement whose id is in pmov, with every table adapter on
''' the shared connection from Demmarage_Form. When Bon_de_Livraison_Form has a current movement and
''' no footer row exists yet for pmov, it builds one from the client's receivables, the day's
''' payment and the movement's net sale, then saves and reloads it. Finally it passes the net sale
''' in words as report parameter p1 and refreshes the viewer.
''' </summary>
Public Class Bon_Livraison_sansSoldeForm
    ''' <summary>
    ''' Movement id used to filter every fill; it must be set before the form loads, otherwise the
    ''' fills run with -1.
    ''' </summary>
    Public pmov As Integer = -1
    Private Sub Bon_Livraison_sansSoldeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Etat_des_creancesTableAdapter.Connection = Demmarage_Form.con
        versement_journalierTableAdapter.Connection = Demmarage_Form.con
        Mouvement_toatl_busTableAdapter.Connection = Demmarage_Form.con
        sociteTableAdapter.Connection = Demmarage_Form.con
        Pied_BLTableAdapter.Connection = Demmarage_Form.con
        sociteTableAdapter.Fill(DataSet_Eddition.socite)
        Pied_BLTableAdapter.Fill(Renvora2017DataSet.Pied_BL, pmov)
        Mouvements_rapportTableAdapter.Connection = Demmarage_Form.con
        Mouvements_rapportTableAdapter.Fill(DataSet_Eddition.Mouvements_rapport, pmov, Demmarage_Form.ex)
        versement_journalierTableAdapter.Fill(Tresorerie_DataSet.versement_journalier, Date.Today, pmov)
        Mouvement_toatl_busTableAdapter.Fill(DataSet_tiers.Mouvement_toatl_bus, pmov)

        ' Position -1 means the other form has no current movement, so no client is known and no
        ' footer row is created.
        If Bon_de_Livraison_Form.MouvementsBindingSource.Position <> -1 Then
            Etat_des_creancesTableAdapter.Fill(Tresorerie_DataSet.Etat_des_creances, Bon_de_Livraison_Form.MouvementsBindingSource.Current("idf_client"))
            If Pied_BLBindingSource.Count = 0 Then
                With Renvora2017DataSet.Pied_BL
                    ' Defaults are set on the columns so that the row made by AddNew picks them
                    ' up.
                    .mvt_idfColumn.DefaultValue = pmov
                    If versement_journalierBindingSource.Count = 0 Then
                        .vers_jourColumn.DefaultValue = 0
                    Else
                        .vers_jourColumn.DefaultValue = versement_journalierBindingSource.Current("montant")
                    End If
                    ' Example: solde_final 500, net_vente 200, vers_jour 50 gives ancien_solde
                    ' 350.
                    If Etat_des_creancesBindingSource.Current("solde_final") - Mouvement_toatl_busBindingSource.Current("net_vente") + .vers_jourColumn.DefaultValue = 0 Then
                        .ancien_soldeColumn.DefaultValue = 0
                    Else
                        .ancien_soldeColumn.DefaultValue = Etat_des_creancesBindingSource.Current("solde_final") - Mouvement_toatl_busBindingSource.Current("net_vente") + .vers_jourColumn.DefaultValue
                    End If
                    .total_venteColumn.DefaultValue = Mouvement_toatl_busBindingSource.Current("net_vente")
                    .nouveau_soldeColumn.DefaultValue = Etat_des_creancesBindingSource.Current("solde_final")

                    Try
                        ' Any error from AddNew is ignored, and the save below still runs.
                        Pied_BLBindingSource.AddNew()
                    Catch ex As Exception

                    End Try

                    Try
                        Me.Validate()
                        Me.Pied_BLBindingSource.EndEdit()
                        Me.Pied_BLTableAdapter.Update(Me.Renvora2017DataSet.Pied_BL)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                    ' The refill resets the binding position, so it is saved first and restored
                    ' afterwards.
                    Dim a As Integer = Pied_BLBindingSource.Position
                    Pied_BLTableAdapter.Fill(Renvora2017DataSet.Pied_BL, pmov)
                    Pied_BLBindingSource.Position = a
                End With
            End If
        End If

        ' Amount of the note in words.
        If Mouvement_toatl_busBindingSource.Count > 0 AndAlso Not IsDBNull(Mouvement_toatl_busBindingSource.Current("net_vente")) Then
            ' Runs only when a net sale exists; chiffre_Lettre turns it into words.
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("p1", chiffre_Lettre(CDbl(Mouvement_toatl_busBindingSource.Current("net_vente")))))
        End If
        ReportViewer1.ZoomPercent = 100
        ReportViewer1.RefreshReport()
        ReportViewer1.Refresh()
    End Sub
End Class
