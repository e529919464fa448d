<Global.System.Serializable(),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet_tiers")>  _
Partial Public Class DataSet_tiers
    Inherits Global.System.Data.DataSet
    
    Private tablesuper_codeClient As super_codeClientDataTable
    
    Private tablesuper_code_Four As super_code_FourDataTable
    
    Private tableUn_client As Un_clientDataTable
    
    Private tableun_fournisseur As un_fournisseurDataTable
    
    Private tableetat_des_chargesParNature As etat_des_chargesParNatureDataTable
    
    Private tableetat_des_chargesParModePMT As etat_des_chargesParModePMTDataTable
    
    Private tableetat_journalier_DesCharges As etat_journalier_DesChargesDataTable
    
    Private tabledernier_bon As dernier_bonDataTable
    
    Private tableMouvement_Total As Mouvement_TotalDataTable
    
    Private tableListe_des_clients As Liste_des_clientsDataTable
    
    Private tableListe_fournisseurs As Liste_fournisseursDataTable
    
    Private tableListe_PF As Liste_PFDataTable
    
    Private tableListe_MF As Liste_MFDataTable
    
    Private tableEtat_Stock_PF As Etat_Stock_PFDataTable
    
    Private tableEtat_Stock_MF As Etat_Stock_MFDataTable
    
    Private tableEtat_Stock_MF_Avec_Param As Etat_Stock_MF_Avec_ParamDataTable
    
    Private tableEtat_stock_Tous_les_produits As Etat_stock_Tous_les_produitsDataTable
    
    Private tableEtat_stock_Tous_produits_sansParam As Etat_stock_Tous_produits_sansParamDataTable
    
    Private tableFiche_Stock As Fiche_StockDataTable
    
    Private tableTot_Entree_Prod As Tot_Entree_ProdDataTable
    
    Private tableTot_Sortie_Prod As Tot_Sortie_ProdDataTable
    
    Private tableQtite_restante_par_prod As Qtite_restante_par_prodDataTable
    
    Private tableDetail_Bon As Detail_BonDataTable
    
    Private tableUN_produit As UN_produitDataTable
    
    Private tableMouvements As MouvementsDataTable
    
    Private tableListe_BL As Liste_BLDataTable
    
    Private tableListe_cmd As Liste_cmdDataTable
    
    Private tableun_utilisateur As un_utilisateurDataTable
    
    Private tableMouvement_toatl_bus As Mouvement_toatl_busDataTable
    
    Private tablejournal_des_ventes As journal_des_ventesDataTable
    
    Private tablejournal_des_achats As journal_des_achatsDataTable
    
    Private tableSuper_ref_prod As Super_ref_prodDataTable
    
    Private relationMouvementsMouvements_Detail As Global.System.Data.DataRelation
    
    Private relationclientMouvements As Global.System.Data.DataRelation
    
    Private relationfournisseurMouvements As Global.System.Data.DataRelation
    
    Private relationfournisseurMouvements1 As Global.System.Data.DataRelation
    
    Private relationutilisateurMouvements As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("super_codeClient")) Is Nothing) Then
                MyBase.Tables.Add(New super_codeClientDataTable(ds.Tables("super_codeClient")))
            End If
            If (Not (ds.Tables("super_code_Four")) Is Nothing) Then
                MyBase.Tables.Add(New super_code_FourDataTable(ds.Tables("super_code_Four")))
            End If
            If (Not (ds.Tables("Un_client")) Is Nothing) Then
                MyBase.Tables.Add(New Un_clientDataTable(ds.Tables("Un_client")))
            End If
            If (Not (ds.Tables("un_fournisseur")) Is Nothing) Then
                MyBase.Tables.Add(New un_fournisseurDataTable(ds.Tables("un_fournisseur")))
            End If
            If (Not (ds.Tables("etat_des_chargesParNature")) Is Nothing) Then
                MyBase.Tables.Add(New etat_des_chargesParNatureDataTable(ds.Tables("etat_des_chargesParNature")))
            End If
            If (Not (ds.Tables("etat_des_chargesParModePMT")) Is Nothing) Then
                MyBase.Tables.Add(New etat_des_chargesParModePMTDataTable(ds.Tables("etat_des_chargesParModePMT")))
            End If
            If (Not (ds.Tables("etat_journalier_DesCharges")) Is Nothing) Then
                MyBase.Tables.Add(New etat_journalier_DesChargesDataTable(ds.Tables("etat_journalier_DesCharges")))
            End If
            If (Not (ds.Tables("dernier_bon")) Is Nothing) Then
                MyBase.Tables.Add(New dernier_bonDataTable(ds.Tables("dernier_bon")))
            End If
            If (Not (ds.Tables("Mouvement_Total")) Is Nothing) Then
                MyBase.Tables.Add(New Mouvement_TotalDataTable(ds.Tables("Mouvement_Total")))
            End If
            If (Not (ds.Tables("Liste_des_clients")) Is Nothing) Then
                MyBase.Tables.Add(New Liste_des_clientsDataTable(ds.Tables("Liste_des_clients")))
            End If
            If (Not (ds.Tables("Liste_fournisseurs")) Is Nothing) Then
                MyBase.Tables.Add(New Liste_fournisseursDataTable(ds.Tables("Liste_fournisseurs")))
            End If
            If (Not (ds.Tables("Liste_PF")) Is Nothing) Then
                MyBase.Tables.Add(New Liste_PFDataTable(ds.Tables("Liste_PF")))
            End If
            If (Not (ds.Tables("Liste_MF")) Is Nothing) Then
                MyBase.Tables.Add(New Liste_MFDataTable(ds.Tables("Liste_MF")))
            End If
            If (Not (ds.Tables("Etat_Stock_PF")) Is Nothing) Then
                MyBase.Tables.Add(New Etat_Stock_PFDataTable(ds.Tables("Etat_Stock_PF")))
            End If
            If (Not (ds.Tables("Etat_Stock_MF")) Is Nothing) Then
                MyBase.Tables.Add(New Etat_Stock_MFDataTable(ds.Tables("Etat_Stock_MF")))
            End If
            If (Not (ds.Tables("Etat_Stock_MF_Avec_Param")) Is Nothing) Then
                MyBase.Tables.Add(New Etat_Stock_MF_Avec_ParamDataTable(ds.Tables("Etat_Stock_MF_Avec_Param")))
            End If
            If (Not (ds.Tables("Etat_stock_Tous_les_produits")) Is Nothing) Then
                MyBase.Tables.Add(New Etat_stock_Tous_les_produitsDataTable(ds.Tables("Etat_stock_Tous_les_produits")))
            End If
            If (Not (ds.Tables("Etat_stock_Tous_produits_sansParam")) Is Nothing) Then
                MyBase.Tables.Add(New Etat_stock_Tous_produits_sansParamDataTable(ds.Tables("Etat_stock_Tous_produits_sansParam")))
            End If
            If (Not (ds.Tables("Fiche_Stock")) Is Nothing) Then
                MyBase.Tables.Add(New Fiche_StockDataTable(ds.Tables("Fiche_Stock")))
            End If
            If (Not (ds.Tables("Tot_Entree_Prod")) Is Nothing) Then
                MyBase.Tables.Add(New Tot_Entree_ProdDataTable(ds.Tables("Tot_Entree_Prod")))
            End If
            If (Not (ds.Tables("Tot_Sortie_Prod")) Is Nothing) Then
                MyBase.Tables.Add(New Tot_Sortie_ProdDataTable(ds.Tables("Tot_Sortie_Prod")))
            End If
            If (Not (ds.Tables("Qtite_restante_par_prod")) Is Nothing) Then
                MyBase.Tables.Add(New Qtite_restante_par_prodDataTable(ds.Tables("Qtite_restante_par_prod")))
            End If
            If (Not (ds.Tables("Detail_Bon")) Is Nothing) Then
                MyBase.Tables.Add(New Detail_BonDataTable(ds.Tables("Detail_Bon")))
            End If
            If (Not (ds.Tables("UN_produit")) Is Nothing) Then
                MyBase.Tables.Add(New UN_produitDataTable(ds.Tables("UN_produit")))
            End If
            If (Not (ds.Tables("Mouvements")) Is Nothing) Then
                MyBase.Tables.Add(New MouvementsDataTable(ds.Tables("Mouvements")))
            End If
            If (Not (ds.Tables("Liste_BL")) Is Nothing) Then
                MyBase.Tables.Add(New Liste_BLDataTable(ds.Tables("Liste_BL")))
            End If
            If (Not (ds.Tables("Liste_cmd")) Is Nothing) Then
                MyBase.Tables.Add(New Liste_cmdDataTable(ds.Tables("Liste_cmd")))
            End If
            If (Not (ds.Tables("un_utilisateur")) Is Nothing) Then
                MyBase.Tables.Add(New un_utilisateurDataTable(ds.Tables("un_utilisateur")))
            End If
            If (Not (ds.Tables("Mouvement_toatl_bus")) Is Nothing) Then
                MyBase.Tables.Add(New Mouvement_toatl_busDataTable(ds.Tables("Mouvement_toatl_bus")))
            End If
            If (Not (ds.Tables("journal_des_ventes")) Is Nothing) Then
                MyBase.Tables.Add(New journal_des_ventesDataTable(ds.Tables("journal_des_ventes")))
            End If
            If (Not (ds.Tables("journal_des_achats")) Is Nothing) Then
                MyBase.Tables.Add(New journal_des_achatsDataTable(ds.Tables("journal_des_achats")))
            End If
            If (Not (ds.Tables("Super_ref_prod")) Is Nothing) Then
                MyBase.Tables.Add(New Super_ref_prodDataTable(ds.Tables("Super_ref_prod")))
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
    Public ReadOnly Property super_codeClient() As super_codeClientDataTable
        Get
            Return Me.tablesuper_codeClient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property super_code_Four() As super_code_FourDataTable
        Get
            Return Me.tablesuper_code_Four
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Un_client() As Un_clientDataTable
        Get
            Return Me.tableUn_client
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property un_fournisseur() As un_fournisseurDataTable
        Get
            Return Me.tableun_fournisseur
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property etat_des_chargesParNature() As etat_des_chargesParNatureDataTable
        Get
            Return Me.tableetat_des_chargesParNature
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property etat_des_chargesParModePMT() As etat_des_chargesParModePMTDataTable
        Get
            Return Me.tableetat_des_chargesParModePMT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property etat_journalier_DesCharges() As etat_journalier_DesChargesDataTable
        Get
            Return Me.tableetat_journalier_DesCharges
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dernier_bon() As dernier_bonDataTable
        Get
            Return Me.tabledernier_bon
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mouvement_Total() As Mouvement_TotalDataTable
        Get
            Return Me.tableMouvement_Total
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Liste_des_clients() As Liste_des_clientsDataTable
        Get
            Return Me.tableListe_des_clients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Liste_fournisseurs() As Liste_fournisseursDataTable
        Get
            Return Me.tableListe_fournisseurs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Liste_PF() As Liste_PFDataTable
        Get
            Return Me.tableListe_PF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Liste_MF() As Liste_MFDataTable
        Get
            Return Me.tableListe_MF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Etat_Stock_PF() As Etat_Stock_PFDataTable
        Get
            Return Me.tableEtat_Stock_PF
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
    Public ReadOnly Property Etat_Stock_MF_Avec_Param() As Etat_Stock_MF_Avec_ParamDataTable
        Get
            Return Me.tableEtat_Stock_MF_Avec_Param
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Etat_stock_Tous_les_produits() As Etat_stock_Tous_les_produitsDataTable
        Get
            Return Me.tableEtat_stock_Tous_les_produits
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Etat_stock_Tous_produits_sansParam() As Etat_stock_Tous_produits_sansParamDataTable
        Get
            Return Me.tableEtat_stock_Tous_produits_sansParam
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Fiche_Stock() As Fiche_StockDataTable
        Get
            Return Me.tableFiche_Stock
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tot_Entree_Prod() As Tot_Entree_ProdDataTable
        Get
            Return Me.tableTot_Entree_Prod
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tot_Sortie_Prod() As Tot_Sortie_ProdDataTable
        Get
            Return Me.tableTot_Sortie_Prod
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qtite_restante_par_prod() As Qtite_restante_par_prodDataTable
        Get
            Return Me.tableQtite_restante_par_prod
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Detail_Bon() As Detail_BonDataTable
        Get
            Return Me.tableDetail_Bon
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UN_produit() As UN_produitDataTable
        Get
            Return Me.tableUN_produit
        End Get
    End Property
    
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
    Public ReadOnly Property Liste_cmd() As Liste_cmdDataTable
        Get
            Return Me.tableListe_cmd
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property un_utilisateur() As un_utilisateurDataTable
        Get
            Return Me.tableun_utilisateur
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mouvement_toatl_bus() As Mouvement_toatl_busDataTable
        Get
            Return Me.tableMouvement_toatl_bus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property journal_des_ventes() As journal_des_ventesDataTable
        Get
            Return Me.tablejournal_des_ventes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property journal_des_achats() As journal_des_achatsDataTable
        Get
            Return Me.tablejournal_des_achats
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Super_ref_prod() As Super_ref_prodDataTable
        Get
            Return Me.tableSuper_ref_prod
        End Get
    End Property
    
End Class
