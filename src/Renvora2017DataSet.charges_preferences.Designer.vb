Partial Public Class Renvora2017DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class chargesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetexNull()
            Me(Me.tablecharges.exColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_depNull() As Boolean
            Return Me.IsNull(Me.tablecharges.date_depColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_depNull()
            Me(Me.tablecharges.date_depColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isidf_mpNull() As Boolean
            Return Me.IsNull(Me.tablecharges.idf_mpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setidf_mpNull()
            Me(Me.tablecharges.idf_mpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismt_depNull() As Boolean
            Return Me.IsNull(Me.tablecharges.mt_depColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmt_depNull()
            Me(Me.tablecharges.mt_depColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscompte_idfNull() As Boolean
            Return Me.IsNull(Me.tablecharges.compte_idfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcompte_idfNull()
            Me(Me.tablecharges.compte_idfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isn_chequeNull() As Boolean
            Return Me.IsNull(Me.tablecharges.n_chequeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setn_chequeNull()
            Me(Me.tablecharges.n_chequeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscaisse_idfNull() As Boolean
            Return Me.IsNull(Me.tablecharges.caisse_idfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcaisse_idfNull()
            Me(Me.tablecharges.caisse_idfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsobservationNull() As Boolean
            Return Me.IsNull(Me.tablecharges.observationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetobservationNull()
            Me(Me.tablecharges.observationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsbenificiereNull() As Boolean
            Return Me.IsNull(Me.tablecharges.benificiereColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetbenificiereNull()
            Me(Me.tablecharges.benificiereColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class unite_mesureRow
        Inherits Global.System.Data.DataRow
        
        Private tableunite_mesure As unite_mesureDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableunite_mesure = CType(Me.Table,unite_mesureDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idf_um() As Integer
            Get
                Return CType(Me(Me.tableunite_mesure.idf_umColumn),Integer)
            End Get
            Set
                Me(Me.tableunite_mesure.idf_umColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lib_um() As String
            Get
                Try 
                    Return CType(Me(Me.tableunite_mesure.Lib_umColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Lib_um' dans la table 'unite_mesure' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableunite_mesure.Lib_umColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLib_umNull() As Boolean
            Return Me.IsNull(Me.tableunite_mesure.Lib_umColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLib_umNull()
            Me(Me.tableunite_mesure.Lib_umColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class preferencesRow
        Inherits Global.System.Data.DataRow
        
        Private tablepreferences As preferencesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepreferences = CType(Me.Table,preferencesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ex() As String
            Get
                Return CType(Me(Me.tablepreferences.exColumn),String)
            End Get
            Set
                Me(Me.tablepreferences.exColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chiffres_decimaux() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.chiffres_decimauxColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'chiffres_decimaux' dans la table 'preferences' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.chiffres_decimauxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property calc_prix_vent_fixe() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.calc_prix_vent_fixeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'calc_prix_vent_fixe' dans la table 'preferences' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.calc_prix_vent_fixeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property calc_prix_vent_var_acht() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.calc_prix_vent_var_achtColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'calc_prix_vent_var_acht' dans la table 'preferences' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.calc_prix_vent_var_achtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property calc_prix_vent_var_pondr() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.calc_prix_vent_var_pondrColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'calc_prix_vent_var_pondr' dans la table 'preferences' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.calc_prix_vent_var_pondrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property calc_prix_vent_manuel() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.calc_prix_vent_manuelColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'calc_prix_vent_manuel' dans la table 'preferences' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.calc_prix_vent_manuelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_jour() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.date_jourColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_jour' dans la table 'preferences' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.date_jourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chemin_sauvegarde() As String
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.chemin_sauvegardeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'chemin_sauvegarde' dans la table 'preferences' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.chemin_sauvegardeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property font_ecran() As String
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.font_ecranColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'font_ecran' dans la table 'preferences' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.font_ecranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Activ_version() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.Activ_versionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Activ_version' dans la table 'preferences' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.Activ_versionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property format_trois() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.format_troisColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'format_trois' dans la table 'preferences' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.format_troisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property format_deux() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.format_deuxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'format_deux' dans la table 'preferences' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.format_deuxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property format_un() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.format_unColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'format_un' dans la table 'preferences' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.format_unColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property format_zero() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.format_zeroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'format_zero' dans la table 'preferences' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.format_zeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Heure_sauve() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.Heure_sauveColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Heure_sauve' dans la table 'preferences' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.Heure_sauveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property identif_chauff() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.identif_chauffColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'identif_chauff' dans la table 'preferences' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.identif_chauffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tva_min() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.tva_minColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tva_min' dans la table 'preferences' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.tva_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tva_max() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.tva_maxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tva_max' dans la table 'preferences' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.tva_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pv_pachat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.pv_pachatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'pv_pachat' dans la table 'preferences' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.pv_pachatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pv_pmp() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.pv_pmpColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'pv_pmp' dans la table 'preferences' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.pv_pmpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pv_manuel() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.pv_manuelColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'pv_manuel' dans la table 'preferences' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.pv_manuelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property code_prod_auto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.code_prod_autoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'code_prod_auto' dans la table 'preferences' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.code_prod_autoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property code_prod_man() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.code_prod_manColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'code_prod_man' dans la table 'preferences' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.code_prod_manColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property code_four_Auto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.code_four_AutoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'code_four_Auto' dans la table 'preferences' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.code_four_AutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property code_four_man() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.code_four_manColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'code_four_man' dans la table 'preferences' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.code_four_manColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property code_cli_auto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.code_cli_autoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'code_cli_auto' dans la table 'preferences' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.code_cli_autoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property code_cli_man() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepreferences.code_cli_manColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'code_cli_man' dans la table 'preferences' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablepreferences.code_cli_manColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ischiffres_decimauxNull() As Boolean
            Return Me.IsNull(Me.tablepreferences.chiffres_decimauxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setchiffres_decimauxNull()
            Me(Me.tablepreferences.chiffres_decimauxColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
