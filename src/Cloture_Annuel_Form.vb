''' <summary>
''' Performs a year-end closing. It marks the latest year row as closed, appends the next year, and
''' points the preferences and the startup form at the new year. It then carries stock quantities,
''' customer balances and supplier balances into opening records for that year. The load handler
''' gives every table adapter the shared connection held by Demmarage_Form and fills the reports
''' that the closing copies from, so the closing button relies on that load having run. Each phase
''' stages rows through binding sources and saves them with one Update. A failure in some phases
''' stops the procedure, while in others it only shows a message and the closing continues.
''' </summary>
Public Class Cloture_Annuel_Form

    Private Sub Cloture_Annuel_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Every adapter reuses the connection owned by Demmarage_Form, so that form must already
        ' hold an open, usable connection when this one loads.
        Me.PreferencesTableAdapter.Connection = Demmarage_Form.con
        Me.PreferencesTableAdapter.Fill(Me.Renvora2017DataSet.preferences)

        Me.Etat_stock_Tous_produits_sansParamTableAdapter.Connection = Demmarage_Form.con
        ' The per-product stock report is filled only here, so stock changes saved after the form
        ' opens are not part of the carried-over quantities.
        Me.Etat_stock_Tous_produits_sansParamTableAdapter.Fill(Me.DataSet_tiers.Etat_stock_Tous_produits_sansParam)
        ' The movement adapters get the connection but are not filled now; Mouvements is filled
        ' during the closing, after its opening header is saved.
        Me.MouvementsTableAdapter.Connection = Demmarage_Form.con
        Me.Mouvements_DetailTableAdapter.Connection = Demmarage_Form.con
        Me.ExerciceTableAdapter.Connection = Demmarage_Form.con
        Me.ExerciceTableAdapter.Fill(Me.Renvora2017DataSet.Exercice)

        Me.Etat_des_dettes_GlobalTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_des_dettes_GlobalTableAdapter.Fill(Me.Tresorerie_DataSet.Etat_des_dettes_Global)

        Me.Etat_des_creances_globalTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_des_creances_globalTableAdapter.Fill(Me.Tresorerie_DataSet.Etat_des_creances_global)

        Me.Credit_init_clientTableAdapter.Connection = Demmarage_Form.con
        Me.Credit_init_clientTableAdapter.Fill(Me.Renvora2017DataSet.credit_init_client)
        Me.Credit_init_fourTableAdapter.Connection = Demmarage_Form.con
        Me.Credit_init_fourTableAdapter.Fill(Me.Renvora2017DataSet.credit_init_four)
        Me.Etat_Stock_MFTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_Stock_MFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_MF)
        Me.Etat_Stock_PFTableAdapter.Connection = Demmarage_Form.con
        Me.Etat_Stock_PFTableAdapter.Fill(Me.DataSet_tiers.Etat_Stock_PF)
        ' The last row of Exercice is taken as the current year. EX holds the year without its
        ' century, so for example EX = 24 is shown as 2024.
        ExerciceBindingSource.MoveLast()
        exercice_cloturer_TextBox.Text = "20" + ExerciceBindingSource.Current("EX").ToString
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick swaps between empty and the warning text, so the label blinks at the timer's
        ' interval until the form closes.
        If cloture.Text = "" Then
            cloture.Text = "Une seule cloture programmer par Exercice"
        Else
            cloture.Text = ""
        End If
    End Sub

    Private Sub ok_Button_Click(sender As Object, e As EventArgs) Handles ok_Button.Click
        If MsgBox("Voulez-vous clôturer l'Année en cours ?", MsgBoxStyle.YesNo, "Confirmation...") = MsgBoxResult.No Then
            Exit Sub
        End If
        ' The refill makes the last row reflect the database at the moment of closing rather than
        ' at load time.
        ExerciceTableAdapter.Fill(Me.Renvora2017DataSet.Exercice)
        ExerciceBindingSource.MoveLast()
        ' The proposed year is the current Ex plus one, so Ex = 24 asks about switching to 2025.
        If MsgBox("Voulez-vous basculer vers l'Année 20" + (CInt(ExerciceBindingSource.Current("Ex")) + 1).ToString + " ?", MsgBoxStyle.YesNo, "Attention...") = MsgBoxResult.No Then
            Exit Sub
        End If

        MsgBox("Attention, Demandez à tous les utilisateurs de réseau de réinitialiser leurs sessions ")
        ' The closed flag is saved before the new year is created. If this save fails, the
        ' procedure stops and no new year row exists.
        ExerciceBindingSource.Current("cloture") = True
        Try
            Me.ValidateChildren()
            Me.ExerciceBindingSource.EndEdit()
            Me.ExerciceTableAdapter.Update(Me.Renvora2017DataSet.Exercice)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        With Me.Renvora2017DataSet.Exercice
            ' The next year number is computed from the old row while it is still current. The
            ' defaults must be set before AddNew, which creates the new row from them.
            .exColumn.DefaultValue = ExerciceBindingSource.Current("Ex") + 1
            .clotureColumn.DefaultValue = False
        End With

        Try
            ExerciceBindingSource.AddNew()
            ' Mono's AddNew leaves the position on the old row: the new row is the last one.
            ExerciceBindingSource.Position = ExerciceBindingSource.Count - 1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' After this save, Current is the new year row, so every later read of Current("Ex")
        ' returns the new year.
        Try
            Me.ValidateChildren()
            Me.ExerciceBindingSource.EndEdit()
            Me.ExerciceTableAdapter.Update(Me.Renvora2017DataSet.Exercice)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' The current preferences row stores the new year. A failed save here only shows a
        ' message, and the closing continues.
        PreferencesBindingSource.Current("ex") = ExerciceBindingSource.Current("Ex")
        Try
            Me.ValidateChildren()
            Me.PreferencesBindingSource.EndEdit()
            Me.PreferencesTableAdapter.Update(Me.Renvora2017DataSet.preferences)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The startup form's year and caption are switched so that this session works in the new
        ' year at once.
        Demmarage_Form.ex = ExerciceBindingSource.Current("Ex")

        Demmarage_Form.Exercice.Text = "Exercice : 20" + ExerciceBindingSource.Current("Ex").ToString

        ' These defaults make the next AddNew build one opening document of code ID for the new
        ' year, dated today and numbered 000001.
        With Me.Renvora2017DataSet.Mouvements
            .exColumn.DefaultValue = ExerciceBindingSource.Current("Ex")
            .code_docColumn.DefaultValue = "ID"
            .date_bonColumn.DefaultValue = Date.Today
            .num_BonColumn.DefaultValue = "000001"
        End With

        Try
            MouvementsBindingSource.AddNew()
            ' Mono's AddNew leaves the position on the old row: the new row is the last one.
            MouvementsBindingSource.Position = MouvementsBindingSource.Count - 1
        Catch ex As Exception
        End Try

        Try
            Me.ValidateChildren()
            Me.MouvementsBindingSource.EndEdit()
            Me.MouvementsTableAdapter.Update(Me.Renvora2017DataSet.Mouvements)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Refilling filtered by the new year and code ID, then moving to the last row, selects the
        ' saved header whose mvt_idf the detail lines point to.
        MouvementsTableAdapter.Fill(Me.Renvora2017DataSet.Mouvements, ExerciceBindingSource.Current("EX"), "ID")
        MouvementsBindingSource.MoveLast()
        Dim i As Integer = 0
        ' One detail line is staged per row of the stock report. The stock quantity goes into
        ' nbr_carton; units, amount, VAT and discount are zero, and colisage is 1. With an empty
        ' report the loop does not run.
        For i = 0 To Etat_stock_Tous_produits_sansParamBindingSource.Count - 1
            Etat_stock_Tous_produits_sansParamBindingSource.Position = i

            With Me.Renvora2017DataSet.Mouvements_Detail
                .mvt_idfColumn.DefaultValue = MouvementsBindingSource.Current("mvt_idf")
                .idf_prodColumn.DefaultValue = Etat_stock_Tous_produits_sansParamBindingSource.Current("idf_prod")
                .libelle_prodColumn.DefaultValue = Etat_stock_Tous_produits_sansParamBindingSource.Current("libelle_prod")
                .nbr_cartonColumn.DefaultValue = Etat_stock_Tous_produits_sansParamBindingSource.Current("Quantite_en_stock")
                .exColumn.DefaultValue = ExerciceBindingSource.Current("EX")
                .code_docColumn.DefaultValue = "ID"
                .prix_venteColumn.DefaultValue = Etat_stock_Tous_produits_sansParamBindingSource.Current("pu_ht_gros")
                .prix_achatColumn.DefaultValue = Etat_stock_Tous_produits_sansParamBindingSource.Current("pu_achat")
                .nbr_uniteColumn.DefaultValue = 0
                .montantColumn.DefaultValue = 0
                .colisageColumn.DefaultValue = 1
                .taux_tvaColumn.DefaultValue = 0
                .taux_remiseColumn.DefaultValue = 0
            End With

            Try
                Mouvements_DetailBindingSource.AddNew()
                ' Mono's AddNew leaves the position on the old row: the new row is the last one.
                Mouvements_DetailBindingSource.Position = Mouvements_DetailBindingSource.Count - 1
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Next
        ' All detail lines staged in the loop are written in a single Update. A failure here shows
        ' a message, but the balance carry-over still runs.
        Try
            Me.ValidateChildren()
            Me.Mouvements_DetailBindingSource.EndEdit()
            Me.Mouvements_DetailTableAdapter.Update(Me.Renvora2017DataSet.Mouvements_Detail)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Dim j As Integer = 0
        ' Each row of the receivables report becomes one opening credit_init_client row for the
        ' new year, with its solde_final as the amount.
        For j = 0 To Etat_des_creances_globalBindingSource.Count - 1
            Etat_des_creances_globalBindingSource.Position = j
            With Me.Renvora2017DataSet.credit_init_client
                .montantColumn.DefaultValue = Etat_des_creances_globalBindingSource.Current("solde_final")
                .exColumn.DefaultValue = ExerciceBindingSource.Current("EX")
                .idf_clientColumn.DefaultValue = Etat_des_creances_globalBindingSource.Current("idf_client")
            End With
            Try
                Credit_init_clientBindingSource.AddNew()
                ' Mono's AddNew leaves the position on the old row: the new row is the last one.
                Credit_init_clientBindingSource.Position = Credit_init_clientBindingSource.Count - 1
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Next

        ' If saving customer balances fails, the procedure stops before supplier balances are
        ' carried over.
        Try
            Me.ValidateChildren()
            Me.Credit_init_clientBindingSource.EndEdit()
            Me.Credit_init_clientTableAdapter.Update(Me.Renvora2017DataSet.credit_init_client)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try


        Dim k As Integer = 0
        ' Supplier debts follow the same pattern: one credit_init_four row per row of the debts
        ' report, with solde_final as the opening amount.
        For k = 0 To Etat_des_dettes_GlobalBindingSource.Count - 1
            Etat_des_dettes_GlobalBindingSource.Position = k
            With Me.Renvora2017DataSet.credit_init_four
                .exColumn.DefaultValue = ExerciceBindingSource.Current("EX")
                .montantColumn.DefaultValue = Etat_des_dettes_GlobalBindingSource.Current("solde_final")
                .idf_fourColumn.DefaultValue = Etat_des_dettes_GlobalBindingSource.Current("idf_four")
            End With
            Try
                Credit_init_fourBindingSource.AddNew()
                ' Mono's AddNew leaves the position on the old row: the new row is the last one.
                Credit_init_fourBindingSource.Position = Credit_init_fourBindingSource.Count - 1
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Next

        Try
            Me.ValidateChildren()
            Me.Credit_init_fourBindingSource.EndEdit()
            Me.Credit_init_fourTableAdapter.Update(Me.Renvora2017DataSet.credit_init_four)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' This message is reached only when none of the aborting saves failed.
        MsgBox("FIN DE LA CLOTURE ...")
        Me.Close()
    End Sub

    Private Sub annuler_Button_Click(sender As Object, e As EventArgs) Handles annuler_Button.Click
        ' Cancelling closes the form before any change is made.
        Me.Close()
    End Sub
End Class
