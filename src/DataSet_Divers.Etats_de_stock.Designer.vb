Option Strict Off
Option Explicit On

Partial Public Class DataSet_Divers
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Etat_de_CasseRow
        Inherits Global.System.Data.DataRow
        
        Private tableEtat_de_Casse As Etat_de_CasseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Montant() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEtat_de_Casse.MontantColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Montant' dans la table 'Etat_de_Casse' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtat_de_Casse.MontantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isidf_prodNull() As Boolean
            Return Me.IsNull(Me.tableEtat_de_Casse.idf_prodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setidf_prodNull()
            Me(Me.tableEtat_de_Casse.idf_prodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Islibelle_prodNull() As Boolean
            Return Me.IsNull(Me.tableEtat_de_Casse.libelle_prodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setlibelle_prodNull()
            Me(Me.tableEtat_de_Casse.libelle_prodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQuantiteNull() As Boolean
            Return Me.IsNull(Me.tableEtat_de_Casse.QuantiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQuantiteNull()
            Me(Me.tableEtat_de_Casse.QuantiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isprix_venteNull() As Boolean
            Return Me.IsNull(Me.tableEtat_de_Casse.prix_venteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setprix_venteNull()
            Me(Me.tableEtat_de_Casse.prix_venteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMontantNull() As Boolean
            Return Me.IsNull(Me.tableEtat_de_Casse.MontantColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMontantNull()
            Me(Me.tableEtat_de_Casse.MontantColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Etat_Stock_PF_par_produitRow
        Inherits Global.System.Data.DataRow
        
        Private tableEtat_Stock_PF_par_produit As Etat_Stock_PF_par_produitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEtat_Stock_PF_par_produit = CType(Me.Table,Etat_Stock_PF_par_produitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idf_prod() As Integer
            Get
                Return CType(Me(Me.tableEtat_Stock_PF_par_produit.idf_prodColumn),Integer)
            End Get
            Set
                Me(Me.tableEtat_Stock_PF_par_produit.idf_prodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quantite_en_stock() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEtat_Stock_PF_par_produit.Quantite_en_stockColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Quantite_en_stock' dans la table 'Etat_Stock_PF_par_prod"& _ 
                            "uit' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtat_Stock_PF_par_produit.Quantite_en_stockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQuantite_en_stockNull() As Boolean
            Return Me.IsNull(Me.tableEtat_Stock_PF_par_produit.Quantite_en_stockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQuantite_en_stockNull()
            Me(Me.tableEtat_Stock_PF_par_produit.Quantite_en_stockColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Etat_Stock_MFRow
        Inherits Global.System.Data.DataRow
        
        Private tableEtat_Stock_MF As Etat_Stock_MFDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEtat_Stock_MF = CType(Me.Table,Etat_Stock_MFDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idf_prod() As Integer
            Get
                Return CType(Me(Me.tableEtat_Stock_MF.idf_prodColumn),Integer)
            End Get
            Set
                Me(Me.tableEtat_Stock_MF.idf_prodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quantite_en_stock() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEtat_Stock_MF.Quantite_en_stockColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Quantite_en_stock' dans la table 'Etat_Stock_MF' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtat_Stock_MF.Quantite_en_stockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQuantite_en_stockNull() As Boolean
            Return Me.IsNull(Me.tableEtat_Stock_MF.Quantite_en_stockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQuantite_en_stockNull()
            Me(Me.tableEtat_Stock_MF.Quantite_en_stockColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Etat_stock_produitsRow
        Inherits Global.System.Data.DataRow
        
        Private tableEtat_stock_produits As Etat_stock_produitsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEtat_stock_produits = CType(Me.Table,Etat_stock_produitsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idf_prod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEtat_stock_produits.idf_prodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'idf_prod' dans la table 'Etat_stock_produits' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEtat_stock_produits.idf_prodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ref_prod() As String
            Get
                Try 
                    Return CType(Me(Me.tableEtat_stock_produits.ref_prodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ref_prod' dans la table 'Etat_stock_produits' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEtat_stock_produits.ref_prodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property libelle_prod() As String
            Get
                Try 
                    Return CType(Me(Me.tableEtat_stock_produits.libelle_prodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'libelle_prod' dans la table 'Etat_stock_produits' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtat_stock_produits.libelle_prodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idf_fam() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEtat_stock_produits.idf_famColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'idf_fam' dans la table 'Etat_stock_produits' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEtat_stock_produits.idf_famColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mag_idf() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEtat_stock_produits.mag_idfColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mag_idf' dans la table 'Etat_stock_produits' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtat_stock_produits.mag_idfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UM() As String
            Get
                Try 
                    Return CType(Me(Me.tableEtat_stock_produits.UMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'UM' dans la table 'Etat_stock_produits' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtat_stock_produits.UMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quantite_en_stock() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEtat_stock_produits.Quantite_en_stockColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Quantite_en_stock' dans la table 'Etat_stock_produits' "& _ 
                            "est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtat_stock_produits.Quantite_en_stockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pu_ht_detail() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtat_stock_produits.pu_ht_detailColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'pu_ht_detail' dans la table 'Etat_stock_produits' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtat_stock_produits.pu_ht_detailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pu_ht_gros() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtat_stock_produits.pu_ht_grosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'pu_ht_gros' dans la table 'Etat_stock_produits' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtat_stock_produits.pu_ht_grosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pu_achat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtat_stock_produits.pu_achatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'pu_achat' dans la table 'Etat_stock_produits' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEtat_stock_produits.pu_achatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isidf_prodNull() As Boolean
            Return Me.IsNull(Me.tableEtat_stock_produits.idf_prodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setidf_prodNull()
            Me(Me.tableEtat_stock_produits.idf_prodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isref_prodNull() As Boolean
            Return Me.IsNull(Me.tableEtat_stock_produits.ref_prodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setref_prodNull()
            Me(Me.tableEtat_stock_produits.ref_prodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Islibelle_prodNull() As Boolean
            Return Me.IsNull(Me.tableEtat_stock_produits.libelle_prodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setlibelle_prodNull()
            Me(Me.tableEtat_stock_produits.libelle_prodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isidf_famNull() As Boolean
            Return Me.IsNull(Me.tableEtat_stock_produits.idf_famColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setidf_famNull()
            Me(Me.tableEtat_stock_produits.idf_famColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismag_idfNull() As Boolean
            Return Me.IsNull(Me.tableEtat_stock_produits.mag_idfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmag_idfNull()
            Me(Me.tableEtat_stock_produits.mag_idfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUMNull() As Boolean
            Return Me.IsNull(Me.tableEtat_stock_produits.UMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUMNull()
            Me(Me.tableEtat_stock_produits.UMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQuantite_en_stockNull() As Boolean
            Return Me.IsNull(Me.tableEtat_stock_produits.Quantite_en_stockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQuantite_en_stockNull()
            Me(Me.tableEtat_stock_produits.Quantite_en_stockColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispu_ht_detailNull() As Boolean
            Return Me.IsNull(Me.tableEtat_stock_produits.pu_ht_detailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpu_ht_detailNull()
            Me(Me.tableEtat_stock_produits.pu_ht_detailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispu_ht_grosNull() As Boolean
            Return Me.IsNull(Me.tableEtat_stock_produits.pu_ht_grosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpu_ht_grosNull()
            Me(Me.tableEtat_stock_produits.pu_ht_grosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispu_achatNull() As Boolean
            Return Me.IsNull(Me.tableEtat_stock_produits.pu_achatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpu_achatNull()
            Me(Me.tableEtat_stock_produits.pu_achatColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Liste_ACRow
        Inherits Global.System.Data.DataRow
        
        Private tableListe_AC As Liste_ACDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableListe_AC = CType(Me.Table,Liste_ACDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mvt_idf() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableListe_AC.mvt_idfColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mvt_idf' dans la table 'Liste_AC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListe_AC.mvt_idfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property num_Bon() As String
            Get
                Try 
                    Return CType(Me(Me.tableListe_AC.num_BonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'num_Bon' dans la table 'Liste_AC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListe_AC.num_BonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_bon() As Date
            Get
                Try 
                    Return CType(Me(Me.tableListe_AC.date_bonColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_bon' dans la table 'Liste_AC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListe_AC.date_bonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_Retour() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableListe_AC.total_RetourColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'total_Retour' dans la table 'Liste_AC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListe_AC.total_RetourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nom_client() As String
            Get
                Try 
                    Return CType(Me(Me.tableListe_AC.nom_clientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'nom_client' dans la table 'Liste_AC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListe_AC.nom_clientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property adresse_client() As String
            Get
                Try 
                    Return CType(Me(Me.tableListe_AC.adresse_clientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'adresse_client' dans la table 'Liste_AC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListe_AC.adresse_clientColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
