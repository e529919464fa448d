Imports Fen = IxroRa.My.MyProject

''' <summary>Trésorerie: payments, credit sheets, receivables and debts, cash accounts, expenses.</summary>
Public Class TresorerieTests

    ''' <summary>
    ''' Today's date as yyyy-MM-dd, the same text form the seeded SQL uses before " 00:00:00", so
    ''' rows dated with it fall on the day that the daily cash views and the day's payment lists
    ''' read.
    ''' </summary>
    Private Shared ReadOnly Jour As String = Date.Today.ToString("yyyy-MM-dd")

    ''' <summary>
    ''' Fresh data where client C001 owes BL 1 = 10 x 100 + 19 % = 1190 and supplier F001 is owed
    ''' BR 1 = 5 x 80 + 19 % = 476, then this SQL; the main window is opened as Admin for the body.
    ''' </summary>
    Private Shared Sub Scenario(sql As String, corps As Action(Of Pilote, Demmarage_Form))
        SurUnFil(Sub()
                     NouvellesDonnees()
                     ' Both notes are in exercise '26'. The BL (mvt 1) is 10 × 100 plus 19 % =
                     ' 1190 owed by client 1. The BR (mvt 2) is owed to supplier 1 on prix_achat:
                     ' 5 × 80 plus 19 % = 476. Versement depends on these mvt_idf values. The
                     ' caller's SQL is appended last, so it can update or extend these rows, and
                     ' its final statement needs no semicolon.
                     Requete("INSERT INTO client (idf_client, code_client, nom_client, exoneration_tva) VALUES (1, 'C001', 'Client Alpha', 0);" &
                             "INSERT INTO fournisseur (idf_four, code_Four, nom_four) VALUES (1, 'F001', 'Fournisseur Beta');" &
                             "INSERT INTO produit (idf_prod, ref_prod, libelle_prod) VALUES (1, 'P1', 'Produit un');" &
                             "INSERT INTO Mouvements (mvt_idf, num_Bon, code_doc, ex, idf_client, idf_four, date_bon, idf_mp) VALUES (1, '1', 'BL', '26', 1, NULL, '2026-02-01 00:00:00', 3), (2, '1', 'BR', '26', NULL, 1, '2026-02-02 00:00:00', NULL);" &
                             "INSERT INTO Mouvements_Detail (mvt_idf, code_doc, ex, idf_prod, nbr_carton, prix_vente, prix_achat, taux_tva, taux_remise) VALUES (1, 'BL', '26', 1, 10, 100, 80, 19, 0), (2, 'BR', '26', 1, 5, 100, 80, 19, 0);" & sql)
                     ' The Pilote is disposed once the body returns, whether or not its assertions
                     ' pass.
                     Using p As New Pilote()
                         corps(p, DemarrageTests.Demarrer(p, "1990"))
                     End Using
                 End Sub)
    End Sub

    ''' <summary>SQL for a payment of the client (reglement_cl, on BL 1) or to the supplier (reglement_fr, on BR 1).</summary>
    Private Shared Function Versement(table As String, montant As Integer, mode As Integer, Optional caisse As Integer = 1, Optional le As String = "2026-03-01") As String
        ' Any table name other than "reglement_cl" takes the supplier branch. Example:
        ' Versement("reglement_cl", 500, 2) gives "... VALUES ('26', '2026-03-01 00:00:00', 2, 1,
        ' 'CHQ1', 500, 'BL', 1, 1);" which puts 500 by mode 2 into cash box 1, on BL mvt 1, for
        ' client 1. Every payment built here carries piece 'CHQ1' and exercise '26'.
        Dim cl As Boolean = table = "reglement_cl"
        Return "INSERT INTO " & table & " (ex, date_reg, idf_mp, caisse_idf, n_piece, montant, code_doc, mvt_idf, " & If(cl, "idf_client", "idf_four") &
               ") VALUES ('26', '" & le & " 00:00:00', " & mode & ", " & caisse & ", 'CHQ1', " & montant & If(cl, ", 'BL', 1, 1);", ", 'BR', 2, 1);")
    End Function

    ''' <summary>Prints from a credit sheet: its mask (modal) asks for the global (C1) or detailed (C2) state; the report shown is read, then closed.</summary>
    Private Shared Function Imprimer(Of E As Form)(p As Pilote, bouton As ToolStripButton, detail As Boolean, lire As Func(Of E, Object)) As Object
        ' Stays Nothing if no report of type E ever opens, so a caller's equality check fails
        ' instead of throwing here.
        Dim lu As Object = Nothing
        ' Handlers for both the client and the supplier masks are registered, so one helper serves
        ' both sheets. Only the mask that the clicked button opens answers. The masks are modal,
        ' so the handlers must be in place before the click.
        p.Quand(Of Masque_credit_client_Form)(Sub(m)
                                                  m.C2.Checked = detail
                                                  m.Button1.PerformClick()
                                              End Sub)
        p.Quand(Of masque_credit_fournisseur_Form)(Sub(m)
                                                       m.C2.Checked = detail
                                                       m.Button1.PerformClick()
                                                   End Sub)
        ' The reader runs on the report form first, and the form is closed only after the values
        ' are taken.
        p.Quand(Of E)(Sub(r)
                          lu = lire(r)
                          r.Close()
                      End Sub)
        ' The click comes last: it runs the whole chain (mask, then report) through the handlers
        ' registered above, and returns what the reader captured.
        bouton.PerformClick()
        Return lu
    End Function

    <Fact>
    Public Sub Un_versement_par_cheque_sur_le_BL_solde_la_fiche_client_et_imprime_le_recu()
        ' The extra FC for the same client has no detail lines. It leaves the balance at 1190 and
        ' is used to show that a payment on the BL does not rewrite the FC's mode or cheque
        ' number.
        Scenario("INSERT INTO Mouvements (mvt_idf, num_Bon, code_doc, ex, idf_client, date_bon, idf_mp) VALUES (3, '1', 'FC', '26', 1, '2026-02-01 00:00:00', 3);", Sub(p, f)
            f.bt7.PerformClick()
            Dim fc = Fen.Forms.Fiche_credir_client_Form
            Assert.Equal(FormatNumber(1190, 2), fc.Solde_finalTextBox.Text)
            fc.reg_par_bon.PerformClick()
            Dim rc = Fen.Forms.Reglement_Client_Form
            ' Paying by note pre-fills the amount with the whole BL total, unformatted.
            Assert.Equal("1190", rc.MontantTextBox.Text)
            ' Mode 2 demands a piece number, as the refusal test shows, so CHQ123 is typed before
            ' validating.
            Saisir(rc.mode_pmt_ComboBox, "SelectedValue", 2)
            Saisir(rc.N_pieceTextBox, "Text", "CHQ123")
            Saisir(rc.MontantTextBox, "Text", "500")
            ' Answers Yes to the question asked after validation. Here that leads to the receipt
            ' read below.
            p.Reponse = DialogResult.Yes
            rc.valider_Button.PerformClick()
            ' The row is tied to BL mvt 1 with code_doc 'BL' and lands in cash box 1 by default.
            Assert.Equal("500;2;CHQ123;1;BL;1", Requete("SELECT montant || ';' || idf_mp || ';' || n_piece || ';' || mvt_idf || ';' || code_doc || ';' || caisse_idf FROM reglement_cl"))
            ' The invoice beside the BL keeps its own payment mode.
            Assert.Equal("3;", Requete("SELECT idf_mp || ';' || IFNULL(N_cheque, '') FROM Mouvements WHERE mvt_idf = 3"))
            ' The receipt's p2 parameter holds the amount with a decimal comma.
            Assert.Equal("500,00", Fen.Forms.Bon_de_Recu_Form.ReportViewer1.LocalReport.GetParameters()("p2").Values(0))
            ' 1190 − 500 = 690.
            Assert.Equal(FormatNumber(690, 2), fc.Solde_finalTextBox.Text)
            Assert.Equal(1, fc.Reglement_clBindingSource.Count)
        End Sub)
    End Sub

    <Fact>
    Public Sub Modifier_un_versement_client_refait_le_solde_et_le_recu()
        ' A 500 payment by mode 2 is already on BL 1, so the sheet opens at 1190 − 500 = 690.
        Scenario(Versement("reglement_cl", 500, 2), Sub(p, f)
            f.bt7.PerformClick()
            Dim fc = Fen.Forms.Fiche_credir_client_Form
            Assert.Equal(FormatNumber(690, 2), fc.Solde_finalTextBox.Text)
            ' Set before opening the edit form, so the confirmation it raises is accepted.
            p.Reponse = DialogResult.Yes
            fc.ToolStripButton17.PerformClick()
            Dim mc = Fen.Forms.modifier_reglement_client_Form
            Assert.Equal("500", mc.MontantTextBox.Text)
            Saisir(mc.MontantTextBox, "Text", "600")
            mc.valider_Button.PerformClick()
            ' Only the amount changes: the mode and the piece 'CHQ1' from Versement are kept.
            Assert.Equal("600;2;CHQ1", Requete("SELECT montant || ';' || idf_mp || ';' || n_piece FROM reglement_cl"))
            ' 1190 − 600 = 590.
            Assert.Equal(FormatNumber(590, 2), fc.Solde_finalTextBox.Text)
            fc.ToolStripButton6.PerformClick()
            Dim recu = Fen.Forms.Bon_de_Recu_Form.ReportViewer1.LocalReport.GetParameters()
            ' p1 is the amount in words, asserted with the exact spacing the application produces,
            ' double spaces included.
            Assert.Equal("SIX CENT  DINARS ET  ZERO  CENTIME(S) ", recu("p1").Values(0))
            Assert.Equal("600,00", recu("p2").Values(0))
        End Sub)
    End Sub

    <Fact>
    Public Sub Un_solde_initial_client_de_quelques_centimes_puis_nul_est_enregistre_tel_quel()
        Scenario("", Sub(p, f)
            f.bt7.PerformClick()
            ' The same client/exercise row is written twice. The first write checks that 0,40
            ' (decimal comma) is not rounded away. The second checks that 0 is stored rather than
            ' skipped. CDec evens out the numeric type that the query returns.
            For Each m In {("0,40", 0.4D), ("0", 0D)}
                Fen.Forms.Fiche_credir_client_Form.solde_init_Button.PerformClick()
                Saisir(Fen.Forms.solde_init_clientForm.MontantTextBox, "Text", m.Item1)
                Fen.Forms.solde_init_clientForm.Button1.PerformClick()
                Assert.Equal(m.Item2, CDec(Requete("SELECT montant FROM credit_init_client WHERE idf_client = 1 AND ex = '26'")))
            Next
        End Sub)
    End Sub

    <Fact>
    Public Sub Un_versement_libre_nul_ou_par_cheque_sans_numero_est_refuse()
        Scenario("", Sub(p, f)
            f.bt7.PerformClick()
            Dim fc = Fen.Forms.Fiche_credir_client_Form
            ' No payment yet: the receipt button has nothing to print.
            fc.ToolStripButton6.PerformClick()
            Assert.False(Application.OpenForms.OfType(Of Bon_de_Recu_Form).Any())
            ' This button opens a free payment form that is not bound to a note, hence mvt_idf −1
            ' below.
            fc.ToolStripButton12.PerformClick()
            Dim rc = Fen.Forms.Reglement_Client_Form
            ' Validating with the amount left empty is refused.
            rc.valider_Button.PerformClick()
            Assert.Contains("Opération impossible ! Montant Null !", p.Messages)
            ' A few centimes are an amount.
            Saisir(rc.MontantTextBox, "Text", "0,40")
            Saisir(rc.mode_pmt_ComboBox, "SelectedValue", 2)
            rc.valider_Button.PerformClick()
            Assert.Contains("le Numéro de Chéque est Obligatoire", p.Messages)
            ' Neither refused validation wrote a row.
            Assert.Equal(0L, Requete("SELECT count(*) FROM reglement_cl"))
            ' Mode 1 needs no piece number.
            Saisir(rc.mode_pmt_ComboBox, "SelectedValue", 1)
            ' Answering No to the question after validation still keeps the payment; it only
            ' declines what follows.
            p.Reponse = DialogResult.No
            rc.valider_Button.PerformClick()
            ' 0,40 is stored as 0.4, and mvt_idf −1 marks a payment with no note.
            Assert.Equal("0.4;1;-1", Requete("SELECT montant || ';' || idf_mp || ';' || mvt_idf FROM reglement_cl"))
            ' 1190 − 0.40 = 1189.60.
            Assert.Equal(FormatNumber(1189.6, 2), fc.Solde_finalTextBox.Text)
        End Sub)
    End Sub

    <Fact>
    Public Sub Un_versement_fournisseur_en_especes_puis_modifie_solde_la_fiche()
        Scenario("", Sub(p, f)
            f.bt3.PerformClick()
            Dim ff = Fen.Forms.Fiche_credit_Fournisseur_Form
            Assert.Equal(FormatNumber(476, 2), ff.Solde_finalTextBox.Text)
            ff.reg_par_bon.PerformClick()
            Dim rf = Fen.Forms.Reglement_Fournisseur_Form
            ' The supplier form pre-fills the whole BR total, 476, and defaults to mode 1, shown
            ' as Espèces.
            Assert.Equal("476", rf.MontantTextBox.Text)
            Assert.Equal("Espèces", rf.mode_pmt_ComboBox.Text)
            Saisir(rf.MontantTextBox, "Text", "300")
            ' Unlike the client side, no answer is set before validating here.
            rf.valider_Button.PerformClick()
            ' Tied to BR mvt 2, mode 1, cash box 1.
            Assert.Equal("300;1;2;BR;1", Requete("SELECT montant || ';' || idf_mp || ';' || mvt_idf || ';' || code_doc || ';' || caisse_idf FROM reglement_fr"))
            ' 476 − 300 = 176.
            Assert.Equal(FormatNumber(176, 2), ff.Solde_finalTextBox.Text)
            p.Reponse = DialogResult.Yes
            ' On the supplier sheet this button opens the edit of the current payment; the Yes set
            ' just before confirms it.
            ff.ToolStripButton12.PerformClick()
            Dim mf = Fen.Forms.Modifier_Reglement_Fournisseur_Form
            Saisir(mf.MontantTextBox, "Text", "350")
            mf.valider_Button.PerformClick()
            Assert.Equal(350L, Requete("SELECT montant FROM reglement_fr"))
            ' 476 − 350 = 126.
            Assert.Equal(FormatNumber(126, 2), ff.Solde_finalTextBox.Text)
            ' A year with no receipt leaves nothing to pay by receipt.
            ff.ExMaskedTextBox.Text = "25"
            ff.reg_par_bon.PerformClick()
            Assert.Equal(1L, Requete("SELECT count(*) FROM reglement_fr"))
        End Sub)
    End Sub

    <Fact>
    Public Sub Les_fiches_de_credit_imprimees_reportent_le_solde_d_avant_la_date()
        ' The client pays 400 by mode 2 and the supplier is paid 300 by mode 1, both on 2026-03-01
        ' and so after the notes of early February.
        Scenario(Versement("reglement_cl", 400, 2) & Versement("reglement_fr", 300, 1), Sub(p, f)
            f.bt7.PerformClick()
            Dim fc = Fen.Forms.Fiche_credir_client_Form.ToolStripButton1
            ' The global client state. A first run with an empty start date only raises the period
            ' message checked below. With d1 = 15/02/2026, the BL of 01/02 is carried in p3 as
            ' 1190 and only the 400 payment of 01/03 is listed, in the recette column.
            Assert.Equal({FormatNumber(1190, 2), 1, 400D}, Imprimer(Of Etat_credit_client_Form)(p, fc, False, Function(r)
                r.d1.Text = ""
                r.Button1.PerformClick()
                r.d1.Text = "15/02/2026"
                r.Button1.PerformClick()
                Return {r.ReportViewer1.LocalReport.GetParameters()("p3").Values(0), r.Etat_credit_clientBindingSource.Count, r.Etat_credit_clientBindingSource.Current("recette")}
            End Function))
            Assert.Contains("Veuillez saisir la période (Du / Au) !", p.Messages)
            ' The detailed state is run with no date typed: nothing is carried (p3 = 0), and both
            ' the BL and the payment are listed.
            Assert.Equal({FormatNumber(0, 2), 2}, Imprimer(Of Etat_credit_client_Detail_Form)(p, fc, True, Function(r) {r.ReportViewer1.LocalReport.GetParameters()("p3").Values(0), r.Etat_credit_client_detailBindingSource.Count}))
            f.bt3.PerformClick()
            Dim ff = Fen.Forms.Fiche_credit_Fournisseur_Form.ToolStripButton1
            ' Same scheme for the supplier: the BR's 476 is carried before 15/02/2026, and the 300
            ' payment is the single row listed.
            Assert.Equal({FormatNumber(476, 2), 1, 300D}, Imprimer(Of Etat_credit_fournisseur_Form)(p, ff, False, Function(r)
                r.d1.Text = "15/02/2026"
                r.Button1.PerformClick()
                Return {r.ReportViewer1.LocalReport.GetParameters()("p3").Values(0), r.Eat_credit_fourBindingSource.Count, r.Eat_credit_fourBindingSource.Current("recette")}
            End Function))
            ' The supplier detail lists both the BR and the payment.
            Assert.Equal(2, Imprimer(Of Etat_credit_fournisseur_Detail_Form)(p, ff, True, Function(r) r.Etat_credit_four_detailBindingSource.Count))
        End Sub)
    End Sub

    <Fact>
    Public Sub Les_etats_des_creances_et_des_dettes_donnent_les_soldes_non_nuls()
        ' C002 has no movements, so its balance is zero. Its INSERT is the last statement, so it
        ' needs no semicolon.
        Scenario(Versement("reglement_cl", 400, 2) & Versement("reglement_fr", 300, 1) &
                 "INSERT INTO client (idf_client, code_client, nom_client) VALUES (2, 'C002', 'Client sans dette')", Sub(p, f)
            f.T1.PerformClick()
            Dim ec = Fen.Forms.Etat_des_creances_Form
            ' By default only non-zero balances are listed: client 1 at 1190 − 400 = 790.
            Assert.Equal(1, ec.Etat_des_creances_globalBindingSource.Count)
            Assert.Equal(790D, CDec(ec.Etat_des_creances_globalBindingSource.Current("solde_final")))
            ' Ticking the box brings in zero balances too, so C002 appears.
            ec.Test_CheckBox.Checked = True
            Assert.Equal(2, ec.Etat_des_creances_globalBindingSource.Count)
            ' The print takes the rows as currently filtered: both clients.
            ec.BouttonImprimer.PerformClick()
            Assert.Equal(2, Fen.Forms.Etat_Creances_Form.Etat_des_creances_globalBindingSource.Count)
            ec.Test_CheckBox.Checked = False
            ' The search on "sans" matches only C002. With zero balances hidden, nothing remains;
            ' ticking the box shows it again.
            ec.RechTextBox.Text = "sans"
            Assert.Equal(0, ec.Etat_des_creances_globalBindingSource.Count)
            ec.Test_CheckBox.Checked = True
            Assert.Equal(1, ec.Etat_des_creances_globalBindingSource.Count)
            ec.Test_CheckBox.Checked = False
            ec.RechTextBox.Text = ""
            ' With the filters back to default, this button opens the client sheet on the current
            ' row, Client Alpha.
            ec.etat_creances_boutton.PerformClick()
            Assert.Equal("Client Alpha", Fen.Forms.Fiche_credir_client_Form.client.Text)
            f.T2.PerformClick()
            Dim ed = Fen.Forms.Etat_des_Dettes_Form
            Assert.Equal(1, ed.Etat_des_dettes_GlobalBindingSource.Count)
            ' 476 − 300 = 176.
            Assert.Equal(176D, CDec(ed.Etat_des_dettes_GlobalBindingSource.Current("solde_final")))
            ed.BouttonImprimer.PerformClick()
            Assert.Equal(1, Fen.Forms.Etat_Dettes_Form.Etat_des_dettes_GlobalBindingSource.Count)
        End Sub)
    End Sub

    <Fact>
    Public Sub Avec_l_option_client_fournisseur_les_etats_et_la_fiche_nettent_les_deux_soldes()
        ' format_zero = 1 switches on the client-supplier netting. Linking client 1 to supplier 1
        ' makes each balance offset the other.
        Scenario(Versement("reglement_cl", 400, 2) & Versement("reglement_fr", 300, 1) &
                 "UPDATE preferences SET format_zero = 1; UPDATE client SET idf_four = 1, exoneration_tva = 1", Sub(p, f)
            f.Button3.PerformClick()
            ' The net is (1190 − 400) − (476 − 300) = 790 − 176 = 614. The creances variant form
            ' is opened by Button3.
            Assert.Equal(614D, CDec(Fen.Forms.Etat_des_creances1_Form.Etat_des_creances_globalBindingSource.Current("libre")))
            f.Button4.PerformClick()
            ' The debts side shows the same net with the opposite sign.
            Assert.Equal(-614D, CDec(Fen.Forms.Etat_des_Dettes1_Form.Etat_des_dettes_GlobalBindingSource.Current("libre")))
            ' With the option on, the plain creances form is never opened.
            Assert.False(Application.OpenForms.OfType(Of Etat_des_creances_Form).Any())
            f.bt7.PerformClick()
            Dim fc = Fen.Forms.Fiche_credir_client_Form
            Assert.Equal(FormatNumber(614, 2), fc.Solde_finalTextBox.Text)
            ' The sheet shows d2 when the client has a linked supplier.
            Assert.True(fc.d2.Visible)
            ' With the option on, the sheet prints through the _2 report, which holds one row.
            Assert.Equal(1, Imprimer(Of Etat_credit_client_2_Form)(p, fc.ToolStripButton1, False, Function(r) r.Etat_des_creancesBindingSource.Count))
        End Sub)
    End Sub

    <Fact>
    Public Sub Avec_l_option_client_fournisseur_un_fournisseur_qui_n_est_pas_client_garde_son_solde_net()
        ' The option is on, but no client points to supplier 1, so there is nothing to net
        ' against.
        Scenario(Versement("reglement_fr", 300, 1) & "UPDATE preferences SET format_zero = 1", Sub(p, f)
            f.Button4.PerformClick()
            Dim ed = Fen.Forms.Etat_des_Dettes1_Form
            ' The supplier keeps its own 476 − 300 = 176 as the net.
            Assert.Equal(176D, CDec(ed.Etat_des_dettes_GlobalBindingSource.Current("libre")))
            ed.BouttonImprimer.PerformClick()
            ' The printed report's "Etat_dettes" source is bound to a BindingSource that carries
            ' the same net.
            Assert.Equal(176D, CDec(CType(Fen.Forms.Etat_Dettes1_Form.ReportViewer1.LocalReport.DataSources("Etat_dettes").Value, BindingSource).Current("libre")))
            ed.ToolStripButton1.PerformClick()
            Dim ff = Fen.Forms.Fiche_credit_Fournisseur_Form
            ' DataGridView.OnCellClick is protected, so it is invoked by reflection to click cell
            ' (0,0). This loads the first supplier into the sheet.
            GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ff.FournisseurDataGridView, {New DataGridViewCellEventArgs(0, 0)})
            Assert.Equal(FormatNumber(176, 2), ff.Solde_finalTextBox.Text)
            ' d2 stays hidden because the supplier has no linked client.
            Assert.False(ff.d2.Visible)
        End Sub)
    End Sub

    <Fact>
    Public Sub Avec_l_option_client_fournisseur_la_fiche_ouvre_et_supprime_un_versement_d_un_fournisseur_qui_n_est_pas_client()
        Scenario(Versement("reglement_fr", 300, 1) & "UPDATE preferences SET format_zero = 1", Sub(p, f)
            f.bt3.PerformClick()
            Dim ff = Fen.Forms.Fiche_credit_Fournisseur_Form
            Assert.Equal("Fournisseur Beta", ff.fournisseur.Text)
            Assert.Equal(FormatNumber(176, 2), ff.Solde_finalTextBox.Text)
            ' The sheet lists the BR as the one purchase and the 300 as the one payment.
            Assert.Equal(1, ff.Achats_par_fournisseurBindingSource.Count)
            Assert.Equal(1, ff.Reglement_frBindingSource.Count)
            p.Reponse = DialogResult.Yes
            ' The deletion is confirmed by the Yes. Once the payment is removed, the balance goes
            ' back to the full 476.
            ff.supprimer_btn.PerformClick()
            Assert.Equal(FormatNumber(476, 2), ff.Solde_finalTextBox.Text)
        End Sub)
    End Sub

    <Fact>
    Public Sub Deux_caisses_depot_retrait_et_transfert_donnent_chaque_solde()
        Scenario("", Sub(p, f)
            f.T4.PerformClick()
            Dim ce = Fen.Forms.caisse_entreprise_Form
            ' Each new cash box is typed in and saved. The existing box 1 makes them ids 2 and 3,
            ' as the query below checks.
            For Each c In {("Caisse A", "1000"), ("Banque B", "0")}
                ce.Nouveau_btn.PerformClick()
                Saisir(ce.LibelleTextBox, "Text", c.Item1)
                Saisir(ce.MontantTextBox, "Text", c.Item2)
                ce.enregistrer_btn.PerformClick()
            Next
            Assert.Equal("2;Caisse A;1000 / 3;Banque B;0", Requete("SELECT group_concat(caisse_idf || ';' || libelle || ';' || montant, ' / ') FROM caisses_entreprise WHERE caisse_idf > 1"))
            f.T5.PerformClick()
            Dim mv = Fen.Forms.mvt_caisse_Form
            ' A deposit of 500 and a withdrawal of 200, both on cash box 2 (c4).
            For Each m In {(mv.DepotRadioButton, "500"), (mv.RetraitRadioButton, "200")}
                mv.Nouveau_btn.PerformClick()
                Saisir(m.Item1, "Checked", True)
                Saisir(mv.c3, "Text", m.Item2)
                Saisir(mv.c4, "SelectedValue", 2)
                mv.enregistrer_btn.PerformClick()
            Next
            f.T9.PerformClick()
            Dim tf = Fen.Forms.Transfert_Fond_Form
            tf.Nouveau_btn.PerformClick()
            ' The transfer goes from box 2 (c3, the source) to box 3 (c4).
            Saisir(tf.c3, "SelectedValue", 2)
            Saisir(tf.c4, "SelectedValue", 3)
            Saisir(tf.c5, "Text", "150")
            tf.enregistrer_btn.PerformClick()
            f.T8.PerformClick()
            Dim cj = Fen.Forms.Caisse_Journaliere_Form
            ' The daily net includes the opening amount. Box 2: 1000 + 500 − 200 − 150 = 1150. Box
            ' 3: 0 + 150 = 150.
            For Each c In {(2, 1000, 1150), (3, 0, 150)}
                cj.ComboBox1.SelectedValue = c.Item1
                cj.valider_Button.PerformClick()
                Assert.Equal(FormatNumber(c.Item2, 2), cj.solde_init_TextBox.Text)
                Assert.Equal(FormatNumber(c.Item3, 2), cj.recette_net_TextBox.Text)
            Next
        End Sub)
    End Sub

    <Fact>
    Public Sub Les_saisies_de_tresorerie_incompletes_sont_refusees()
        ' The nature LO exists but is not chosen at first, so the first expense save lacks it.
        Scenario("INSERT INTO nature_charges (code_doc, libelle_doc) VALUES ('LO', 'Loyer')", Sub(p, f)
            f.T9.PerformClick()
            Dim tf = Fen.Forms.Transfert_Fond_Form
            tf.Nouveau_btn.PerformClick()
            Saisir(tf.c5, "Text", "150")
            ' The transfer has an amount but no source box and is refused.
            tf.enregistrer_btn.PerformClick()
            f.T5.PerformClick()
            Dim mv = Fen.Forms.mvt_caisse_Form
            mv.Nouveau_btn.PerformClick()
            Saisir(mv.c3, "Text", "100")
            mv.enregistrer_btn.PerformClick()
            ' The transfer and the cash movement each raise the same missing-source message, hence
            ' two.
            Assert.Equal(2, p.Messages.Where(Function(m) m = "Attention ! Veuillez renseigner le champ <Caisse Source>").Count())
            f.T3.PerformClick()
            Dim ch = Fen.Forms.Charges_entreprise_Form
            ch.Nouveau_btn.PerformClick()
            Saisir(ch.Mt_depTextBox, "Text", "900")
            ch.enregistrer_btn.PerformClick()
            Assert.Contains("Attention ! Veuillez renseigner le champ <Nature de la Charge>", p.Messages)
            ' With a nature chosen, mode 2 still needs a cheque number.
            Saisir(ch.Nature_ComboBox, "SelectedValue", "LO")
            Saisir(ch.Mode_pmt_ComboBox, "SelectedValue", 2)
            ch.enregistrer_btn.PerformClick()
            Assert.Contains("le Numéro de Chéque est Obligatoire", p.Messages)
            ' None of the three refused entries wrote a row in its table.
            Assert.Equal(0L, Requete("SELECT (SELECT count(*) FROM Transfer_Fond) + (SELECT count(*) FROM Mouvements_de_caisse) + (SELECT count(*) FROM charges)"))
        End Sub)
    End Sub

    <Fact>
    Public Sub Un_exercice_cloture_refuse_versements_mouvements_transferts_et_depenses()
        ' Closing the exercise must block every entry point tried below.
        Scenario("UPDATE Exercice SET cloture = 1", Sub(p, f)
            f.bt7.PerformClick()
            Fen.Forms.Fiche_credir_client_Form.reg_par_bon.PerformClick()
            f.bt3.PerformClick()
            Fen.Forms.Fiche_credit_Fournisseur_Form.reg_par_bon.PerformClick()
            f.T5.PerformClick()
            Fen.Forms.mvt_caisse_Form.Nouveau_btn.PerformClick()
            f.T9.PerformClick()
            Fen.Forms.Transfert_Fond_Form.Nouveau_btn.PerformClick()
            f.T3.PerformClick()
            Fen.Forms.Charges_entreprise_Form.Nouveau_btn.PerformClick()
            ' Five entry points, each refused once with the same message.
            Assert.Equal(5, p.Messages.Where(Function(m) m = "Opération n’est pas Autorisée ! Exercice Cloturer").Count())
            Assert.False(Application.OpenForms.OfType(Of Reglement_Client_Form).Any() Or Application.OpenForms.OfType(Of Reglement_Fournisseur_Form).Any())
            ' The expense form added no row after the refused Nouveau.
            Assert.Equal(0, Fen.Forms.Charges_entreprise_Form.ChargesBindingSource.Count)
        End Sub)
    End Sub

    <Fact>
    Public Sub Les_depenses_de_deux_natures_s_impriment_par_jour_par_nature_et_par_mode()
        Scenario("INSERT INTO nature_charges (code_doc, libelle_doc) VALUES ('LO', 'Loyer'), ('EL', 'Electricité')", Sub(p, f)
            f.T3.PerformClick()
            Dim ch = Fen.Forms.Charges_entreprise_Form
            ' LO is paid by cheque with its number; EL is paid in cash with the number left empty.
            For Each d In {("LO", "25000", 2, "CH77"), ("EL", "3200", 1, "")}
                ch.Nouveau_btn.PerformClick()
                Saisir(ch.Nature_ComboBox, "SelectedValue", d.Item1)
                Saisir(ch.Mt_depTextBox, "Text", d.Item2)
                Saisir(ch.Mode_pmt_ComboBox, "SelectedValue", d.Item3)
                Saisir(ch.N_chequeTextBox, "Text", d.Item4)
                ch.enregistrer_btn.PerformClick()
            Next
            ' In SQLite, || with NULL gives NULL and group_concat skips NULLs. So the empty field
            ' in "EL;1;3200;;1" shows that n_cheque is stored as an empty string. Both expenses go
            ' to cash box 1.
            Assert.Equal("LO;2;25000;CH77;1 / EL;1;3200;;1", Requete("SELECT group_concat(code_doc || ';' || idf_mp || ';' || mt_dep || ';' || n_cheque || ';' || caisse_idf, ' / ') FROM charges"))
            ch.Imp_journalier_btn.PerformClick()
            Assert.Equal(2, Fen.Forms.Etat_Charges_JournalierForm.etat_journalier_DesChargesBindingSource.Count)
            ch.Imp_nature_btn.PerformClick()
            Dim en = Fen.Forms.Etat_par_TypeCahrgesForm
            ' Filtering the nature state on EL leaves only its 3200.
            en.ComboBox1.SelectedValue = "EL"
            en.Button1.PerformClick()
            Assert.Equal({3200D}, en.etat_des_chargesParNatureBindingSource.Cast(Of DataRowView).Select(Function(r) CDec(r("mt_dep"))))
            ch.Imp_mode_btn.PerformClick()
            Dim em = Fen.Forms.Etat_charges_par_modePMTForm
            ' Filtering on mode 2 leaves only the cheque-paid Loyer.
            em.ComboBox1.SelectedValue = 2
            em.Button1.PerformClick()
            Assert.Equal({"Loyer"}, em.etat_des_chargesParModePMTBindingSource.Cast(Of DataRowView).Select(Function(r) CStr(r("nature_charge"))))
        End Sub)
    End Sub

    <Fact>
    Public Sub La_recette_du_jour_d_une_caisse_part_du_solde_d_avant_et_compte_versements_et_depenses()
        ' The UPDATE runs before Banque is inserted, so only box 1 gets 100. The 400 of 2026-01-10
        ' precedes today; the 700 goes to box 2; the rest is dated today on box 1.
        Scenario("UPDATE caisses_entreprise SET montant = 100; INSERT INTO caisses_entreprise (caisse_idf, libelle, montant) VALUES (2, 'Banque', 0);" &
                 "INSERT INTO charges (code_doc, ex, date_dep, idf_mp, mt_dep, caisse_idf) VALUES ('LO', '26', '" & Jour & " 00:00:00', 1, 3200, 1);" &
                 Versement("reglement_cl", 400, 1, 1, "2026-01-10") & Versement("reglement_cl", 500, 1, 1, Jour) &
                 Versement("reglement_cl", 700, 2, 2, Jour) & Versement("reglement_fr", 300, 1, 1, Jour), Sub(p, f)
            f.Button5.PerformClick()
            Dim cj = Fen.Forms.Caisse_Journaliere_Form
            ' The daily cash form opens on the main box.
            Assert.Equal("Caisse principale", cj.ComboBox1.Text)
            ' Today's rows on box 1: the client 500, the supplier 300 and the 3200 expense. The
            ' 700 on box 2 and the earlier 400 are not among them.
            Assert.Equal(3, cj.Tot_recetteBindingSource.Count)
            ' The opening balance is the box amount plus earlier movements: 100 + 400 = 500.
            Assert.Equal(FormatNumber(500, 2), cj.solde_init_TextBox.Text)
            ' 500 + 500 − 300 − 3200 = −2500.
            Assert.Equal(FormatNumber(-2500, 2), cj.recette_net_TextBox.Text)
            ' Control.OnClick is protected, so it is invoked by reflection to click the picture
            ' that prints the cash state.
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(cj.PictureBox1, {EventArgs.Empty})
            Dim etat = Fen.Forms.Etat_de_la_Caisse_Form.ReportViewer1.LocalReport.GetParameters()
            Assert.Equal(FormatNumber(500, 2), etat("p3").Values(0))
            Assert.Equal(FormatNumber(-2500, 2), etat("p4").Values(0))
        End Sub)
    End Sub

    <Fact>
    Public Sub Les_listes_des_versements_du_jour_se_filtrent_et_se_totalisent_par_mode()
        ' Client payments today: 400 by mode 2 and 100 by mode 1. The 50 is dated 2026-03-01 and
        ' falls outside today's list. Supplier payments today: 300 by mode 1 and 80 by mode 2.
        Scenario(Versement("reglement_cl", 400, 2, 1, Jour) & Versement("reglement_cl", 100, 1, 1, Jour) & Versement("reglement_cl", 50, 1) &
                 Versement("reglement_fr", 300, 1, 1, Jour) & Versement("reglement_fr", 80, 2, 1, Jour), Sub(p, f)
            f.Button6.PerformClick()
            Dim lc = Fen.Forms.Liste_Reglements_Clients_Form
            ' Each list opens with no mode shown, as it filters on none.
            Assert.Equal("", lc.ModeComboBox.Text)
            ' Filtering on mode 2 keeps only the 400 cheque.
            lc.ModeComboBox.SelectedValue = 2
            lc.Button1.PerformClick()
            Assert.Equal(1, lc.Liste_reglements_clientBindingSource.Count)
            Assert.Equal(FormatNumber(400, 2), lc.tot_gener.Text)
            ' Button3 drops the mode filter: 400 + 100 = 500.
            lc.Button3.PerformClick()
            Assert.Equal(FormatNumber(500, 2), lc.tot_gener.Text)
            lc.Button2.PerformClick()
            ' The printed list carries the two rows now shown.
            Assert.Equal(2, Fen.Forms.reglmt_client_Form.Liste_reglements_clientBindingSource.Count)
            f.T7.PerformClick()
            Dim lf = Fen.Forms.liste_reglements_fournisseur_Form
            Assert.Equal("", lf.ModeComboBox.Text)
            lf.ModeComboBox.SelectedValue = 2
            lf.Button1.PerformClick()
            Assert.Equal(FormatNumber(80, 2), lf.tot_gener.Text)
            lf.Button3.PerformClick()
            ' 300 + 80 = 380.
            Assert.Equal(FormatNumber(380, 2), lf.tot_gener.Text)
            lf.Button2.PerformClick()
            Assert.Equal(2, Fen.Forms.Reglmt_Four_Form.Liste_reglements_FournisseurBindingSource.Count)
        End Sub)
    End Sub

    <Fact>
    Public Sub La_liste_des_versements_clients_vide_totalise_zero()
        Scenario(Versement("reglement_cl", 400, 2, 1, Jour), Sub(p, f)
            f.Button6.PerformClick()
            Dim lc = Fen.Forms.Liste_Reglements_Clients_Form
            ' With no mode chosen, Button1 does not filter by mode, so the 400 shows.
            lc.Button1.PerformClick()
            Assert.Equal(FormatNumber(400, 2), lc.tot_gener.Text)
            ' No cash payment exists, and the empty result still totals 0,00 rather than leaving
            ' the field stale.
            lc.ModeComboBox.SelectedValue = 1
            lc.Button1.PerformClick()
            Assert.Equal(FormatNumber(0, 2), lc.tot_gener.Text)
            lc.Button3.PerformClick()
            Assert.Equal(FormatNumber(400, 2), lc.tot_gener.Text)
            ' Dates are typed dd/MM/yyyy. 1–2 January 2026 excludes today's payment, so the total
            ' is 0.
            lc.d1.Text = "01/01/2026"
            lc.d2.Text = "02/01/2026"
            lc.Button3.PerformClick()
            Assert.Equal(FormatNumber(0, 2), lc.tot_gener.Text)
        End Sub)
    End Sub

End Class
