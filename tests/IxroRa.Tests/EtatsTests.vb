Imports Microsoft.Reporting.WinForms

''' <summary>Reports and statistics (area E): journals, states by period, G 50, stamp duty, dashboard lists.</summary>
Public Class EtatsTests

    ' Two receipts, four sales (two BL, two FC, one with stamp duty), a stock issue, two client orders (one late).
    Private Const Donnees As String =
        "INSERT INTO famille_produit (idf_fam, Lib_fam) VALUES (2, 'Boissons'), (3, 'Conserves');" &
        "INSERT INTO wilaya (wil_idf, code_wil, lib_wil) VALUES (1, '16', 'Alger'), (2, '31', 'Oran');" &
        "INSERT INTO Zone (code_zone, libelle) VALUES (1, 'Centre'), (2, 'Ouest');" &
        "INSERT INTO client (idf_client, code_client, nom_client, registre_client, mf_client, ai_client, Nis, wil_idf, code_zone) VALUES " &
        " (1, 'C001', 'Client Alpha', '16/00-111', 'NIF-A', 'AI-A', 'NIS-A', 1, 1), (2, 'C002', 'Client Beta', '31/00-222', 'NIF-B', 'AI-B', 'NIS-B', 2, 2);" &
        "INSERT INTO fournisseur (idf_four, code_Four, nom_four) VALUES (1, 'F001', 'Fournisseur Un'), (2, 'F002', 'Fournisseur Deux');" &
        "INSERT INTO produit (idf_prod, ref_prod, libelle_prod, idf_fam, idf_um, taux_tva, pu_achat) VALUES " &
        " (1, 'P1', 'Eau 1L', 2, 1, 19, 20), (2, 'P2', 'Jus 1L', 2, 1, 9, 40), (3, 'P3', 'Tomate 400g', 3, 1, 19, 60);" &
        "INSERT INTO Mouvements (mvt_idf, num_Bon, date_bon, code_doc, ex, idf_four, idf_client, idf_mp, montant_remise, montant_timbre, livrer, Num_Fact_Achat, date_liv_cmd) VALUES " &
        " (1, 'BR0001', '2026-11-05 00:00:00', 'BR', '26', 1, NULL, 1, 0, 0, 0, 'FA-11', NULL)," &
        " (2, 'BR0002', '2026-12-03 00:00:00', 'BR', '26', 2, NULL, 1, 0, 0, 0, 'FA-12', NULL)," &
        " (3, 'BL0001', '2026-11-10 00:00:00', 'BL', '26', NULL, 1, 1, 0, 0, 1, NULL, NULL)," &
        " (4, 'FC0001', '2026-11-20 00:00:00', 'FC', '26', NULL, 2, 1, 0, 9.52, 0, NULL, NULL)," &
        " (5, 'BL0002', '2026-12-05 00:00:00', 'BL', '26', NULL, 2, 3, 0, 0, 0, NULL, NULL)," &
        " (6, 'FC0002', '2026-12-10 00:00:00', 'FC', '26', NULL, 1, 2, 0, 0, 0, NULL, NULL)," &
        " (7, 'BS0001', '2026-12-01 00:00:00', 'BS', '26', NULL, NULL, NULL, 0, 0, 0, NULL, NULL)," &
        " (8, 'CC0001', '2026-12-01 00:00:00', 'CC', '26', NULL, 1, NULL, 0, 0, 0, NULL, '2027-01-30 00:00:00')," &
        " (9, 'CC0002', '2026-11-15 00:00:00', 'CC', '26', NULL, 2, NULL, 0, 0, 0, NULL, '2026-11-30 00:00:00');" &
        "INSERT INTO Mouvements_Detail (mvt_idf, code_doc, ex, idf_prod, libelle_prod, nbr_carton, taux_remise, taux_tva, prix_achat, prix_vente) VALUES " &
        " (1, 'BR', '26', 1, 'Eau 1L', 100, 0, 19, 20, 0), (1, 'BR', '26', 3, 'Tomate 400g', 50, 0, 19, 60, 0), (2, 'BR', '26', 2, 'Jus 1L', 80, 0, 9, 40, 0)," &
        " (3, 'BL', '26', 1, 'Eau 1L', 10, 0, 19, 20, 30), (3, 'BL', '26', 2, 'Jus 1L', 5, 0, 9, 40, 50), (4, 'FC', '26', 3, 'Tomate 400g', 10, 0, 19, 60, 80)," &
        " (5, 'BL', '26', 1, 'Eau 1L', 20, 0, 19, 20, 30), (5, 'BL', '26', 2, 'Jus 1L', 10, 0, 9, 40, 50), (6, 'FC', '26', 3, 'Tomate 400g', 5, 0, 19, 60, 80)," &
        " (7, 'BS', '26', 3, 'Tomate 400g', 3, 0, 0, 60, 0), (8, 'CC', '26', 1, 'Eau 1L', 4, 0, 19, 20, 30), (9, 'CC', '26', 2, 'Jus 1L', 6, 0, 9, 40, 50);"

    ''' <summary>
    ''' Day first: 1 November to 31 December 2026, as the CDate checks on the printed p1 and p2
    ''' confirm. The period covers every seeded document, from 5 November to 10 December.
    ''' </summary>
    Private Const Du As String = "01/11/2026", Au As String = "31/12/2026"

    ''' <summary>Fresh data with the period's documents, then the main window as the program opens it.</summary>
    Private Shared Function Demarrer(p As Pilote) As Demmarage_Form
        NouvellesDonnees()
        Requete(Donnees)
        Return DemarrageTests.Demarrer(p, "1990")
    End Function

    ''' <summary>
    ''' Returns Nothing when no form of type T is open, so a form that failed to open surfaces as a
    ''' NullReferenceException at the caller's next member access.
    ''' </summary>
    Private Shared Function Ouvert(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).FirstOrDefault()
    End Function

    ''' <summary>A click on a label or picture of the dashboard.</summary>
    Private Shared Sub Cliquer(c As Control)
        ' OnClick is protected on Control, so it is reached through GetType(Control) by
        ' reflection. Invoking it raises the control's Click handlers as a user click would.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Function Param(rv As ReportViewer, nom As String) As String
        ' Only the first value of the named parameter is read, as text; callers convert it with
        ' CDate or CDec.
        Return rv.LocalReport.GetParameters()(nom).Values(0)
    End Function

    Private Shared Function NbLignes(rv As ReportViewer, Optional source As Integer = 0) As Integer
        ' A data source's Value may be a BindingSource or a DataTable; ListBindingHelper.GetList
        ' turns either into a list whose Count is the number of rows handed to the report. Index 0
        ' is the report's first data source.
        Return CType(ListBindingHelper.GetList(rv.LocalReport.DataSources(source).Value), IList).Count
    End Function

    ''' <summary>The rows a binding source shows, as "key=amount".</summary>
    Private Shared Function Lignes(bs As BindingSource, cle As String, montant As String) As String()
        Dim l As New List(Of String)
        For Each r As DataRowView In bs.List
            ' The "0.##" invariant format keeps expected strings independent of the culture: 5000
            ' gives "5000" and 9.52 gives "9.52". Rows come in the binding source's current order
            ' and filter, so assertions on these arrays also check order.
            l.Add(r(cle).ToString() & "=" & Convert.ToDecimal(r(montant)).ToString("0.##", Globalization.CultureInfo.InvariantCulture))
        Next
        Return l.ToArray()
    End Function

    ''' <summary>Answers the modal form T opened by ouvrir with corps, then closes it; a failure inside is raised here.</summary>
    Private Shared Sub Modal(Of T As Form)(p As Pilote, ouvrir As Action, corps As Action(Of T))
        Dim erreur As Exception = Nothing
        ' The handler is registered before ouvrir because a modal form blocks ouvrir until it
        ' closes. A failure in corps, including a failed Assert, is caught so that Close still
        ' runs; otherwise the dialog would stay open and the test would hang.
        p.Quand(Of T)(Sub(x)
                          Try
                              corps(x)
                          Catch ex As Exception
                              erreur = ex
                          End Try
                          x.Close()
                      End Sub)
        ouvrir()
        ' Rethrown only after ouvrir returns, with the original exception kept as the inner one.
        If erreur IsNot Nothing Then Throw New Exception(erreur.Message, erreur)
    End Sub

    <Fact>
    Public Sub Le_journal_des_achats_liste_et_imprime_les_receptions_de_la_periode()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Demarrer(p)
                         f.A3.PerformClick()
                         Dim j = Ouvert(Of Journal_des_AchatsForm)()
                         j.d1.Text = Du : j.d2.Text = Au : j.valider_Button.PerformClick()
                         ' BR0001 = 100 × 20 + 50 × 60 = 5000, and BR0002 = 80 × 40 = 3200.
                         Assert.Equal({"BR0001=5000", "BR0002=3200"}, Lignes(j.Journal_des_achatsBindingSource, "num_Bon", "tot_achat"))
                         Assert.Equal(8200D, CDec(j.Total_HT.Text))
                         ' VAT is 19% of 5000 = 950 plus 9% of 3200 = 288, giving 1238; TTC is
                         ' 8200 + 1238 = 9438.
                         Assert.Equal(1238D, CDec(j.tot_tva.Text))
                         Assert.Equal(9438D, CDec(j.tot_ttc.Text))
                         ' Position 0 selects BR0001, so the detail form lists its two lines, with
                         ' quantities 100 and 50.
                         j.Journal_des_achatsBindingSource.Position = 0
                         j.detailBonButton.PerformClick()
                         Assert.Equal({"P1=100", "P3=50"}, Lignes(Ouvert(Of Bon_detail_Form)().Detail_BLBindingSource, "ref_prod", "Qtite"))
                         j.Imp_jour_des_achats.PerformClick()
                         Dim rv = Ouvert(Of jour_achat_Form)().ReportViewer1
                         Assert.Equal(#11/1/2026#, CDate(Param(rv, "p1")))
                         Assert.Equal(#12/31/2026#, CDate(Param(rv, "p2")))
                         ' The print gets the typed dates as p1 and p2 and carries the same two
                         ' receptions.
                         Assert.Equal(2, NbLignes(rv))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Le_journal_des_ventes_filtre_par_document_et_mode_de_paiement()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Demarrer(p)
                         f.v8.PerformClick()
                         Dim j = Ouvert(Of Journal_des_ventesForm)()
                         ' It opens with no document type or mode shown, as it filters on none.
                         Assert.Equal("|", j.ComboBox.Text & "|" & j.modepmt_ComboBox.Text)
                         j.d1.Text = Du : j.d2.Text = Au : j.OK_Button.PerformClick()
                         ' BL0001 = 10 × 30 + 5 × 50 = 550. FC0001 = 10 × 80 = 800. BL0002 = 20 ×
                         ' 30 + 10 × 50 = 1100. FC0002 = 5 × 80 = 400. The receptions, the stock
                         ' issue and the client orders do not appear.
                         Assert.Equal({"BL0001=550", "FC0001=800", "BL0002=1100", "FC0002=400"}, Lignes(j.JournaldesventesBindingSource, "num_Bon", "tot_vente"))
                         Assert.Equal(2850D, CDec(j.Total_HT.Text))
                         ' VAT is 57 + 22.5 + 152 + 114 + 45 + 76 = 466.5. Only FC0001 carries
                         ' stamp duty.
                         Assert.Equal(466.5D, CDec(j.tot_tva.Text))
                         Assert.Equal(3316.5D, CDec(j.tot_ttc.Text))
                         Assert.Equal(9.52D, CDec(j.TimbreTextBox.Text))
                         ' Cost at prix_achat is 400 + 600 + 800 + 300 = 2100, and 2850 − 2100 =
                         ' 750.
                         Assert.Equal(750D, CDec(j.beneficeTextBox.Text))
                         j.ComboBox.SelectedValue = "FC" : j.OK_Button.PerformClick()
                         ' Invoices only: 800 + 400 = 1200.
                         Assert.Equal(1200D, CDec(j.Total_HT.Text))
                         j.modepmt_ComboBox.SelectedValue = 1 : j.OK_Button.PerformClick()
                         ' Invoices with mode 1 leave only FC0001. Button2 then clears both
                         ' filters and restores all four documents.
                         Assert.Equal(800D, CDec(j.Total_HT.Text))
                         j.Button2.PerformClick()
                         Assert.Equal(2850D, CDec(j.Total_HT.Text))
                         ' The payment mode alone filters too, on screen as on the print.
                         j.modepmt_ComboBox.SelectedValue = 1 : j.OK_Button.PerformClick()
                         Assert.Equal({"BL0001=550", "FC0001=800"}, Lignes(j.JournaldesventesBindingSource, "num_Bon", "tot_vente"))
                         ' Mode 1 alone keeps BL0001 and FC0001: 550 + 800 = 1350. The print's two
                         ' rows match the screen.
                         Assert.Equal(1350D, CDec(j.Total_HT.Text))
                         j.Imp_jour_des_ventes.PerformClick()
                         Dim rv = Ouvert(Of jour_vente_Form)().ReportViewer1
                         Assert.Equal(#11/1/2026#, CDate(Param(rv, "p1")))
                         Assert.Equal(#12/31/2026#, CDate(Param(rv, "p2")))
                         Assert.Equal(2, NbLignes(rv))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Apres_Afficher_Tous_le_journal_des_ventes_imprime_les_lignes_affichees()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Demarrer(p)
                         f.v8.PerformClick()
                         Dim j = Ouvert(Of Journal_des_ventesForm)()
                         j.d1.Text = Du : j.d2.Text = Au
                         j.modepmt_ComboBox.SelectedValue = 2 : j.OK_Button.PerformClick()
                         ' Mode 2 leaves only FC0002.
                         Assert.Equal({"FC0002=400"}, Lignes(j.JournaldesventesBindingSource, "num_Bon", "tot_vente"))
                         j.Button2.PerformClick()
                         j.Imp_jour_des_ventes.PerformClick()
                         ' After Button2 the print carries all four documents of the period, not
                         ' the single row filtered before.
                         Assert.Equal(4, NbLignes(Ouvert(Of jour_vente_Form)().ReportViewer1))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Les_ventes_par_client_se_totalisent_sur_la_periode_choisie()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Demarrer(p)
                         ' The handler is set before the click that shows Masque_ventes_Form.
                         ' Checking C1 leads on to the per-client form that Modal waits for.
                         p.Quand(Of Masque_ventes_Form)(Sub(m)
                                                            m.C1.Checked = True
                                                            m.Button1.PerformClick()
                                                        End Sub)
                         Modal(Of Etat_ventes_par_client_Form)(p, Sub() f.v9.PerformClick(),
                            Sub(x)
                                ' Totals are shown before any date is typed. C001 has 550 + 400 =
                                ' 950, and C002 has 800 + 1100 = 1900.
                                Assert.Equal({"C001=950", "C002=1900"}, Lignes(x.Etat_ventes_par_clientBindingSource, "code_client", "total_vente"))
                                Assert.Equal(2850D, CDec(x.tot_gener.Text))
                                x.d1.Text = Du : x.d2.Text = "30/11/2026" : x.Button1.PerformClick()
                                ' Ending on 30 November keeps BL0001 for C001 and FC0001 for C002,
                                ' so 1350. The print gets 30 November as p2.
                                Assert.Equal({"C001=550", "C002=800"}, Lignes(x.Etat_ventes_par_clientBindingSource, "code_client", "total_vente"))
                                Assert.Equal(1350D, CDec(x.tot_gener.Text))
                                x.Button2.PerformClick()
                                Dim rv = Ouvert(Of vente_par_client_Form)().ReportViewer1
                                Assert.Equal(#11/30/2026#, CDate(Param(rv, "p2")))
                                Assert.Equal(2, NbLignes(rv))
                            End Sub)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Le_choix_par_produit_detaille_les_livraisons_d_un_client()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Demarrer(p)
                         p.Quand(Of Masque_ventes_Form)(Sub(m)
                                                            ' C2 takes the per-product route, which leads to
                                                            ' Etat_des_Livraisons_Form.
                                                            m.C2.Checked = True
                                                            m.Button1.PerformClick()
                                                        End Sub)
                         Modal(Of Etat_des_Livraisons_Form)(p, Sub() f.ST1.PerformClick(),
                            Sub(x)
                                ' Valider without touching the combo: the client shown is the one printed.
                                x.d1.Text = Du : x.d2.Text = Au : x.Button1.PerformClick()
                                Assert.Equal("Client Alpha", x.ComboBox1.Text)
                                ' Client Alpha's lines are Eau 10 × 30 from BL0001, Jus 5 × 50
                                ' from BL0001 and Tomate 5 × 80 from FC0002.
                                Assert.Equal({"Eau 1L=300", "Jus 1L=250", "Tomate 400g=400"}, Lignes(x.Etat_des_LivraisonsBindingSource, "libelle_prod", "montant_ht"))
                                x.ComboBox1.SelectedValue = 2 : x.Button1.PerformClick()
                                ' Client Beta has Tomate 10 × 80 from FC0001, and Eau 20 × 30 and
                                ' Jus 10 × 50 from BL0002. The report gets the same three rows.
                                Assert.Equal({"Tomate 400g=800", "Eau 1L=600", "Jus 1L=500"}, Lignes(x.Etat_des_LivraisonsBindingSource, "libelle_prod", "montant_ht"))
                                Assert.Equal(3, NbLignes(x.ReportViewer1))
                            End Sub)
                         p.Quand(Of Masque_Achats_Form)(Sub(m)
                                                            m.C2.Checked = True
                                                            m.Button1.PerformClick()
                                                        End Sub)
                         Modal(Of Etat_Achats_Fournisseur_Form)(p, Sub() f.ST6.PerformClick(),
                            Sub(x)
                                ' No dates are typed. Supplier 1 has only BR0001: 100 × 20 and 50
                                ' × 60.
                                x.ComboBox1.SelectedValue = 1 : x.Button1.PerformClick()
                                Assert.Equal({"Eau 1L=2000", "Tomate 400g=3000"}, Lignes(x.Etat_des_AchatsBindingSource, "libelle_prod", "montant_ht"))
                            End Sub)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Les_ventes_par_produit_et_par_famille()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Demarrer(p)
                         f.v10.PerformClick()
                         Dim x = Ouvert(Of Etat_ventes_produit_Form)()
                         ' The family combo opens empty, so no family filter applies.
                         Assert.Equal("", x.ComboBox2.Text)
                         x.d1.Text = Du : x.d2.Text = Au : x.Button1.PerformClick()
                         ' P1 = 300 + 600, P2 = 250 + 500, P3 = 800 + 400.
                         Assert.Equal({"P1=900", "P2=750", "P3=1200"}, Lignes(x.Etat_ventes_par_produitBindingSource, "ref_prod", "total_vente"))
                         Assert.Equal(2850D, CDec(x.tot_gener.Text))
                         ' Choosing family 2 filters at once, without Valider, to P1 and P2. The
                         ' print follows the filter with 2 rows.
                         x.ComboBox2.SelectedValue = 2
                         Assert.Equal(2, x.Etat_ventes_par_produitBindingSource.Count)
                         x.Button2.PerformClick()
                         Assert.Equal(2, NbLignes(Ouvert(Of vente_par_produit_Form)().ReportViewer1))
                         ' Tous shows every family again, and none in the combo.
                         x.Button3.PerformClick()
                         Assert.Equal("|3", x.ComboBox2.Text & "|" & x.Etat_ventes_par_produitBindingSource.Count)
                         f.v11.PerformClick()
                         Dim y = Ouvert(Of Etat_ventes_par_Famille_Form)()
                         y.d1.Text = Du : y.d2.Text = Au : y.Button1.PerformClick()
                         ' Boissons = 900 + 750 = 1650, and Conserves = 1200 from P3 alone.
                         Assert.Equal({"Boissons=1650", "Conserves=1200"}, Lignes(y.Etat_ventes_par_familleBindingSource, "famille", "total_vente"))
                         y.Button2.PerformClick()
                         Assert.Equal(#12/31/2026#, CDate(Param(Ouvert(Of vente_par_famille_Form)().ReportViewer1, "p2")))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Les_ventes_par_wilaya_et_par_zone()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Demarrer(p)
                         f.v12.PerformClick()
                         Dim x = Ouvert(Of Etat_ventes_par_wilaya_Form)()
                         x.d1.Text = Du : x.d2.Text = Au : x.Button1.PerformClick()
                         ' Client 1 is in wilaya 1 and client 2 in wilaya 2, so the totals match
                         ' the per-client ones.
                         Assert.Equal({"Alger=950", "Oran=1900"}, Lignes(x.Etat_ventes_par_wilayaBindingSource, "wilaya", "total_vente"))
                         Assert.Equal(2850D, CDec(x.tot_gener.Text))
                         x.RechTextBox.Text = "Oran"
                         ' Typing in the search box recomputes the total at once, with no button.
                         Assert.Equal(1900D, CDec(x.tot_gener.Text))
                         x.Button2.PerformClick()
                         ' The report is expected with both wilaya rows even though the search
                         ' text narrowed the screen to one.
                         Assert.Equal(2, NbLignes(Ouvert(Of vente_par_wilaya_Form)().ReportViewer1))
                         f.v13.PerformClick()
                         Dim z = Ouvert(Of Etat_ventes_par_Zone_Form)()
                         z.d1.Text = Du : z.d2.Text = Au : z.Button1.PerformClick()
                         ' The zones follow the clients in the same way: zone 1 for client 1 and
                         ' zone 2 for client 2.
                         Assert.Equal({"Centre=950", "Ouest=1900"}, Lignes(z.Etat_ventes_par_zoneBindingSource, "zone", "total_vente"))
                         z.Button2.PerformClick()
                         Assert.Equal(2, NbLignes(Ouvert(Of vente_par_zone_Form)().ReportViewer1))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Les_achats_par_fournisseur_par_produit_et_par_famille()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Demarrer(p)
                         p.Quand(Of Masque_Achats_Form)(Sub(m)
                                                            m.C1.Checked = True
                                                            m.Button1.PerformClick()
                                                        End Sub)
                         Modal(Of Etat_achats_par_Fournisseur_Form)(p, Sub() f.A5.PerformClick(),
                            Sub(x)
                                x.d1.Text = Du : x.d2.Text = Au : x.Button1.PerformClick()
                                ' The expected order puts F002 before F001. Their totals add up to
                                ' the 8200 of the purchase journal.
                                Assert.Equal({"F002=3200", "F001=5000"}, Lignes(x.Etat_achats_par_fourBindingSource, "code_Four", "net_achat"))
                                Assert.Equal(8200D, CDec(x.tot_gener.Text))
                                x.Button2.PerformClick()
                                Assert.Equal(2, NbLignes(Ouvert(Of achat_four_Form)().ReportViewer1))
                            End Sub)
                         f.A4.PerformClick()
                         Dim y = Ouvert(Of Etat_achats_produit_Form)()
                         y.d1.Text = Du : y.d2.Text = Au : y.Button1.PerformClick()
                         ' P1 = 100 × 20, P2 = 80 × 40, P3 = 50 × 60.
                         Assert.Equal({"P1=2000", "P2=3200", "P3=3000"}, Lignes(y.Etat_achats_par_produitBindingSource, "ref_prod", "Tot_achats"))
                         y.Button2.PerformClick()
                         Assert.Equal(3, NbLignes(Ouvert(Of achat_produit_Form)().ReportViewer1))
                         f.A6.PerformClick()
                         Dim z = Ouvert(Of Etat_achats_par_Famille_Form)()
                         z.d1.Text = Du : z.d2.Text = Au : z.Button1.PerformClick()
                         ' Boissons = 2000 + 3200 = 5200, and Conserves = 3000.
                         Assert.Equal({"Boissons=5200", "Conserves=3000"}, Lignes(z.Etat_achat_par_familleBindingSource, "famille", "Tot_achats"))
                         Assert.Equal(8200D, CDec(z.tot_gener.Text))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub La_consommation_par_date_et_par_produit()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Demarrer(p)
                         Modal(Of Etat_Consomation_Form)(p, Sub() f.ToolStripMenuItem3.PerformClick(),
                            Sub(x)
                                ' No dates are typed. BS0001 issues 3 × prix_achat 60 = 180.
                                Assert.Equal({"BS0001=180"}, Lignes(x.Etat_consomationBindingSource, "num_Bon", "montant"))
                                x.Button2.PerformClick()
                                Assert.Equal(1, NbLignes(Ouvert(Of consomation_Form)().ReportViewer1))
                            End Sub)
                         Modal(Of Etat_consomation_par_produit_Form)(p, Sub() f.ToolStripMenuItem4.PerformClick(),
                            Sub(x)
                                Assert.Equal({"P3=180"}, Lignes(x.Etat_consomation_par_produitBindingSource, "ref_prod", "montant"))
                                Assert.Equal(180D, CDec(x.tot_gener.Text))
                                x.Button2.PerformClick()
                                ' With no date typed, the print starts on 1 January 2026.
                                Assert.Equal(#1/1/2026#, CDate(Param(Ouvert(Of Etat_de_la_consomation_par_produit_Form)().ReportViewer1, "p1")))
                            End Sub)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub L_etat_104_donne_les_identifiants_fiscaux_et_les_ventes_de_chaque_client()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Demarrer(p)
                         f.ST9.PerformClick()
                         Dim x = Ouvert(Of Etat_clients_104_Form)()
                         ' Filled on opening, keyed by the client's mf_client. The report's second
                         ' data source (index 1) holds the two client rows.
                         Assert.Equal({"NIF-A=950", "NIF-B=1900"}, Lignes(x.Etat_clients_104BindingSource, "mf_client", "total_vente"))
                         Assert.Equal(2850D, CDec(x.tot_gener.Text))
                         Assert.Equal(2, NbLignes(x.ReportViewer1, 1))
                         x.d1.Text = "01/12/2026" : x.Button1.PerformClick()
                         ' From 1 December the November documents drop out: client 1 keeps FC0002
                         ' (400) and client 2 keeps BL0002 (1100).
                         Assert.Equal({"NIF-A=400", "NIF-B=1100"}, Lignes(x.Etat_clients_104BindingSource, "mf_client", "total_vente"))
                         Assert.Equal(#12/1/2026#, CDate(Param(x.ReportViewer1, "p1")))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub La_G50_somme_le_chiffre_d_affaires_la_TVA_et_le_timbre_de_la_periode()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Demarrer(p)
                         f.ST10.PerformClick()
                         Dim x = Ouvert(Of G50_Form)()
                         x.d1.Text = Du : x.d2.Text = Au : x.Button1.PerformClick()
                         Dim rv = x.ReportViewer1
                         ' Only invoices count here. ca19 = 800 + 400 from the two FC Tomate
                         ' lines, and tva19 = 152 + 76. ca9 is 0 because no invoice line is at 9%,
                         ' although the delivery notes have some.
                         Assert.Equal(1200D, CDec(Param(rv, "ca19")))
                         Assert.Equal(228D, CDec(Param(rv, "tva19")))
                         Assert.Equal(0D, CDec(Param(rv, "ca9")))
                         ' espece is FC0001, which has idf_mp 1 (800), and ca_soumis is FC0002,
                         ' which has idf_mp 2 (400). Their sum is tot_ca.
                         Assert.Equal(800D, CDec(Param(rv, "espece")))
                         Assert.Equal(9.52D, CDec(Param(rv, "mt_timbre")))
                         Assert.Equal(400D, CDec(Param(rv, "ca_soumis")))
                         Assert.Equal(1200D, CDec(Param(rv, "tot_ca")))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub L_etat_du_timbre_fiscal_liste_les_factures_timbrees_de_la_periode()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Demarrer(p)
                         f.ETF.PerformClick()
                         Dim x = Ouvert(Of Etat_Timbre_Fisc_Form)()
                         x.d1.Text = Du : x.d2.Text = Au : x.Button1.PerformClick()
                         Assert.Equal({"FC0001=9.52"}, Lignes(x.Etat_timbre_FiscalBindingSource, "num_Bon", "montant_timbre"))
                         ' 800 HT + 19% VAT 152 + stamp 9.52 = 961.52.
                         Assert.Equal(961.52D, CDec(x.Etat_timbre_FiscalBindingSource(0)("montant_ttc")))
                         Assert.Equal(#11/1/2026#, CDate(Param(x.ReportViewer1, "p1")))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Le_tableau_de_bord_ouvre_et_imprime_les_commandes_et_les_BL_en_attente()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Demarrer(p)
                         Cliquer(f.cmd_actives_Label)
                         ' mvt_idf stands in the amount slot, so each entry reads as num_Bon=key.
                         Assert.Equal({"CC0001=8", "CC0002=9"}, Lignes(Ouvert(Of Liste_commandes_actives_Form)().Commandes_activesBindingSource, "num_Bon", "mvt_idf"))
                         Cliquer(f.PictureBox2)
                         Assert.Equal(2, NbLignes(Ouvert(Of commandes_act_Form)().ReportViewer1))
                         Cliquer(f.cmd_depasse_Label)
                         ' CC0002 is due 30 November 2026 and CC0001 on 30 January 2027; only
                         ' CC0002 is expected as late.
                         Assert.Equal({"CC0002=9"}, Lignes(Ouvert(Of cmd_en_retard_Form)().Commandes_depasseesBindingSource, "num_Bon", "mvt_idf"))
                         Cliquer(f.PictureBox3)
                         Assert.Equal(1, NbLignes(Ouvert(Of commandes_retard_Form)().ReportViewer1))
                         Cliquer(f.bl_non_livrer)
                         ' BL0001 is excluded because livrer is 1, and the unpaid FC rows are not
                         ' listed.
                         Assert.Equal({"BL0002=5"}, Lignes(Ouvert(Of Bl_non_livre_Form)().BLs_non_LivrerBindingSource, "num_Bon", "mvt_idf"))
                         Cliquer(f.PictureBox9)
                         Assert.Equal(1, NbLignes(Ouvert(Of Bls_non_livre_Form)().ReportViewer1))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub Une_periode_sans_mouvement_remet_le_total_a_zero()
        SurUnFil(Sub()
                     Using p As New Pilote()
                         Dim f = Demarrer(p)
                         Dim fautes As New List(Of String)
                         ' End before start: no form checks it, the query returns no rows.
                         Dim inverser = Sub(x As Form)
                                            ' Find searches nested controls too and takes the
                                            ' first match, so each form must have d1, d2, Button1
                                            ' and tot_gener, or the index throws.
                                            Dim c = Function(nom As String) x.Controls.Find(nom, True)(0)
                                            c("d1").Text = Au : c("d2").Text = Du : CType(c("Button1"), Button).PerformClick()
                                            ' Failures are gathered with the form name so that one
                                            ' assertion at the end reports every form at once.
                                            If CDec(c("tot_gener").Text) <> 0 Then fautes.Add(x.Name & " " & c("tot_gener").Text)
                                        End Sub
                         ' These six forms open without a dialog step and stay open for the loop
                         ' below.
                         For Each entree In {f.v10, f.v11, f.v12, f.v13, f.A4, f.A6}
                             entree.PerformClick()
                         Next
                         ' ToList takes a snapshot, so forms opened or closed while the dates are
                         ' inverted do not disturb the enumeration. The main window is skipped.
                         For Each x In Application.OpenForms.Cast(Of Form).Where(Function(o) Not TypeOf o Is Demmarage_Form).ToList()
                             inverser(x)
                         Next
                         ' Valider with the default choice, which leads to the per-client and
                         ' per-supplier forms the following Modal calls wait for.
                         p.Quand(Of Masque_ventes_Form)(Sub(m) m.Button1.PerformClick())
                         p.Quand(Of Masque_Achats_Form)(Sub(m) m.Button1.PerformClick())
                         Modal(Of Etat_ventes_par_client_Form)(p, Sub() f.v9.PerformClick(), Sub(x) inverser(x))
                         Modal(Of Etat_achats_par_Fournisseur_Form)(p, Sub() f.A5.PerformClick(), Sub(x) inverser(x))
                         Modal(Of Etat_Consomation_Form)(p, Sub() f.ToolStripMenuItem3.PerformClick(), Sub(x) inverser(x))
                         Modal(Of Etat_consomation_par_produit_Form)(p, Sub() f.ToolStripMenuItem4.PerformClick(), Sub(x) inverser(x))
                         Assert.Empty(fautes)
                     End Using
                 End Sub)
    End Sub

End Class
