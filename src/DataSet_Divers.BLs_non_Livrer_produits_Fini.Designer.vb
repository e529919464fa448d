Option Strict Off
Option Explicit On

Partial Public Class DataSet_Divers
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BLs_non_LivrerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsexNull() As Boolean
            Return Me.IsNull(Me.tableBLs_non_Livrer.exColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetexNull()
            Me(Me.tableBLs_non_Livrer.exColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnom_clientNull() As Boolean
            Return Me.IsNull(Me.tableBLs_non_Livrer.nom_clientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnom_clientNull()
            Me(Me.tableBLs_non_Livrer.nom_clientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_liv_cmdNull() As Boolean
            Return Me.IsNull(Me.tableBLs_non_Livrer.date_liv_cmdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_liv_cmdNull()
            Me(Me.tableBLs_non_Livrer.date_liv_cmdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isidf_userNull() As Boolean
            Return Me.IsNull(Me.tableBLs_non_Livrer.idf_userColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setidf_userNull()
            Me(Me.tableBLs_non_Livrer.idf_userColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDate_modificationNull() As Boolean
            Return Me.IsNull(Me.tableBLs_non_Livrer.Date_modificationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDate_modificationNull()
            Me(Me.tableBLs_non_Livrer.Date_modificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isidf_vehiculeNull() As Boolean
            Return Me.IsNull(Me.tableBLs_non_Livrer.idf_vehiculeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setidf_vehiculeNull()
            Me(Me.tableBLs_non_Livrer.idf_vehiculeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isidf_livreurNull() As Boolean
            Return Me.IsNull(Me.tableBLs_non_Livrer.idf_livreurColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setidf_livreurNull()
            Me(Me.tableBLs_non_Livrer.idf_livreurColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsObservationNull() As Boolean
            Return Me.IsNull(Me.tableBLs_non_Livrer.ObservationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetObservationNull()
            Me(Me.tableBLs_non_Livrer.ObservationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismontant_remiseNull() As Boolean
            Return Me.IsNull(Me.tableBLs_non_Livrer.montant_remiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmontant_remiseNull()
            Me(Me.tableBLs_non_Livrer.montant_remiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotal_BonNull() As Boolean
            Return Me.IsNull(Me.tableBLs_non_Livrer.Total_BonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotal_BonNull()
            Me(Me.tableBLs_non_Livrer.Total_BonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMouvements_validerNull() As Boolean
            Return Me.IsNull(Me.tableBLs_non_Livrer.Mouvements_validerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMouvements_validerNull()
            Me(Me.tableBLs_non_Livrer.Mouvements_validerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsreglerNull() As Boolean
            Return Me.IsNull(Me.tableBLs_non_Livrer.reglerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetreglerNull()
            Me(Me.tableBLs_non_Livrer.reglerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsvaliderNull() As Boolean
            Return Me.IsNull(Me.tableBLs_non_Livrer.validerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetvaliderNull()
            Me(Me.tableBLs_non_Livrer.validerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isidf_clientNull() As Boolean
            Return Me.IsNull(Me.tableBLs_non_Livrer.idf_clientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setidf_clientNull()
            Me(Me.tableBLs_non_Livrer.idf_clientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDetail_BLRows() As Detail_BLRow()
            If (Me.Table.ChildRelations("MouvementsMouvements_Detail4") Is Nothing) Then
                Return New Detail_BLRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MouvementsMouvements_Detail4")),Detail_BLRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class produits_FiniRow
        Inherits Global.System.Data.DataRow
        
        Private tableproduits_Fini As produits_FiniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableproduits_Fini = CType(Me.Table,produits_FiniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idf_prod() As Integer
            Get
                Return CType(Me(Me.tableproduits_Fini.idf_prodColumn),Integer)
            End Get
            Set
                Me(Me.tableproduits_Fini.idf_prodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ref_prod() As String
            Get
                Try 
                    Return CType(Me(Me.tableproduits_Fini.ref_prodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ref_prod' dans la table 'produits_Fini' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduits_Fini.ref_prodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property libelle_prod() As String
            Get
                Try 
                    Return CType(Me(Me.tableproduits_Fini.libelle_prodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'libelle_prod' dans la table 'produits_Fini' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduits_Fini.libelle_prodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idf_fam() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproduits_Fini.idf_famColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'idf_fam' dans la table 'produits_Fini' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduits_Fini.idf_famColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mag_idf() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproduits_Fini.mag_idfColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mag_idf' dans la table 'produits_Fini' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduits_Fini.mag_idfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idf_um() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproduits_Fini.idf_umColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'idf_um' dans la table 'produits_Fini' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduits_Fini.idf_umColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property colisage() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduits_Fini.colisageColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'colisage' dans la table 'produits_Fini' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduits_Fini.colisageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property taux_tva() As Single
            Get
                Try 
                    Return CType(Me(Me.tableproduits_Fini.taux_tvaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'taux_tva' dans la table 'produits_Fini' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduits_Fini.taux_tvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pu_achat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableproduits_Fini.pu_achatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'pu_achat' dans la table 'produits_Fini' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduits_Fini.pu_achatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pu_ht_gros() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableproduits_Fini.pu_ht_grosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'pu_ht_gros' dans la table 'produits_Fini' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduits_Fini.pu_ht_grosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property marge_g() As Single
            Get
                Try 
                    Return CType(Me(Me.tableproduits_Fini.marge_gColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'marge_g' dans la table 'produits_Fini' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduits_Fini.marge_gColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pu_ht_detail() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableproduits_Fini.pu_ht_detailColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'pu_ht_detail' dans la table 'produits_Fini' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableproduits_Fini.pu_ht_detailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property marge_d() As Single
            Get
                Try 
                    Return CType(Me(Me.tableproduits_Fini.marge_dColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'marge_d' dans la table 'produits_Fini' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduits_Fini.marge_dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pu_ht_dmgros() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableproduits_Fini.pu_ht_dmgrosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'pu_ht_dmgros' dans la table 'produits_Fini' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduits_Fini.pu_ht_dmgrosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property marge_dmgros() As Single
            Get
                Try 
                    Return CType(Me(Me.tableproduits_Fini.marge_dmgrosColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'marge_dmgros' dans la table 'produits_Fini' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduits_Fini.marge_dmgrosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pu_ht_rvd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableproduits_Fini.pu_ht_rvdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'pu_ht_rvd' dans la table 'produits_Fini' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduits_Fini.pu_ht_rvdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property marge_rvd() As Single
            Get
                Try 
                    Return CType(Me(Me.tableproduits_Fini.marge_rvdColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'marge_rvd' dans la table 'produits_Fini' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduits_Fini.marge_rvdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stock_min() As Single
            Get
                Try 
                    Return CType(Me(Me.tableproduits_Fini.stock_minColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'stock_min' dans la table 'produits_Fini' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduits_Fini.stock_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stock_max() As Single
            Get
                Try 
                    Return CType(Me(Me.tableproduits_Fini.stock_maxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'stock_max' dans la table 'produits_Fini' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduits_Fini.stock_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ref_piece_four() As String
            Get
                Try 
                    Return CType(Me(Me.tableproduits_Fini.ref_piece_fourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ref_piece_four' dans la table 'produits_Fini' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduits_Fini.ref_piece_fourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property blocage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableproduits_Fini.blocageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'blocage' dans la table 'produits_Fini' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduits_Fini.blocageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perissable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableproduits_Fini.perissableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'perissable' dans la table 'produits_Fini' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduits_Fini.perissableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UM() As String
            Get
                Try 
                    Return CType(Me(Me.tableproduits_Fini.UMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'UM' dans la table 'produits_Fini' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduits_Fini.UMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isref_prodNull() As Boolean
            Return Me.IsNull(Me.tableproduits_Fini.ref_prodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setref_prodNull()
            Me(Me.tableproduits_Fini.ref_prodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Islibelle_prodNull() As Boolean
            Return Me.IsNull(Me.tableproduits_Fini.libelle_prodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setlibelle_prodNull()
            Me(Me.tableproduits_Fini.libelle_prodColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
