Partial Public Class DataSet_Divers
    Inherits Global.System.Data.DataSet

    Partial Public Class Achats_par_FourRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nom_four() As String
            Get
                Try 
                    Return CType(Me(Me.tableAchats_par_Four.nom_fourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'nom_four' dans la table 'Achats_par_Four' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAchats_par_Four.nom_fourColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property document() As String
            Get
                Try 
                    Return CType(Me(Me.tableAchats_par_Four.documentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'document' dans la table 'Achats_par_Four' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAchats_par_Four.documentColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismvt_idfNull() As Boolean
            Return Me.IsNull(Me.tableAchats_par_Four.mvt_idfColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmvt_idfNull()
            Me(Me.tableAchats_par_Four.mvt_idfColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnum_BonNull() As Boolean
            Return Me.IsNull(Me.tableAchats_par_Four.num_BonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnum_BonNull()
            Me(Me.tableAchats_par_Four.num_BonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_bonNull() As Boolean
            Return Me.IsNull(Me.tableAchats_par_Four.date_bonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_bonNull()
            Me(Me.tableAchats_par_Four.date_bonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscode_docNull() As Boolean
            Return Me.IsNull(Me.tableAchats_par_Four.code_docColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcode_docNull()
            Me(Me.tableAchats_par_Four.code_docColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsexNull() As Boolean
            Return Me.IsNull(Me.tableAchats_par_Four.exColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetexNull()
            Me(Me.tableAchats_par_Four.exColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isidf_userNull() As Boolean
            Return Me.IsNull(Me.tableAchats_par_Four.idf_userColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setidf_userNull()
            Me(Me.tableAchats_par_Four.idf_userColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsObservationNull() As Boolean
            Return Me.IsNull(Me.tableAchats_par_Four.ObservationColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetObservationNull()
            Me(Me.tableAchats_par_Four.ObservationColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismontant_remiseNull() As Boolean
            Return Me.IsNull(Me.tableAchats_par_Four.montant_remiseColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmontant_remiseNull()
            Me(Me.tableAchats_par_Four.montant_remiseColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotal_BonNull() As Boolean
            Return Me.IsNull(Me.tableAchats_par_Four.Total_BonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotal_BonNull()
            Me(Me.tableAchats_par_Four.Total_BonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsvaliderNull() As Boolean
            Return Me.IsNull(Me.tableAchats_par_Four.validerColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetvaliderNull()
            Me(Me.tableAchats_par_Four.validerColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsreglerNull() As Boolean
            Return Me.IsNull(Me.tableAchats_par_Four.reglerColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetreglerNull()
            Me(Me.tableAchats_par_Four.reglerColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssupprimerNull() As Boolean
            Return Me.IsNull(Me.tableAchats_par_Four.supprimerColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsupprimerNull()
            Me(Me.tableAchats_par_Four.supprimerColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isidf_fourNull() As Boolean
            Return Me.IsNull(Me.tableAchats_par_Four.idf_fourColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setidf_fourNull()
            Me(Me.tableAchats_par_Four.idf_fourColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnom_fourNull() As Boolean
            Return Me.IsNull(Me.tableAchats_par_Four.nom_fourColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnom_fourNull()
            Me(Me.tableAchats_par_Four.nom_fourColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdocumentNull() As Boolean
            Return Me.IsNull(Me.tableAchats_par_Four.documentColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdocumentNull()
            Me(Me.tableAchats_par_Four.documentColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDetail_BLRows() As Detail_BLRow()
            If (Me.Table.ChildRelations("MouvementsMouvements_Detail3") Is Nothing) Then
                Return New Detail_BLRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MouvementsMouvements_Detail3")),Detail_BLRow())
            End If
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BLs_non_LivrerRow
        Inherits Global.System.Data.DataRow

        Private tableBLs_non_Livrer As BLs_non_LivrerDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBLs_non_Livrer = CType(Me.Table,BLs_non_LivrerDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mvt_idf() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBLs_non_Livrer.mvt_idfColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mvt_idf' dans la table 'BLs_non_Livrer' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBLs_non_Livrer.mvt_idfColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property num_Bon() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLs_non_Livrer.num_BonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'num_Bon' dans la table 'BLs_non_Livrer' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBLs_non_Livrer.num_BonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_bon() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBLs_non_Livrer.date_bonColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_bon' dans la table 'BLs_non_Livrer' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBLs_non_Livrer.date_bonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property code_doc() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLs_non_Livrer.code_docColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'code_doc' dans la table 'BLs_non_Livrer' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBLs_non_Livrer.code_docColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ex() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLs_non_Livrer.exColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ex' dans la table 'BLs_non_Livrer' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBLs_non_Livrer.exColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nom_client() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLs_non_Livrer.nom_clientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'nom_client' dans la table 'BLs_non_Livrer' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBLs_non_Livrer.nom_clientColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_liv_cmd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBLs_non_Livrer.date_liv_cmdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_liv_cmd' dans la table 'BLs_non_Livrer' est "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBLs_non_Livrer.date_liv_cmdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idf_user() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBLs_non_Livrer.idf_userColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'idf_user' dans la table 'BLs_non_Livrer' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableBLs_non_Livrer.idf_userColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date_modification() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBLs_non_Livrer.Date_modificationColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Date_modification' dans la table 'BLs_non_Livrer' e"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBLs_non_Livrer.Date_modificationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idf_vehicule() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBLs_non_Livrer.idf_vehiculeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'idf_vehicule' dans la table 'BLs_non_Livrer' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBLs_non_Livrer.idf_vehiculeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idf_livreur() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBLs_non_Livrer.idf_livreurColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'idf_livreur' dans la table 'BLs_non_Livrer' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBLs_non_Livrer.idf_livreurColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Observation() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLs_non_Livrer.ObservationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Observation' dans la table 'BLs_non_Livrer' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBLs_non_Livrer.ObservationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property montant_remise() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBLs_non_Livrer.montant_remiseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'montant_remise' dans la table 'BLs_non_Livrer' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableBLs_non_Livrer.montant_remiseColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_Bon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBLs_non_Livrer.Total_BonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Total_Bon' dans la table 'BLs_non_Livrer' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableBLs_non_Livrer.Total_BonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mouvements_valider() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBLs_non_Livrer.Mouvements_validerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mouvements_valider' dans la table 'BLs_non_Livrer' e"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBLs_non_Livrer.Mouvements_validerColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property regler() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBLs_non_Livrer.reglerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'regler' dans la table 'BLs_non_Livrer' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBLs_non_Livrer.reglerColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valider() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBLs_non_Livrer.validerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'valider' dans la table 'BLs_non_Livrer' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBLs_non_Livrer.validerColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idf_client() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBLs_non_Livrer.idf_clientColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'idf_client' dans la table 'BLs_non_Livrer' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableBLs_non_Livrer.idf_clientColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismvt_idfNull() As Boolean
            Return Me.IsNull(Me.tableBLs_non_Livrer.mvt_idfColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmvt_idfNull()
            Me(Me.tableBLs_non_Livrer.mvt_idfColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnum_BonNull() As Boolean
            Return Me.IsNull(Me.tableBLs_non_Livrer.num_BonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnum_BonNull()
            Me(Me.tableBLs_non_Livrer.num_BonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_bonNull() As Boolean
            Return Me.IsNull(Me.tableBLs_non_Livrer.date_bonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_bonNull()
            Me(Me.tableBLs_non_Livrer.date_bonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscode_docNull() As Boolean
            Return Me.IsNull(Me.tableBLs_non_Livrer.code_docColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcode_docNull()
            Me(Me.tableBLs_non_Livrer.code_docColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
