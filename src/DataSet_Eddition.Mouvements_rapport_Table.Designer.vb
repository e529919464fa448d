Partial Public Class DataSet_Eddition
    Inherits Global.System.Data.DataSet

    Partial Public Class Mouvements_rapportDataTable
        Inherits Global.System.Data.TypedTableBase(Of Mouvements_rapportRow)

        Private columnmvt_idf As Global.System.Data.DataColumn

        Private columnnum_Bon As Global.System.Data.DataColumn

        Private columndate_bon As Global.System.Data.DataColumn

        Private columncode_doc As Global.System.Data.DataColumn

        Private columnex As Global.System.Data.DataColumn

        Private columnidf_four As Global.System.Data.DataColumn

        Private columnidf_client As Global.System.Data.DataColumn

        Private columnidf_imp As Global.System.Data.DataColumn

        Private columnNum_Fact_Achat As Global.System.Data.DataColumn

        Private columnDate_Fact_Achat As Global.System.Data.DataColumn

        Private columnNum_Bon_cmd As Global.System.Data.DataColumn

        Private columnDate_Bon_cmd As Global.System.Data.DataColumn

        Private columnObservation As Global.System.Data.DataColumn

        Private columnmontant_remise As Global.System.Data.DataColumn

        Private columnqte As Global.System.Data.DataColumn

        Private columncolisage As Global.System.Data.DataColumn

        Private columnidf_prod As Global.System.Data.DataColumn

        Private columnlibelle_prod As Global.System.Data.DataColumn

        Private columntaux_remise As Global.System.Data.DataColumn

        Private columntaux_tva As Global.System.Data.DataColumn

        Private columnprix_vente As Global.System.Data.DataColumn

        Private columnnom_client As Global.System.Data.DataColumn

        Private columnadresse_client As Global.System.Data.DataColumn

        Private columntel_client As Global.System.Data.DataColumn

        Private columnfax_client As Global.System.Data.DataColumn

        Private columnemail_client As Global.System.Data.DataColumn

        Private columncontact_client As Global.System.Data.DataColumn

        Private columnactivite_client As Global.System.Data.DataColumn

        Private columnnom_four As Global.System.Data.DataColumn

        Private columnadresse_four As Global.System.Data.DataColumn

        Private columntel_four As Global.System.Data.DataColumn

        Private columnfax_four As Global.System.Data.DataColumn

        Private columnemail_four As Global.System.Data.DataColumn

        Private columncontact_four As Global.System.Data.DataColumn

        Private columnactivite_four As Global.System.Data.DataColumn

        Private columnmontant_TTC As Global.System.Data.DataColumn

        Private columnmontant As Global.System.Data.DataColumn

        Private columnmontant_achat_ttc As Global.System.Data.DataColumn

        Private columnbanque_client As Global.System.Data.DataColumn

        Private columncompte_client As Global.System.Data.DataColumn

        Private columnregistre_client As Global.System.Data.DataColumn

        Private columnmf_client As Global.System.Data.DataColumn

        Private columnai_client As Global.System.Data.DataColumn

        Private columnbanque_four As Global.System.Data.DataColumn

        Private columncompte_four As Global.System.Data.DataColumn

        Private columnregistre_four As Global.System.Data.DataColumn

        Private columnmf_four As Global.System.Data.DataColumn

        Private columnai_four As Global.System.Data.DataColumn

        Private columnUM As Global.System.Data.DataColumn

        Private columncode_client As Global.System.Data.DataColumn

        Private columnref_prod As Global.System.Data.DataColumn

        Private columnmontant_Achat As Global.System.Data.DataColumn

        Private columnImputation As Global.System.Data.DataColumn

        Private columnnis_four As Global.System.Data.DataColumn

        Private columnnis_cli As Global.System.Data.DataColumn

        Private columnidf_mp As Global.System.Data.DataColumn

        Private columnmode_pmt As Global.System.Data.DataColumn

        Private columnN_cheque As Global.System.Data.DataColumn

        Private columnTotal_Bon As Global.System.Data.DataColumn

        Private columnTotal_HT As Global.System.Data.DataColumn

        Private columnTotal_TVA As Global.System.Data.DataColumn

        Private columnmontant_timbre As Global.System.Data.DataColumn

        Private columnidf_fam As Global.System.Data.DataColumn

        Private columnmag_idf As Global.System.Data.DataColumn

        Private columnPrix_Achat As Global.System.Data.DataColumn

        Private columnPrix_Achat_TTC As Global.System.Data.DataColumn

        Private columncode_Four As Global.System.Data.DataColumn

        Private columnnl As Global.System.Data.DataColumn

        Private columnnom_user As Global.System.Data.DataColumn

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property fax_clientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfax_client
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property email_clientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail_client
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property contact_clientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontact_client
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property activite_clientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnactivite_client
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property nom_fourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnom_four
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property adresse_fourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadresse_four
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property tel_fourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntel_four
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property fax_fourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfax_four
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property email_fourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail_four
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property contact_fourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontact_four
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property activite_fourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnactivite_four
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property montant_TTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmontant_TTC
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property montantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmontant
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property montant_achat_ttcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmontant_achat_ttc
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property banque_clientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbanque_client
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property compte_clientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompte_client
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property registre_clientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregistre_client
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property mf_clientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmf_client
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property ai_clientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnai_client
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property banque_fourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbanque_four
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property compte_fourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompte_four
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property registre_fourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregistre_four
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property mf_fourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmf_four
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property ai_fourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnai_four
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property UMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUM
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property code_clientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncode_client
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property ref_prodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnref_prod
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property montant_AchatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmontant_Achat
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property ImputationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImputation
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property nis_fourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnis_four
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property nis_cliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnis_cli
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property idf_mpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidf_mp
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property mode_pmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmode_pmt
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property N_chequeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_cheque
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property Total_BonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Bon
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property Total_HTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_HT
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property Total_TVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_TVA
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property montant_timbreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmontant_timbre
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property idf_famColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidf_fam
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property mag_idfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmag_idf
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property Prix_AchatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrix_Achat
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property Prix_Achat_TTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrix_Achat_TTC
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property code_FourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncode_Four
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property nlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnl
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property nom_userColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnom_user
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        <Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Mouvements_rapportRow
            Get
                Return CType(Me.Rows(index), Mouvements_rapportRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event Mouvements_rapportRowChanging As Mouvements_rapportRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event Mouvements_rapportRowChanged As Mouvements_rapportRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event Mouvements_rapportRowDeleting As Mouvements_rapportRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event Mouvements_rapportRowDeleted As Mouvements_rapportRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Sub AddMouvements_rapportRow(ByVal row As Mouvements_rapportRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Function AddMouvements_rapportRow(ByVal num_Bon As String, ByVal date_bon As Date, ByVal code_doc As String, ByVal ex As String, ByVal parentListe_FournisseursRowByfournisseurMouvements As Liste_FournisseursRow, ByVal idf_client As Integer, ByVal idf_imp As Integer, ByVal Num_Fact_Achat As String, ByVal Date_Fact_Achat As Date, ByVal Num_Bon_cmd As String, ByVal Date_Bon_cmd As Date, ByVal Observation As String, ByVal montant_remise As Decimal, ByVal qte As Decimal, ByVal colisage As Double, ByVal idf_prod As Integer, ByVal libelle_prod As String, ByVal taux_remise As Integer, ByVal taux_tva As Integer, ByVal prix_vente As Decimal, ByVal nom_client As String, ByVal adresse_client As String, ByVal tel_client As String, ByVal fax_client As String, ByVal email_client As String, ByVal contact_client As String, ByVal activite_client As String, ByVal nom_four As String, ByVal adresse_four As String, ByVal tel_four As String, ByVal fax_four As String, ByVal email_four As String, ByVal contact_four As String, ByVal activite_four As String, ByVal montant_TTC As Double, ByVal montant As Decimal, ByVal montant_achat_ttc As Double, ByVal banque_client As String, ByVal compte_client As String, ByVal registre_client As String, ByVal mf_client As String, ByVal ai_client As String, ByVal banque_four As String, ByVal compte_four As String, ByVal registre_four As String, ByVal mf_four As String, ByVal ai_four As String, ByVal UM As String, ByVal code_client As String, ByVal ref_prod As String, ByVal montant_Achat As Double, ByVal Imputation As String, ByVal nis_four As String, ByVal nis_cli As String, ByVal idf_mp As Integer, ByVal mode_pmt As String, ByVal N_cheque As String, ByVal Total_Bon As Decimal, ByVal Total_HT As Decimal, ByVal Total_TVA As Decimal, ByVal montant_timbre As Decimal, ByVal idf_fam As Integer, ByVal mag_idf As Integer, ByVal Prix_Achat As Decimal, ByVal Prix_Achat_TTC As Double, ByVal code_Four As String, ByVal nom_user As String) As Mouvements_rapportRow
            Dim rowMouvements_rapportRow As Mouvements_rapportRow = CType(Me.NewRow, Mouvements_rapportRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, num_Bon, date_bon, code_doc, ex, Nothing, idf_client, idf_imp, Num_Fact_Achat, Date_Fact_Achat, Num_Bon_cmd, Date_Bon_cmd, Observation, montant_remise, qte, colisage, idf_prod, libelle_prod, taux_remise, taux_tva, prix_vente, nom_client, adresse_client, tel_client, fax_client, email_client, contact_client, activite_client, nom_four, adresse_four, tel_four, fax_four, email_four, contact_four, activite_four, montant_TTC, montant, montant_achat_ttc, banque_client, compte_client, registre_client, mf_client, ai_client, banque_four, compte_four, registre_four, mf_four, ai_four, UM, code_client, ref_prod, montant_Achat, Imputation, nis_four, nis_cli, idf_mp, mode_pmt, N_cheque, Total_Bon, Total_HT, Total_TVA, montant_timbre, idf_fam, mag_idf, Prix_Achat, Prix_Achat_TTC, code_Four, Nothing, nom_user}
            If (Not (parentListe_FournisseursRowByfournisseurMouvements) Is Nothing) Then
                columnValuesArray(5) = parentListe_FournisseursRowByfournisseurMouvements(11)
            End If
            rowMouvements_rapportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMouvements_rapportRow)
            Return rowMouvements_rapportRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Mouvements_rapportDataTable = CType(MyBase.Clone, Mouvements_rapportDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Mouvements_rapportDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub InitVars()
            Me.columnmvt_idf = MyBase.Columns("mvt_idf")
            Me.columnnum_Bon = MyBase.Columns("num_Bon")
            Me.columndate_bon = MyBase.Columns("date_bon")
            Me.columncode_doc = MyBase.Columns("code_doc")
            Me.columnex = MyBase.Columns("ex")
            Me.columnidf_four = MyBase.Columns("idf_four")
            Me.columnidf_client = MyBase.Columns("idf_client")
            Me.columnidf_imp = MyBase.Columns("idf_imp")
            Me.columnNum_Fact_Achat = MyBase.Columns("Num_Fact_Achat")
            Me.columnDate_Fact_Achat = MyBase.Columns("Date_Fact_Achat")
            Me.columnNum_Bon_cmd = MyBase.Columns("Num_Bon_cmd")
            Me.columnDate_Bon_cmd = MyBase.Columns("Date_Bon_cmd")
            Me.columnObservation = MyBase.Columns("Observation")
            Me.columnmontant_remise = MyBase.Columns("montant_remise")
            Me.columnqte = MyBase.Columns("qte")
            Me.columncolisage = MyBase.Columns("colisage")
            Me.columnidf_prod = MyBase.Columns("idf_prod")
            Me.columnlibelle_prod = MyBase.Columns("libelle_prod")
            Me.columntaux_remise = MyBase.Columns("taux_remise")
            Me.columntaux_tva = MyBase.Columns("taux_tva")
            Me.columnprix_vente = MyBase.Columns("prix_vente")
            Me.columnnom_client = MyBase.Columns("nom_client")
            Me.columnadresse_client = MyBase.Columns("adresse_client")
            Me.columntel_client = MyBase.Columns("tel_client")
            Me.columnfax_client = MyBase.Columns("fax_client")
            Me.columnemail_client = MyBase.Columns("email_client")
            Me.columncontact_client = MyBase.Columns("contact_client")
            Me.columnactivite_client = MyBase.Columns("activite_client")
            Me.columnnom_four = MyBase.Columns("nom_four")
            Me.columnadresse_four = MyBase.Columns("adresse_four")
            Me.columntel_four = MyBase.Columns("tel_four")
            Me.columnfax_four = MyBase.Columns("fax_four")
            Me.columnemail_four = MyBase.Columns("email_four")
            Me.columncontact_four = MyBase.Columns("contact_four")
            Me.columnactivite_four = MyBase.Columns("activite_four")
            Me.columnmontant_TTC = MyBase.Columns("montant_TTC")
            Me.columnmontant = MyBase.Columns("montant")
            Me.columnmontant_achat_ttc = MyBase.Columns("montant_achat_ttc")
            Me.columnbanque_client = MyBase.Columns("banque_client")
            Me.columncompte_client = MyBase.Columns("compte_client")
            Me.columnregistre_client = MyBase.Columns("registre_client")
            Me.columnmf_client = MyBase.Columns("mf_client")
            Me.columnai_client = MyBase.Columns("ai_client")
            Me.columnbanque_four = MyBase.Columns("banque_four")
            Me.columncompte_four = MyBase.Columns("compte_four")
            Me.columnregistre_four = MyBase.Columns("registre_four")
            Me.columnmf_four = MyBase.Columns("mf_four")
            Me.columnai_four = MyBase.Columns("ai_four")
            Me.columnUM = MyBase.Columns("UM")
            Me.columncode_client = MyBase.Columns("code_client")
            Me.columnref_prod = MyBase.Columns("ref_prod")
            Me.columnmontant_Achat = MyBase.Columns("montant_Achat")
            Me.columnImputation = MyBase.Columns("Imputation")
            Me.columnnis_four = MyBase.Columns("nis_four")
            Me.columnnis_cli = MyBase.Columns("nis_cli")
            Me.columnidf_mp = MyBase.Columns("idf_mp")
            Me.columnmode_pmt = MyBase.Columns("mode_pmt")
            Me.columnN_cheque = MyBase.Columns("N_cheque")
            Me.columnTotal_Bon = MyBase.Columns("Total_Bon")
            Me.columnTotal_HT = MyBase.Columns("Total_HT")
            Me.columnTotal_TVA = MyBase.Columns("Total_TVA")
            Me.columnmontant_timbre = MyBase.Columns("montant_timbre")
            Me.columnidf_fam = MyBase.Columns("idf_fam")
            Me.columnmag_idf = MyBase.Columns("mag_idf")
            Me.columnPrix_Achat = MyBase.Columns("Prix_Achat")
            Me.columnPrix_Achat_TTC = MyBase.Columns("Prix_Achat_TTC")
            Me.columncode_Four = MyBase.Columns("code_Four")
            Me.columnnl = MyBase.Columns("nl")
            Me.columnnom_user = MyBase.Columns("nom_user")
        End Sub

    End Class

End Class
