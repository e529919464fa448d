Option Strict Off
Option Explicit On

Partial Public Class DataSet_tiers
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    'Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class etat_des_chargesParNatureRow
        Inherits Global.System.Data.DataRow
        
        Private tableetat_des_chargesParNature As etat_des_chargesParNatureDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idf_depense() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableetat_des_chargesParNature.idf_depenseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'idf_depense' dans la table 'etat_des_chargesParNature' est "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableetat_des_chargesParNature.idf_depenseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nature_charge() As String
            Get
                Try 
                    Return CType(Me(Me.tableetat_des_chargesParNature.nature_chargeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'nature_charge' dans la table 'etat_des_chargesParNature' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableetat_des_chargesParNature.nature_chargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property code_doc() As String
            Get
                Try 
                    Return CType(Me(Me.tableetat_des_chargesParNature.code_docColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'code_doc' dans la table 'etat_des_chargesParNature' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableetat_des_chargesParNature.code_docColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_dep() As Date
            Get
                Try 
                    Return CType(Me(Me.tableetat_des_chargesParNature.date_depColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_dep' dans la table 'etat_des_chargesParNature' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableetat_des_chargesParNature.date_depColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mt_dep() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableetat_des_chargesParNature.mt_depColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mt_dep' dans la table 'etat_des_chargesParNature' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableetat_des_chargesParNature.mt_depColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n_cheque() As String
            Get
                Try 
                    Return CType(Me(Me.tableetat_des_chargesParNature.n_chequeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'n_cheque' dans la table 'etat_des_chargesParNature' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableetat_des_chargesParNature.n_chequeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property benificiere() As String
            Get
                Try 
                    Return CType(Me(Me.tableetat_des_chargesParNature.benificiereColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'benificiere' dans la table 'etat_des_chargesParNature' est "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableetat_des_chargesParNature.benificiereColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property observation() As String
            Get
                Try 
                    Return CType(Me(Me.tableetat_des_chargesParNature.observationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'observation' dans la table 'etat_des_chargesParNature' est"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableetat_des_chargesParNature.observationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mode_pmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableetat_des_chargesParNature.mode_pmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mode_pmt' dans la table 'etat_des_chargesParNature' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableetat_des_chargesParNature.mode_pmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property caisse_decompte() As String
            Get
                Try 
                    Return CType(Me(Me.tableetat_des_chargesParNature.caisse_decompteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'caisse_decompte' dans la table 'etat_des_chargesParNature'"& _ 
                            " est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableetat_des_chargesParNature.caisse_decompteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isidf_depenseNull() As Boolean
            Return Me.IsNull(Me.tableetat_des_chargesParNature.idf_depenseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setidf_depenseNull()
            Me(Me.tableetat_des_chargesParNature.idf_depenseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnature_chargeNull() As Boolean
            Return Me.IsNull(Me.tableetat_des_chargesParNature.nature_chargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnature_chargeNull()
            Me(Me.tableetat_des_chargesParNature.nature_chargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscode_docNull() As Boolean
            Return Me.IsNull(Me.tableetat_des_chargesParNature.code_docColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcode_docNull()
            Me(Me.tableetat_des_chargesParNature.code_docColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_depNull() As Boolean
            Return Me.IsNull(Me.tableetat_des_chargesParNature.date_depColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_depNull()
            Me(Me.tableetat_des_chargesParNature.date_depColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismt_depNull() As Boolean
            Return Me.IsNull(Me.tableetat_des_chargesParNature.mt_depColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmt_depNull()
            Me(Me.tableetat_des_chargesParNature.mt_depColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isn_chequeNull() As Boolean
            Return Me.IsNull(Me.tableetat_des_chargesParNature.n_chequeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setn_chequeNull()
            Me(Me.tableetat_des_chargesParNature.n_chequeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsbenificiereNull() As Boolean
            Return Me.IsNull(Me.tableetat_des_chargesParNature.benificiereColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetbenificiereNull()
            Me(Me.tableetat_des_chargesParNature.benificiereColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsobservationNull() As Boolean
            Return Me.IsNull(Me.tableetat_des_chargesParNature.observationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetobservationNull()
            Me(Me.tableetat_des_chargesParNature.observationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismode_pmtNull() As Boolean
            Return Me.IsNull(Me.tableetat_des_chargesParNature.mode_pmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmode_pmtNull()
            Me(Me.tableetat_des_chargesParNature.mode_pmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscaisse_decompteNull() As Boolean
            Return Me.IsNull(Me.tableetat_des_chargesParNature.caisse_decompteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcaisse_decompteNull()
            Me(Me.tableetat_des_chargesParNature.caisse_decompteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    'Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class etat_des_chargesParModePMTRow
        Inherits Global.System.Data.DataRow
        
        Private tableetat_des_chargesParModePMT As etat_des_chargesParModePMTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableetat_des_chargesParModePMT = CType(Me.Table,etat_des_chargesParModePMTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idf_depense() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableetat_des_chargesParModePMT.idf_depenseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'idf_depense' dans la table 'etat_des_chargesParModePMT' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableetat_des_chargesParModePMT.idf_depenseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nature_charge() As String
            Get
                Try 
                    Return CType(Me(Me.tableetat_des_chargesParModePMT.nature_chargeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'nature_charge' dans la table 'etat_des_chargesParModePMT' "& _ 
                            "est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableetat_des_chargesParModePMT.nature_chargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property code_doc() As String
            Get
                Try 
                    Return CType(Me(Me.tableetat_des_chargesParModePMT.code_docColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'code_doc' dans la table 'etat_des_chargesParModePMT' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableetat_des_chargesParModePMT.code_docColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_dep() As Date
            Get
                Try 
                    Return CType(Me(Me.tableetat_des_chargesParModePMT.date_depColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_dep' dans la table 'etat_des_chargesParModePMT' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableetat_des_chargesParModePMT.date_depColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mt_dep() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableetat_des_chargesParModePMT.mt_depColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mt_dep' dans la table 'etat_des_chargesParModePMT' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableetat_des_chargesParModePMT.mt_depColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n_cheque() As String
            Get
                Try 
                    Return CType(Me(Me.tableetat_des_chargesParModePMT.n_chequeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'n_cheque' dans la table 'etat_des_chargesParModePMT' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableetat_des_chargesParModePMT.n_chequeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property benificiere() As String
            Get
                Try 
                    Return CType(Me(Me.tableetat_des_chargesParModePMT.benificiereColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'benificiere' dans la table 'etat_des_chargesParModePMT' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableetat_des_chargesParModePMT.benificiereColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property observation() As String
            Get
                Try 
                    Return CType(Me(Me.tableetat_des_chargesParModePMT.observationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'observation' dans la table 'etat_des_chargesParModePMT' e"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableetat_des_chargesParModePMT.observationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mode_pmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableetat_des_chargesParModePMT.mode_pmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mode_pmt' dans la table 'etat_des_chargesParModePMT' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableetat_des_chargesParModePMT.mode_pmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property caisse_decompte() As String
            Get
                Try 
                    Return CType(Me(Me.tableetat_des_chargesParModePMT.caisse_decompteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'caisse_decompte' dans la table 'etat_des_chargesParModePMT"& _ 
                            "' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableetat_des_chargesParModePMT.caisse_decompteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idf_mp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableetat_des_chargesParModePMT.idf_mpColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'idf_mp' dans la table 'etat_des_chargesParModePMT' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableetat_des_chargesParModePMT.idf_mpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isidf_depenseNull() As Boolean
            Return Me.IsNull(Me.tableetat_des_chargesParModePMT.idf_depenseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setidf_depenseNull()
            Me(Me.tableetat_des_chargesParModePMT.idf_depenseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnature_chargeNull() As Boolean
            Return Me.IsNull(Me.tableetat_des_chargesParModePMT.nature_chargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnature_chargeNull()
            Me(Me.tableetat_des_chargesParModePMT.nature_chargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscode_docNull() As Boolean
            Return Me.IsNull(Me.tableetat_des_chargesParModePMT.code_docColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcode_docNull()
            Me(Me.tableetat_des_chargesParModePMT.code_docColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_depNull() As Boolean
            Return Me.IsNull(Me.tableetat_des_chargesParModePMT.date_depColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_depNull()
            Me(Me.tableetat_des_chargesParModePMT.date_depColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismt_depNull() As Boolean
            Return Me.IsNull(Me.tableetat_des_chargesParModePMT.mt_depColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmt_depNull()
            Me(Me.tableetat_des_chargesParModePMT.mt_depColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isn_chequeNull() As Boolean
            Return Me.IsNull(Me.tableetat_des_chargesParModePMT.n_chequeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setn_chequeNull()
            Me(Me.tableetat_des_chargesParModePMT.n_chequeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsbenificiereNull() As Boolean
            Return Me.IsNull(Me.tableetat_des_chargesParModePMT.benificiereColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetbenificiereNull()
            Me(Me.tableetat_des_chargesParModePMT.benificiereColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsobservationNull() As Boolean
            Return Me.IsNull(Me.tableetat_des_chargesParModePMT.observationColumn)
        End Function
        
    End Class
    
End Class
