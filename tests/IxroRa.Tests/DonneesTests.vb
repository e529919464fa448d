Imports IxroRa.Renvora2017DataSetTableAdapters


''' <summary>The program's own adapters on the shipped database, through the OleDb stand-in.</summary>
Public Class DonneesTests

    ''' <summary>
    ''' Writes a Mouvements header and two detail lines through the generated adapters, then reads
    ''' back the key and the computed totals, so the insert, the reload and the totals query are all
    ''' checked in one pass.
    ''' </summary>
    <Fact>
    Public Sub Un_bon_ecrit_par_son_adaptateur_se_relit_avec_sa_cle_et_ses_totaux()
        NouvellesDonnees()
        Dim ds As New Renvora2017DataSet()
        Dim mvt As New MouvementsTableAdapter()
        Dim r = ds.Mouvements.NewMouvementsRow()
        r.num_Bon = "000001" : r.code_doc = "BL" : r.ex = "26" : r.date_bon = #1/31/2026# : r.montant_remise = 1.5D : r.livrer = False
        ds.Mouvements.AddMouvementsRow(r)
        mvt.Update(ds.Mouvements)
        ' The key exists only once the database has assigned it, so the table is refilled for
        ' exercise 26 and type BL. The test expects the new bon to be the only matching row, which
        ' makes it row 0.
        mvt.Fill(ds.Mouvements, "26", "BL")
        Dim cle As Integer = ds.Mouvements(0).mvt_idf
        Assert.True(cle > 0)
        Dim lignes As New Mouvements_DetailTableAdapter()
        For Each q In {2, 3}
            Dim l = ds.Mouvements_Detail.NewMouvements_DetailRow()
            ' Both lines sell at 10.1 with no VAT or discount rate, and each takes q both as
            ' idf_prod and as nbr_carton.
            l.mvt_idf = cle : l.idf_prod = q : l.nbr_carton = q : l.prix_vente = 10.1D : l.prix_achat = 5D : l.taux_tva = 0 : l.taux_remise = 0
            ds.Mouvements_Detail.AddMouvements_DetailRow(l)
        Next
        lignes.Update(ds.Mouvements_Detail)
        Dim tiers As New DataSet_tiers()
        Dim tot As New DataSet_tiersTableAdapters.Mouvement_toatl_busTableAdapter()
        tot.Fill(tiers.Mouvement_toatl_bus, cle)
        ' tot_vente is (2 + 3) × 10.1 = 50.5. net_vente subtracts the header's montant_remise:
        ' 50.5 − 1.5 = 49. The last argument compares to 2 decimals.
        Assert.Equal(50.5, CDbl(tiers.Mouvement_toatl_bus(0)("tot_vente")), 2)
        Assert.Equal(49.0, CDbl(tiers.Mouvement_toatl_bus(0)("net_vente")), 2)
    End Sub

    <Fact>
    Public Sub Les_dates_bornent_et_les_booleens_filtrent()
        NouvellesDonnees()
        ' Dates are written as text. Only bon 1 (31 March, midnight) lies inside 1–31 March: bon 2
        ' falls a day after and bon 3 before, so the single row also shows the end date is kept.
        Requete("INSERT INTO Mouvements (num_Bon, code_doc, ex, livrer, date_bon) VALUES ('1', 'BL', '26', 0, '2026-03-31 00:00:00'), ('2', 'BL', '26', 1, '2026-04-01 00:00:00'), ('3', 'BL', '26', 0, '2026-02-28 00:00:00')")
        Dim tiers As New DataSet_tiers()
        Dim j As New DataSet_tiersTableAdapters.journal_des_ventesTableAdapter()
        j.Fill(tiers.journal_des_ventes, #3/1/2026#, #3/31/2026#, "26")
        Assert.Equal(1, tiers.journal_des_ventes.Count)
        Dim divers As New DataSet_Divers()
        Dim bl As New DataSet_DiversTableAdapters.BLs_non_LivrerTableAdapter()
        bl.Fill(divers.BLs_non_Livrer)
        ' Bon 2 is left out because livrer is 1. The array comparison also fixes the order: 3
        ' before 1.
        Assert.Equal({"3", "1"}, divers.BLs_non_Livrer.Select(Function(x) x.num_Bon).ToArray())
    End Sub

    <Fact>
    Public Sub Une_base_introuvable_ou_une_requete_fausse_leve_une_erreur()
        NouvellesDonnees()
        Dim k As Common.DbConnection = New PreferencesTableAdapter().Connection
        k.Open()
        Dim cmd = k.CreateCommand()
        cmd.CommandText = "SELECT inconnue FROM produit"
        ' ThrowsAny accepts any exception type, so the test holds whatever error the provider
        ' raises for an unknown column.
        Assert.ThrowsAny(Of Exception)(Sub() cmd.ExecuteScalar())
        ' The connection is closed first so its ConnectionString can be replaced. The new path
        ' names no existing file, so Open must fail.
        k.Close()
        k.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\nulle\part.mdb"
        Assert.ThrowsAny(Of Exception)(Sub() k.Open())
    End Sub

End Class
