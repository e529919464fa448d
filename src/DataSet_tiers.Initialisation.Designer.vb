Option Strict Off
Option Explicit On

Partial Public Class DataSet_tiers
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet_tiers = CType(MyBase.Clone,DataSet_tiers)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("super_codeClient")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.super_codeClientDataTable(ds.Tables("super_codeClient")))
            End If
            If (Not (ds.Tables("super_code_Four")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.super_code_FourDataTable(ds.Tables("super_code_Four")))
            End If
            If (Not (ds.Tables("Un_client")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.Un_clientDataTable(ds.Tables("Un_client")))
            End If
            If (Not (ds.Tables("un_fournisseur")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.un_fournisseurDataTable(ds.Tables("un_fournisseur")))
            End If
            If (Not (ds.Tables("etat_des_chargesParNature")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.etat_des_chargesParNatureDataTable(ds.Tables("etat_des_chargesParNature")))
            End If
            If (Not (ds.Tables("etat_des_chargesParModePMT")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.etat_des_chargesParModePMTDataTable(ds.Tables("etat_des_chargesParModePMT")))
            End If
            If (Not (ds.Tables("etat_journalier_DesCharges")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.etat_journalier_DesChargesDataTable(ds.Tables("etat_journalier_DesCharges")))
            End If
            If (Not (ds.Tables("dernier_bon")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.dernier_bonDataTable(ds.Tables("dernier_bon")))
            End If
            If (Not (ds.Tables("Mouvement_Total")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.Mouvement_TotalDataTable(ds.Tables("Mouvement_Total")))
            End If
            If (Not (ds.Tables("Liste_des_clients")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.Liste_des_clientsDataTable(ds.Tables("Liste_des_clients")))
            End If
            If (Not (ds.Tables("Liste_fournisseurs")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.Liste_fournisseursDataTable(ds.Tables("Liste_fournisseurs")))
            End If
            If (Not (ds.Tables("Liste_PF")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.Liste_PFDataTable(ds.Tables("Liste_PF")))
            End If
            If (Not (ds.Tables("Liste_MF")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.Liste_MFDataTable(ds.Tables("Liste_MF")))
            End If
            If (Not (ds.Tables("Etat_Stock_PF")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.Etat_Stock_PFDataTable(ds.Tables("Etat_Stock_PF")))
            End If
            If (Not (ds.Tables("Etat_Stock_MF")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.Etat_Stock_MFDataTable(ds.Tables("Etat_Stock_MF")))
            End If
            If (Not (ds.Tables("Etat_Stock_MF_Avec_Param")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.Etat_Stock_MF_Avec_ParamDataTable(ds.Tables("Etat_Stock_MF_Avec_Param")))
            End If
            If (Not (ds.Tables("Etat_stock_Tous_les_produits")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.Etat_stock_Tous_les_produitsDataTable(ds.Tables("Etat_stock_Tous_les_produits")))
            End If
            If (Not (ds.Tables("Etat_stock_Tous_produits_sansParam")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.Etat_stock_Tous_produits_sansParamDataTable(ds.Tables("Etat_stock_Tous_produits_sansParam")))
            End If
            If (Not (ds.Tables("Fiche_Stock")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.Fiche_StockDataTable(ds.Tables("Fiche_Stock")))
            End If
            If (Not (ds.Tables("Tot_Entree_Prod")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.Tot_Entree_ProdDataTable(ds.Tables("Tot_Entree_Prod")))
            End If
            If (Not (ds.Tables("Tot_Sortie_Prod")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.Tot_Sortie_ProdDataTable(ds.Tables("Tot_Sortie_Prod")))
            End If
            If (Not (ds.Tables("Qtite_restante_par_prod")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.Qtite_restante_par_prodDataTable(ds.Tables("Qtite_restante_par_prod")))
            End If
            If (Not (ds.Tables("Detail_Bon")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.Detail_BonDataTable(ds.Tables("Detail_Bon")))
            End If
            If (Not (ds.Tables("UN_produit")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.UN_produitDataTable(ds.Tables("UN_produit")))
            End If
            If (Not (ds.Tables("Mouvements")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.MouvementsDataTable(ds.Tables("Mouvements")))
            End If
            If (Not (ds.Tables("Liste_BL")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.Liste_BLDataTable(ds.Tables("Liste_BL")))
            End If
            If (Not (ds.Tables("Liste_cmd")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.Liste_cmdDataTable(ds.Tables("Liste_cmd")))
            End If
            If (Not (ds.Tables("un_utilisateur")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.un_utilisateurDataTable(ds.Tables("un_utilisateur")))
            End If
            If (Not (ds.Tables("Mouvement_toatl_bus")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.Mouvement_toatl_busDataTable(ds.Tables("Mouvement_toatl_bus")))
            End If
            If (Not (ds.Tables("journal_des_ventes")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.journal_des_ventesDataTable(ds.Tables("journal_des_ventes")))
            End If
            If (Not (ds.Tables("journal_des_achats")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.journal_des_achatsDataTable(ds.Tables("journal_des_achats")))
            End If
            If (Not (ds.Tables("Super_ref_prod")) Is Nothing) Then
                MyBase.Tables.Add(New DataSet_tiers.Super_ref_prodDataTable(ds.Tables("Super_ref_prod")))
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablesuper_codeClient = CType(MyBase.Tables("super_codeClient"),DataSet_tiers.super_codeClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesuper_codeClient) Is Nothing) Then
                Me.tablesuper_codeClient.InitVars
            End If
        End If
        Me.tablesuper_code_Four = CType(MyBase.Tables("super_code_Four"),DataSet_tiers.super_code_FourDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesuper_code_Four) Is Nothing) Then
                Me.tablesuper_code_Four.InitVars
            End If
        End If
        Me.tableUn_client = CType(MyBase.Tables("Un_client"),DataSet_tiers.Un_clientDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUn_client) Is Nothing) Then
                Me.tableUn_client.InitVars
            End If
        End If
        Me.tableun_fournisseur = CType(MyBase.Tables("un_fournisseur"),DataSet_tiers.un_fournisseurDataTable)
        If (initTable = true) Then
            If (Not (Me.tableun_fournisseur) Is Nothing) Then
                Me.tableun_fournisseur.InitVars
            End If
        End If
        Me.tableetat_des_chargesParNature = CType(MyBase.Tables("etat_des_chargesParNature"),DataSet_tiers.etat_des_chargesParNatureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableetat_des_chargesParNature) Is Nothing) Then
                Me.tableetat_des_chargesParNature.InitVars
            End If
        End If
        Me.tableetat_des_chargesParModePMT = CType(MyBase.Tables("etat_des_chargesParModePMT"),DataSet_tiers.etat_des_chargesParModePMTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableetat_des_chargesParModePMT) Is Nothing) Then
                Me.tableetat_des_chargesParModePMT.InitVars
            End If
        End If
        Me.tableetat_journalier_DesCharges = CType(MyBase.Tables("etat_journalier_DesCharges"),DataSet_tiers.etat_journalier_DesChargesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableetat_journalier_DesCharges) Is Nothing) Then
                Me.tableetat_journalier_DesCharges.InitVars
            End If
        End If
        Me.tabledernier_bon = CType(MyBase.Tables("dernier_bon"),DataSet_tiers.dernier_bonDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledernier_bon) Is Nothing) Then
                Me.tabledernier_bon.InitVars
            End If
        End If
        Me.tableMouvement_Total = CType(MyBase.Tables("Mouvement_Total"),DataSet_tiers.Mouvement_TotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMouvement_Total) Is Nothing) Then
                Me.tableMouvement_Total.InitVars
            End If
        End If
        Me.tableListe_des_clients = CType(MyBase.Tables("Liste_des_clients"),DataSet_tiers.Liste_des_clientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListe_des_clients) Is Nothing) Then
                Me.tableListe_des_clients.InitVars
            End If
        End If
        Me.tableListe_fournisseurs = CType(MyBase.Tables("Liste_fournisseurs"),DataSet_tiers.Liste_fournisseursDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListe_fournisseurs) Is Nothing) Then
                Me.tableListe_fournisseurs.InitVars
            End If
        End If
        Me.tableListe_PF = CType(MyBase.Tables("Liste_PF"),DataSet_tiers.Liste_PFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListe_PF) Is Nothing) Then
                Me.tableListe_PF.InitVars
            End If
        End If
        Me.tableListe_MF = CType(MyBase.Tables("Liste_MF"),DataSet_tiers.Liste_MFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListe_MF) Is Nothing) Then
                Me.tableListe_MF.InitVars
            End If
        End If
        Me.tableEtat_Stock_PF = CType(MyBase.Tables("Etat_Stock_PF"),DataSet_tiers.Etat_Stock_PFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEtat_Stock_PF) Is Nothing) Then
                Me.tableEtat_Stock_PF.InitVars
            End If
        End If
        Me.tableEtat_Stock_MF = CType(MyBase.Tables("Etat_Stock_MF"),DataSet_tiers.Etat_Stock_MFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEtat_Stock_MF) Is Nothing) Then
                Me.tableEtat_Stock_MF.InitVars
            End If
        End If
        Me.tableEtat_Stock_MF_Avec_Param = CType(MyBase.Tables("Etat_Stock_MF_Avec_Param"),DataSet_tiers.Etat_Stock_MF_Avec_ParamDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEtat_Stock_MF_Avec_Param) Is Nothing) Then
                Me.tableEtat_Stock_MF_Avec_Param.InitVars
            End If
        End If
        Me.tableEtat_stock_Tous_les_produits = CType(MyBase.Tables("Etat_stock_Tous_les_produits"),DataSet_tiers.Etat_stock_Tous_les_produitsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEtat_stock_Tous_les_produits) Is Nothing) Then
                Me.tableEtat_stock_Tous_les_produits.InitVars
            End If
        End If
        Me.tableEtat_stock_Tous_produits_sansParam = CType(MyBase.Tables("Etat_stock_Tous_produits_sansParam"),DataSet_tiers.Etat_stock_Tous_produits_sansParamDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEtat_stock_Tous_produits_sansParam) Is Nothing) Then
                Me.tableEtat_stock_Tous_produits_sansParam.InitVars
            End If
        End If
        Me.tableFiche_Stock = CType(MyBase.Tables("Fiche_Stock"),DataSet_tiers.Fiche_StockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFiche_Stock) Is Nothing) Then
                Me.tableFiche_Stock.InitVars
            End If
        End If
        Me.tableTot_Entree_Prod = CType(MyBase.Tables("Tot_Entree_Prod"),DataSet_tiers.Tot_Entree_ProdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTot_Entree_Prod) Is Nothing) Then
                Me.tableTot_Entree_Prod.InitVars
            End If
        End If
        Me.tableTot_Sortie_Prod = CType(MyBase.Tables("Tot_Sortie_Prod"),DataSet_tiers.Tot_Sortie_ProdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTot_Sortie_Prod) Is Nothing) Then
                Me.tableTot_Sortie_Prod.InitVars
            End If
        End If
        Me.tableQtite_restante_par_prod = CType(MyBase.Tables("Qtite_restante_par_prod"),DataSet_tiers.Qtite_restante_par_prodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQtite_restante_par_prod) Is Nothing) Then
                Me.tableQtite_restante_par_prod.InitVars
            End If
        End If
        Me.tableDetail_Bon = CType(MyBase.Tables("Detail_Bon"),DataSet_tiers.Detail_BonDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetail_Bon) Is Nothing) Then
                Me.tableDetail_Bon.InitVars
            End If
        End If
        Me.tableUN_produit = CType(MyBase.Tables("UN_produit"),DataSet_tiers.UN_produitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUN_produit) Is Nothing) Then
                Me.tableUN_produit.InitVars
            End If
        End If
        Me.tableMouvements = CType(MyBase.Tables("Mouvements"),DataSet_tiers.MouvementsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMouvements) Is Nothing) Then
                Me.tableMouvements.InitVars
            End If
        End If
        Me.tableListe_BL = CType(MyBase.Tables("Liste_BL"),DataSet_tiers.Liste_BLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListe_BL) Is Nothing) Then
                Me.tableListe_BL.InitVars
            End If
        End If
        Me.tableListe_cmd = CType(MyBase.Tables("Liste_cmd"),DataSet_tiers.Liste_cmdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListe_cmd) Is Nothing) Then
                Me.tableListe_cmd.InitVars
            End If
        End If
        Me.tableun_utilisateur = CType(MyBase.Tables("un_utilisateur"),DataSet_tiers.un_utilisateurDataTable)
        If (initTable = true) Then
            If (Not (Me.tableun_utilisateur) Is Nothing) Then
                Me.tableun_utilisateur.InitVars
            End If
        End If
        Me.tableMouvement_toatl_bus = CType(MyBase.Tables("Mouvement_toatl_bus"),DataSet_tiers.Mouvement_toatl_busDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMouvement_toatl_bus) Is Nothing) Then
                Me.tableMouvement_toatl_bus.InitVars
            End If
        End If
        Me.tablejournal_des_ventes = CType(MyBase.Tables("journal_des_ventes"),DataSet_tiers.journal_des_ventesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablejournal_des_ventes) Is Nothing) Then
                Me.tablejournal_des_ventes.InitVars
            End If
        End If
        Me.tablejournal_des_achats = CType(MyBase.Tables("journal_des_achats"),DataSet_tiers.journal_des_achatsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablejournal_des_achats) Is Nothing) Then
                Me.tablejournal_des_achats.InitVars
            End If
        End If
        Me.tableSuper_ref_prod = CType(MyBase.Tables("Super_ref_prod"),DataSet_tiers.Super_ref_prodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSuper_ref_prod) Is Nothing) Then
                Me.tableSuper_ref_prod.InitVars
            End If
        End If
        Me.relationMouvementsMouvements_Detail = Me.Relations("MouvementsMouvements_Detail")
        Me.relationclientMouvements = Me.Relations("clientMouvements")
        Me.relationfournisseurMouvements = Me.Relations("fournisseurMouvements")
        Me.relationfournisseurMouvements1 = Me.Relations("fournisseurMouvements1")
        Me.relationutilisateurMouvements = Me.Relations("utilisateurMouvements")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet_tiers"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet_tiers.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablesuper_codeClient = New DataSet_tiers.super_codeClientDataTable()
        MyBase.Tables.Add(Me.tablesuper_codeClient)
        Me.tablesuper_code_Four = New DataSet_tiers.super_code_FourDataTable()
        MyBase.Tables.Add(Me.tablesuper_code_Four)
        Me.tableUn_client = New DataSet_tiers.Un_clientDataTable()
        MyBase.Tables.Add(Me.tableUn_client)
        Me.tableun_fournisseur = New DataSet_tiers.un_fournisseurDataTable()
        MyBase.Tables.Add(Me.tableun_fournisseur)
        Me.tableetat_des_chargesParNature = New DataSet_tiers.etat_des_chargesParNatureDataTable()
        MyBase.Tables.Add(Me.tableetat_des_chargesParNature)
        Me.tableetat_des_chargesParModePMT = New DataSet_tiers.etat_des_chargesParModePMTDataTable()
        MyBase.Tables.Add(Me.tableetat_des_chargesParModePMT)
        Me.tableetat_journalier_DesCharges = New DataSet_tiers.etat_journalier_DesChargesDataTable()
        MyBase.Tables.Add(Me.tableetat_journalier_DesCharges)
        Me.tabledernier_bon = New DataSet_tiers.dernier_bonDataTable()
        MyBase.Tables.Add(Me.tabledernier_bon)
        Me.tableMouvement_Total = New DataSet_tiers.Mouvement_TotalDataTable()
        MyBase.Tables.Add(Me.tableMouvement_Total)
        Me.tableListe_des_clients = New DataSet_tiers.Liste_des_clientsDataTable()
        MyBase.Tables.Add(Me.tableListe_des_clients)
        Me.tableListe_fournisseurs = New DataSet_tiers.Liste_fournisseursDataTable()
        MyBase.Tables.Add(Me.tableListe_fournisseurs)
        Me.tableListe_PF = New DataSet_tiers.Liste_PFDataTable()
        MyBase.Tables.Add(Me.tableListe_PF)
        Me.tableListe_MF = New DataSet_tiers.Liste_MFDataTable()
        MyBase.Tables.Add(Me.tableListe_MF)
        Me.tableEtat_Stock_PF = New DataSet_tiers.Etat_Stock_PFDataTable()
        MyBase.Tables.Add(Me.tableEtat_Stock_PF)
        Me.tableEtat_Stock_MF = New DataSet_tiers.Etat_Stock_MFDataTable()
        MyBase.Tables.Add(Me.tableEtat_Stock_MF)
        Me.tableEtat_Stock_MF_Avec_Param = New DataSet_tiers.Etat_Stock_MF_Avec_ParamDataTable()
        MyBase.Tables.Add(Me.tableEtat_Stock_MF_Avec_Param)
        Me.tableEtat_stock_Tous_les_produits = New DataSet_tiers.Etat_stock_Tous_les_produitsDataTable()
        MyBase.Tables.Add(Me.tableEtat_stock_Tous_les_produits)
        Me.tableEtat_stock_Tous_produits_sansParam = New DataSet_tiers.Etat_stock_Tous_produits_sansParamDataTable()
        MyBase.Tables.Add(Me.tableEtat_stock_Tous_produits_sansParam)
        Me.tableFiche_Stock = New DataSet_tiers.Fiche_StockDataTable()
        MyBase.Tables.Add(Me.tableFiche_Stock)
        Me.tableTot_Entree_Prod = New DataSet_tiers.Tot_Entree_ProdDataTable()
        MyBase.Tables.Add(Me.tableTot_Entree_Prod)
        Me.tableTot_Sortie_Prod = New DataSet_tiers.Tot_Sortie_ProdDataTable()
        MyBase.Tables.Add(Me.tableTot_Sortie_Prod)
        Me.tableQtite_restante_par_prod = New DataSet_tiers.Qtite_restante_par_prodDataTable()
        MyBase.Tables.Add(Me.tableQtite_restante_par_prod)
        Me.tableDetail_Bon = New DataSet_tiers.Detail_BonDataTable()
        MyBase.Tables.Add(Me.tableDetail_Bon)
        Me.tableUN_produit = New DataSet_tiers.UN_produitDataTable()
        MyBase.Tables.Add(Me.tableUN_produit)
        Me.tableMouvements = New DataSet_tiers.MouvementsDataTable()
        MyBase.Tables.Add(Me.tableMouvements)
        Me.tableListe_BL = New DataSet_tiers.Liste_BLDataTable()
        MyBase.Tables.Add(Me.tableListe_BL)
        Me.tableListe_cmd = New DataSet_tiers.Liste_cmdDataTable()
        MyBase.Tables.Add(Me.tableListe_cmd)
        Me.tableun_utilisateur = New DataSet_tiers.un_utilisateurDataTable()
        MyBase.Tables.Add(Me.tableun_utilisateur)
        Me.tableMouvement_toatl_bus = New DataSet_tiers.Mouvement_toatl_busDataTable()
        MyBase.Tables.Add(Me.tableMouvement_toatl_bus)
        Me.tablejournal_des_ventes = New DataSet_tiers.journal_des_ventesDataTable()
        MyBase.Tables.Add(Me.tablejournal_des_ventes)
        Me.tablejournal_des_achats = New DataSet_tiers.journal_des_achatsDataTable()
        MyBase.Tables.Add(Me.tablejournal_des_achats)
        Me.tableSuper_ref_prod = New DataSet_tiers.Super_ref_prodDataTable()
        MyBase.Tables.Add(Me.tableSuper_ref_prod)
        Me.relationMouvementsMouvements_Detail = New Global.System.Data.DataRelation("MouvementsMouvements_Detail", New Global.System.Data.DataColumn() {Me.tableMouvement_Total.mvt_idfColumn}, New Global.System.Data.DataColumn() {Me.tableDetail_Bon.mvt_idfColumn}, false)
        Me.Relations.Add(Me.relationMouvementsMouvements_Detail)
        Me.relationclientMouvements = New Global.System.Data.DataRelation("clientMouvements", New Global.System.Data.DataColumn() {Me.tableUn_client.idf_clientColumn}, New Global.System.Data.DataColumn() {Me.tableMouvements.idf_clientColumn}, false)
        Me.Relations.Add(Me.relationclientMouvements)
        Me.relationfournisseurMouvements = New Global.System.Data.DataRelation("fournisseurMouvements", New Global.System.Data.DataColumn() {Me.tableun_fournisseur.idf_fourColumn}, New Global.System.Data.DataColumn() {Me.tableMouvements.idf_fourColumn}, false)
        Me.Relations.Add(Me.relationfournisseurMouvements)
        Me.relationfournisseurMouvements1 = New Global.System.Data.DataRelation("fournisseurMouvements1", New Global.System.Data.DataColumn() {Me.tableListe_fournisseurs.idf_fourColumn}, New Global.System.Data.DataColumn() {Me.tableMouvements.idf_fourColumn}, false)
        Me.Relations.Add(Me.relationfournisseurMouvements1)
        Me.relationutilisateurMouvements = New Global.System.Data.DataRelation("utilisateurMouvements", New Global.System.Data.DataColumn() {Me.tableun_utilisateur.idf_userColumn}, New Global.System.Data.DataColumn() {Me.tableMouvements.idf_userColumn}, false)
        Me.Relations.Add(Me.relationutilisateurMouvements)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesuper_codeClient() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesuper_code_Four() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUn_client() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeun_fournisseur() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeetat_des_chargesParNature() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeetat_des_chargesParModePMT() As Boolean
        Return false
    End Function
    
End Class
