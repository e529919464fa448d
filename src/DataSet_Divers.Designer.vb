'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet_Divers"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSet_Divers
    Inherits Global.System.Data.DataSet
    
    Private tableMouvements As MouvementsDataTable
    
    Private tableListe_BL As Liste_BLDataTable
    
    Private tableListe_commandes As Liste_commandesDataTable
    
    Private tableDetail_BL As Detail_BLDataTable
    
    Private tablecommandes_actives As commandes_activesDataTable
    
    Private tablecommandes_depassees As commandes_depasseesDataTable
    
    Private tableProduits_en_rupture As Produits_en_ruptureDataTable
    
    Private tableventes_client As ventes_clientDataTable
    
    Private tableAchats_par_Four As Achats_par_FourDataTable
    
    Private tableBLs_non_Livrer As BLs_non_LivrerDataTable
    
    Private tableproduits_Fini As produits_FiniDataTable
    
    Private tableproduit_matiere As produit_matiereDataTable
    
    Private tableliste_BL_1 As liste_BL_1DataTable
    
    Private tableListe_BR As Liste_BRDataTable
    
    Private tableliste_FC As liste_FCDataTable
    
    Private tableventes_par_client As ventes_par_clientDataTable
    
    Private tableAchats_par_fournisseur As Achats_par_fournisseurDataTable
    
    Private tableproduit_inferieur_Min As produit_inferieur_MinDataTable
    
    Private tableproduits_superieur_Max As produits_superieur_MaxDataTable
    
    Private tableEtat_de_Production As Etat_de_ProductionDataTable
    
    Private tableEtat_de_Casse As Etat_de_CasseDataTable
    
    Private tableEtat_Stock_PF_par_produit As Etat_Stock_PF_par_produitDataTable
    
    Private tableEtat_Stock_MF As Etat_Stock_MFDataTable
    
    Private tableEtat_stock_produits As Etat_stock_produitsDataTable
    
    Private tableListe_AC As Liste_ACDataTable
    
    Private tableListe_AF As Liste_AFDataTable
    
    Private tableMVT As MVTDataTable
    
    Private tablecode_doc As code_docDataTable
    
    Private tableEtat_mvt_stock As Etat_mvt_stockDataTable
    
    Private tableListe_Factures As Liste_FacturesDataTable
    
    Private tableMVT_INV As MVT_INVDataTable
    
    Private tablemax_ref_produit As max_ref_produitDataTable
    
    Private tableMax_reg_idf As Max_reg_idfDataTable
    
    Private relationMouvementsMouvements_Detail As Global.System.Data.DataRelation
    
    Private relationMouvementsMouvements_Detail1 As Global.System.Data.DataRelation
    
    Private relationMouvementsMouvements_Detail2 As Global.System.Data.DataRelation
    
    Private relationMouvementsMouvements_Detail3 As Global.System.Data.DataRelation
    
    Private relationMouvementsMouvements_Detail4 As Global.System.Data.DataRelation
    
    Private relationproduitMouvements_Detail As Global.System.Data.DataRelation
    
    Private relationproduitMouvements_Detail1 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Mouvements")) Is Nothing) Then
                MyBase.Tables.Add(New MouvementsDataTable(ds.Tables("Mouvements")))
            End If
            If (Not (ds.Tables("Liste_BL")) Is Nothing) Then
                MyBase.Tables.Add(New Liste_BLDataTable(ds.Tables("Liste_BL")))
            End If
            If (Not (ds.Tables("Liste_commandes")) Is Nothing) Then
                MyBase.Tables.Add(New Liste_commandesDataTable(ds.Tables("Liste_commandes")))
            End If
            If (Not (ds.Tables("Detail_BL")) Is Nothing) Then
                MyBase.Tables.Add(New Detail_BLDataTable(ds.Tables("Detail_BL")))
            End If
            If (Not (ds.Tables("commandes_actives")) Is Nothing) Then
                MyBase.Tables.Add(New commandes_activesDataTable(ds.Tables("commandes_actives")))
            End If
            If (Not (ds.Tables("commandes_depassees")) Is Nothing) Then
                MyBase.Tables.Add(New commandes_depasseesDataTable(ds.Tables("commandes_depassees")))
            End If
            If (Not (ds.Tables("Produits_en_rupture")) Is Nothing) Then
                MyBase.Tables.Add(New Produits_en_ruptureDataTable(ds.Tables("Produits_en_rupture")))
            End If
            If (Not (ds.Tables("ventes_client")) Is Nothing) Then
                MyBase.Tables.Add(New ventes_clientDataTable(ds.Tables("ventes_client")))
            End If
            If (Not (ds.Tables("Achats_par_Four")) Is Nothing) Then
                MyBase.Tables.Add(New Achats_par_FourDataTable(ds.Tables("Achats_par_Four")))
            End If
            If (Not (ds.Tables("BLs_non_Livrer")) Is Nothing) Then
                MyBase.Tables.Add(New BLs_non_LivrerDataTable(ds.Tables("BLs_non_Livrer")))
            End If
            If (Not (ds.Tables("produits_Fini")) Is Nothing) Then
                MyBase.Tables.Add(New produits_FiniDataTable(ds.Tables("produits_Fini")))
            End If
            If (Not (ds.Tables("produit_matiere")) Is Nothing) Then
                MyBase.Tables.Add(New produit_matiereDataTable(ds.Tables("produit_matiere")))
            End If
            If (Not (ds.Tables("liste_BL_1")) Is Nothing) Then
                MyBase.Tables.Add(New liste_BL_1DataTable(ds.Tables("liste_BL_1")))
            End If
            If (Not (ds.Tables("Liste_BR")) Is Nothing) Then
                MyBase.Tables.Add(New Liste_BRDataTable(ds.Tables("Liste_BR")))
            End If
            If (Not (ds.Tables("liste_FC")) Is Nothing) Then
                MyBase.Tables.Add(New liste_FCDataTable(ds.Tables("liste_FC")))
            End If
            If (Not (ds.Tables("ventes_par_client")) Is Nothing) Then
                MyBase.Tables.Add(New ventes_par_clientDataTable(ds.Tables("ventes_par_client")))
            End If
            If (Not (ds.Tables("Achats_par_fournisseur")) Is Nothing) Then
                MyBase.Tables.Add(New Achats_par_fournisseurDataTable(ds.Tables("Achats_par_fournisseur")))
            End If
            If (Not (ds.Tables("produit_inferieur_Min")) Is Nothing) Then
                MyBase.Tables.Add(New produit_inferieur_MinDataTable(ds.Tables("produit_inferieur_Min")))
            End If
            If (Not (ds.Tables("produits_superieur_Max")) Is Nothing) Then
                MyBase.Tables.Add(New produits_superieur_MaxDataTable(ds.Tables("produits_superieur_Max")))
            End If
            If (Not (ds.Tables("Etat_de_Production")) Is Nothing) Then
                MyBase.Tables.Add(New Etat_de_ProductionDataTable(ds.Tables("Etat_de_Production")))
            End If
            If (Not (ds.Tables("Etat_de_Casse")) Is Nothing) Then
                MyBase.Tables.Add(New Etat_de_CasseDataTable(ds.Tables("Etat_de_Casse")))
            End If
            If (Not (ds.Tables("Etat_Stock_PF_par_produit")) Is Nothing) Then
                MyBase.Tables.Add(New Etat_Stock_PF_par_produitDataTable(ds.Tables("Etat_Stock_PF_par_produit")))
            End If
            If (Not (ds.Tables("Etat_Stock_MF")) Is Nothing) Then
                MyBase.Tables.Add(New Etat_Stock_MFDataTable(ds.Tables("Etat_Stock_MF")))
            End If
            If (Not (ds.Tables("Etat_stock_produits")) Is Nothing) Then
                MyBase.Tables.Add(New Etat_stock_produitsDataTable(ds.Tables("Etat_stock_produits")))
            End If
            If (Not (ds.Tables("Liste_AC")) Is Nothing) Then
                MyBase.Tables.Add(New Liste_ACDataTable(ds.Tables("Liste_AC")))
            End If
            If (Not (ds.Tables("Liste_AF")) Is Nothing) Then
                MyBase.Tables.Add(New Liste_AFDataTable(ds.Tables("Liste_AF")))
            End If
            If (Not (ds.Tables("MVT")) Is Nothing) Then
                MyBase.Tables.Add(New MVTDataTable(ds.Tables("MVT")))
            End If
            If (Not (ds.Tables("code_doc")) Is Nothing) Then
                MyBase.Tables.Add(New code_docDataTable(ds.Tables("code_doc")))
            End If
            If (Not (ds.Tables("Etat_mvt_stock")) Is Nothing) Then
                MyBase.Tables.Add(New Etat_mvt_stockDataTable(ds.Tables("Etat_mvt_stock")))
            End If
            If (Not (ds.Tables("Liste_Factures")) Is Nothing) Then
                MyBase.Tables.Add(New Liste_FacturesDataTable(ds.Tables("Liste_Factures")))
            End If
            If (Not (ds.Tables("MVT_INV")) Is Nothing) Then
                MyBase.Tables.Add(New MVT_INVDataTable(ds.Tables("MVT_INV")))
            End If
            If (Not (ds.Tables("max_ref_produit")) Is Nothing) Then
                MyBase.Tables.Add(New max_ref_produitDataTable(ds.Tables("max_ref_produit")))
            End If
            If (Not (ds.Tables("Max_reg_idf")) Is Nothing) Then
                MyBase.Tables.Add(New Max_reg_idfDataTable(ds.Tables("Max_reg_idf")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mouvements() As MouvementsDataTable
        Get
            Return Me.tableMouvements
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Liste_BL() As Liste_BLDataTable
        Get
            Return Me.tableListe_BL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Liste_commandes() As Liste_commandesDataTable
        Get
            Return Me.tableListe_commandes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Detail_BL() As Detail_BLDataTable
        Get
            Return Me.tableDetail_BL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property commandes_actives() As commandes_activesDataTable
        Get
            Return Me.tablecommandes_actives
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property commandes_depassees() As commandes_depasseesDataTable
        Get
            Return Me.tablecommandes_depassees
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Produits_en_rupture() As Produits_en_ruptureDataTable
        Get
            Return Me.tableProduits_en_rupture
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ventes_client() As ventes_clientDataTable
        Get
            Return Me.tableventes_client
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Achats_par_Four() As Achats_par_FourDataTable
        Get
            Return Me.tableAchats_par_Four
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BLs_non_Livrer() As BLs_non_LivrerDataTable
        Get
            Return Me.tableBLs_non_Livrer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property produits_Fini() As produits_FiniDataTable
        Get
            Return Me.tableproduits_Fini
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property produit_matiere() As produit_matiereDataTable
        Get
            Return Me.tableproduit_matiere
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property liste_BL_1() As liste_BL_1DataTable
        Get
            Return Me.tableliste_BL_1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Liste_BR() As Liste_BRDataTable
        Get
            Return Me.tableListe_BR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property liste_FC() As liste_FCDataTable
        Get
            Return Me.tableliste_FC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ventes_par_client() As ventes_par_clientDataTable
        Get
            Return Me.tableventes_par_client
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Achats_par_fournisseur() As Achats_par_fournisseurDataTable
        Get
            Return Me.tableAchats_par_fournisseur
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property produit_inferieur_Min() As produit_inferieur_MinDataTable
        Get
            Return Me.tableproduit_inferieur_Min
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property produits_superieur_Max() As produits_superieur_MaxDataTable
        Get
            Return Me.tableproduits_superieur_Max
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Etat_de_Production() As Etat_de_ProductionDataTable
        Get
            Return Me.tableEtat_de_Production
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Etat_de_Casse() As Etat_de_CasseDataTable
        Get
            Return Me.tableEtat_de_Casse
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Etat_Stock_PF_par_produit() As Etat_Stock_PF_par_produitDataTable
        Get
            Return Me.tableEtat_Stock_PF_par_produit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Etat_Stock_MF() As Etat_Stock_MFDataTable
        Get
            Return Me.tableEtat_Stock_MF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Etat_stock_produits() As Etat_stock_produitsDataTable
        Get
            Return Me.tableEtat_stock_produits
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Liste_AC() As Liste_ACDataTable
        Get
            Return Me.tableListe_AC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Liste_AF() As Liste_AFDataTable
        Get
            Return Me.tableListe_AF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MVT() As MVTDataTable
        Get
            Return Me.tableMVT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property code_doc() As code_docDataTable
        Get
            Return Me.tablecode_doc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Etat_mvt_stock() As Etat_mvt_stockDataTable
        Get
            Return Me.tableEtat_mvt_stock
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Liste_Factures() As Liste_FacturesDataTable
        Get
            Return Me.tableListe_Factures
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MVT_INV() As MVT_INVDataTable
        Get
            Return Me.tableMVT_INV
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property max_ref_produit() As max_ref_produitDataTable
        Get
            Return Me.tablemax_ref_produit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Max_reg_idf() As Max_reg_idfDataTable
        Get
            Return Me.tableMax_reg_idf
        End Get
    End Property
    
End Class
