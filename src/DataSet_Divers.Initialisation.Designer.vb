Partial Public Class DataSet_Divers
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
        Dim cln As DataSet_Divers = CType(MyBase.Clone,DataSet_Divers)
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
        Me.tableMouvements = CType(MyBase.Tables("Mouvements"),MouvementsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMouvements) Is Nothing) Then
                Me.tableMouvements.InitVars
            End If
        End If
        Me.tableListe_BL = CType(MyBase.Tables("Liste_BL"),Liste_BLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListe_BL) Is Nothing) Then
                Me.tableListe_BL.InitVars
            End If
        End If
        Me.tableListe_commandes = CType(MyBase.Tables("Liste_commandes"),Liste_commandesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListe_commandes) Is Nothing) Then
                Me.tableListe_commandes.InitVars
            End If
        End If
        Me.tableDetail_BL = CType(MyBase.Tables("Detail_BL"),Detail_BLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetail_BL) Is Nothing) Then
                Me.tableDetail_BL.InitVars
            End If
        End If
        Me.tablecommandes_actives = CType(MyBase.Tables("commandes_actives"),commandes_activesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecommandes_actives) Is Nothing) Then
                Me.tablecommandes_actives.InitVars
            End If
        End If
        Me.tablecommandes_depassees = CType(MyBase.Tables("commandes_depassees"),commandes_depasseesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecommandes_depassees) Is Nothing) Then
                Me.tablecommandes_depassees.InitVars
            End If
        End If
        Me.tableProduits_en_rupture = CType(MyBase.Tables("Produits_en_rupture"),Produits_en_ruptureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduits_en_rupture) Is Nothing) Then
                Me.tableProduits_en_rupture.InitVars
            End If
        End If
        Me.tableventes_client = CType(MyBase.Tables("ventes_client"),ventes_clientDataTable)
        If (initTable = true) Then
            If (Not (Me.tableventes_client) Is Nothing) Then
                Me.tableventes_client.InitVars
            End If
        End If
        Me.tableAchats_par_Four = CType(MyBase.Tables("Achats_par_Four"),Achats_par_FourDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAchats_par_Four) Is Nothing) Then
                Me.tableAchats_par_Four.InitVars
            End If
        End If
        Me.tableBLs_non_Livrer = CType(MyBase.Tables("BLs_non_Livrer"),BLs_non_LivrerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBLs_non_Livrer) Is Nothing) Then
                Me.tableBLs_non_Livrer.InitVars
            End If
        End If
        Me.tableproduits_Fini = CType(MyBase.Tables("produits_Fini"),produits_FiniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproduits_Fini) Is Nothing) Then
                Me.tableproduits_Fini.InitVars
            End If
        End If
        Me.tableproduit_matiere = CType(MyBase.Tables("produit_matiere"),produit_matiereDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproduit_matiere) Is Nothing) Then
                Me.tableproduit_matiere.InitVars
            End If
        End If
        Me.tableliste_BL_1 = CType(MyBase.Tables("liste_BL_1"),liste_BL_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableliste_BL_1) Is Nothing) Then
                Me.tableliste_BL_1.InitVars
            End If
        End If
        Me.tableListe_BR = CType(MyBase.Tables("Liste_BR"),Liste_BRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListe_BR) Is Nothing) Then
                Me.tableListe_BR.InitVars
            End If
        End If
        Me.tableliste_FC = CType(MyBase.Tables("liste_FC"),liste_FCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableliste_FC) Is Nothing) Then
                Me.tableliste_FC.InitVars
            End If
        End If
        Me.tableventes_par_client = CType(MyBase.Tables("ventes_par_client"),ventes_par_clientDataTable)
        If (initTable = true) Then
            If (Not (Me.tableventes_par_client) Is Nothing) Then
                Me.tableventes_par_client.InitVars
            End If
        End If
        Me.tableAchats_par_fournisseur = CType(MyBase.Tables("Achats_par_fournisseur"),Achats_par_fournisseurDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAchats_par_fournisseur) Is Nothing) Then
                Me.tableAchats_par_fournisseur.InitVars
            End If
        End If
        Me.tableproduit_inferieur_Min = CType(MyBase.Tables("produit_inferieur_Min"),produit_inferieur_MinDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproduit_inferieur_Min) Is Nothing) Then
                Me.tableproduit_inferieur_Min.InitVars
            End If
        End If
        Me.tableproduits_superieur_Max = CType(MyBase.Tables("produits_superieur_Max"),produits_superieur_MaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproduits_superieur_Max) Is Nothing) Then
                Me.tableproduits_superieur_Max.InitVars
            End If
        End If
        Me.tableEtat_de_Production = CType(MyBase.Tables("Etat_de_Production"),Etat_de_ProductionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEtat_de_Production) Is Nothing) Then
                Me.tableEtat_de_Production.InitVars
            End If
        End If
        Me.tableEtat_de_Casse = CType(MyBase.Tables("Etat_de_Casse"),Etat_de_CasseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEtat_de_Casse) Is Nothing) Then
                Me.tableEtat_de_Casse.InitVars
            End If
        End If
        Me.tableEtat_Stock_PF_par_produit = CType(MyBase.Tables("Etat_Stock_PF_par_produit"),Etat_Stock_PF_par_produitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEtat_Stock_PF_par_produit) Is Nothing) Then
                Me.tableEtat_Stock_PF_par_produit.InitVars
            End If
        End If
        Me.tableEtat_Stock_MF = CType(MyBase.Tables("Etat_Stock_MF"),Etat_Stock_MFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEtat_Stock_MF) Is Nothing) Then
                Me.tableEtat_Stock_MF.InitVars
            End If
        End If
        Me.tableEtat_stock_produits = CType(MyBase.Tables("Etat_stock_produits"),Etat_stock_produitsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEtat_stock_produits) Is Nothing) Then
                Me.tableEtat_stock_produits.InitVars
            End If
        End If
        Me.tableListe_AC = CType(MyBase.Tables("Liste_AC"),Liste_ACDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListe_AC) Is Nothing) Then
                Me.tableListe_AC.InitVars
            End If
        End If
        Me.tableListe_AF = CType(MyBase.Tables("Liste_AF"),Liste_AFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListe_AF) Is Nothing) Then
                Me.tableListe_AF.InitVars
            End If
        End If
        Me.tableMVT = CType(MyBase.Tables("MVT"),MVTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMVT) Is Nothing) Then
                Me.tableMVT.InitVars
            End If
        End If
        Me.tablecode_doc = CType(MyBase.Tables("code_doc"),code_docDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecode_doc) Is Nothing) Then
                Me.tablecode_doc.InitVars
            End If
        End If
        Me.tableEtat_mvt_stock = CType(MyBase.Tables("Etat_mvt_stock"),Etat_mvt_stockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEtat_mvt_stock) Is Nothing) Then
                Me.tableEtat_mvt_stock.InitVars
            End If
        End If
        Me.tableListe_Factures = CType(MyBase.Tables("Liste_Factures"),Liste_FacturesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListe_Factures) Is Nothing) Then
                Me.tableListe_Factures.InitVars
            End If
        End If
        Me.tableMVT_INV = CType(MyBase.Tables("MVT_INV"),MVT_INVDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMVT_INV) Is Nothing) Then
                Me.tableMVT_INV.InitVars
            End If
        End If
        Me.tablemax_ref_produit = CType(MyBase.Tables("max_ref_produit"),max_ref_produitDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemax_ref_produit) Is Nothing) Then
                Me.tablemax_ref_produit.InitVars
            End If
        End If
        Me.tableMax_reg_idf = CType(MyBase.Tables("Max_reg_idf"),Max_reg_idfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMax_reg_idf) Is Nothing) Then
                Me.tableMax_reg_idf.InitVars
            End If
        End If
        Me.relationMouvementsMouvements_Detail = Me.Relations("MouvementsMouvements_Detail")
        Me.relationMouvementsMouvements_Detail1 = Me.Relations("MouvementsMouvements_Detail1")
        Me.relationMouvementsMouvements_Detail2 = Me.Relations("MouvementsMouvements_Detail2")
        Me.relationMouvementsMouvements_Detail3 = Me.Relations("MouvementsMouvements_Detail3")
        Me.relationMouvementsMouvements_Detail4 = Me.Relations("MouvementsMouvements_Detail4")
        Me.relationproduitMouvements_Detail = Me.Relations("produitMouvements_Detail")
        Me.relationproduitMouvements_Detail1 = Me.Relations("produitMouvements_Detail1")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet_Divers"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet_Divers.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMouvements = New MouvementsDataTable()
        MyBase.Tables.Add(Me.tableMouvements)
        Me.tableListe_BL = New Liste_BLDataTable()
        MyBase.Tables.Add(Me.tableListe_BL)
        Me.tableListe_commandes = New Liste_commandesDataTable()
        MyBase.Tables.Add(Me.tableListe_commandes)
        Me.tableDetail_BL = New Detail_BLDataTable()
        MyBase.Tables.Add(Me.tableDetail_BL)
        Me.tablecommandes_actives = New commandes_activesDataTable()
        MyBase.Tables.Add(Me.tablecommandes_actives)
        Me.tablecommandes_depassees = New commandes_depasseesDataTable()
        MyBase.Tables.Add(Me.tablecommandes_depassees)
        Me.tableProduits_en_rupture = New Produits_en_ruptureDataTable()
        MyBase.Tables.Add(Me.tableProduits_en_rupture)
        Me.tableventes_client = New ventes_clientDataTable()
        MyBase.Tables.Add(Me.tableventes_client)
        Me.tableAchats_par_Four = New Achats_par_FourDataTable()
        MyBase.Tables.Add(Me.tableAchats_par_Four)
        Me.tableBLs_non_Livrer = New BLs_non_LivrerDataTable()
        MyBase.Tables.Add(Me.tableBLs_non_Livrer)
        Me.tableproduits_Fini = New produits_FiniDataTable()
        MyBase.Tables.Add(Me.tableproduits_Fini)
        Me.tableproduit_matiere = New produit_matiereDataTable()
        MyBase.Tables.Add(Me.tableproduit_matiere)
        Me.tableliste_BL_1 = New liste_BL_1DataTable()
        MyBase.Tables.Add(Me.tableliste_BL_1)
        Me.tableListe_BR = New Liste_BRDataTable()
        MyBase.Tables.Add(Me.tableListe_BR)
        Me.tableliste_FC = New liste_FCDataTable()
        MyBase.Tables.Add(Me.tableliste_FC)
        Me.tableventes_par_client = New ventes_par_clientDataTable()
        MyBase.Tables.Add(Me.tableventes_par_client)
        Me.tableAchats_par_fournisseur = New Achats_par_fournisseurDataTable()
        MyBase.Tables.Add(Me.tableAchats_par_fournisseur)
        Me.tableproduit_inferieur_Min = New produit_inferieur_MinDataTable()
        MyBase.Tables.Add(Me.tableproduit_inferieur_Min)
        Me.tableproduits_superieur_Max = New produits_superieur_MaxDataTable()
        MyBase.Tables.Add(Me.tableproduits_superieur_Max)
        Me.tableEtat_de_Production = New Etat_de_ProductionDataTable()
        MyBase.Tables.Add(Me.tableEtat_de_Production)
        Me.tableEtat_de_Casse = New Etat_de_CasseDataTable()
        MyBase.Tables.Add(Me.tableEtat_de_Casse)
        Me.tableEtat_Stock_PF_par_produit = New Etat_Stock_PF_par_produitDataTable()
        MyBase.Tables.Add(Me.tableEtat_Stock_PF_par_produit)
        Me.tableEtat_Stock_MF = New Etat_Stock_MFDataTable()
        MyBase.Tables.Add(Me.tableEtat_Stock_MF)
        Me.tableEtat_stock_produits = New Etat_stock_produitsDataTable()
        MyBase.Tables.Add(Me.tableEtat_stock_produits)
        Me.tableListe_AC = New Liste_ACDataTable()
        MyBase.Tables.Add(Me.tableListe_AC)
        Me.tableListe_AF = New Liste_AFDataTable()
        MyBase.Tables.Add(Me.tableListe_AF)
        Me.tableMVT = New MVTDataTable()
        MyBase.Tables.Add(Me.tableMVT)
        Me.tablecode_doc = New code_docDataTable()
        MyBase.Tables.Add(Me.tablecode_doc)
        Me.tableEtat_mvt_stock = New Etat_mvt_stockDataTable()
        MyBase.Tables.Add(Me.tableEtat_mvt_stock)
        Me.tableListe_Factures = New Liste_FacturesDataTable()
        MyBase.Tables.Add(Me.tableListe_Factures)
        Me.tableMVT_INV = New MVT_INVDataTable()
        MyBase.Tables.Add(Me.tableMVT_INV)
        Me.tablemax_ref_produit = New max_ref_produitDataTable()
        MyBase.Tables.Add(Me.tablemax_ref_produit)
        Me.tableMax_reg_idf = New Max_reg_idfDataTable()
        MyBase.Tables.Add(Me.tableMax_reg_idf)
        Me.relationMouvementsMouvements_Detail = New Global.System.Data.DataRelation("MouvementsMouvements_Detail", New Global.System.Data.DataColumn() {Me.tableMouvements.mvt_idfColumn}, New Global.System.Data.DataColumn() {Me.tableDetail_BL.mvt_idfColumn}, false)
        Me.Relations.Add(Me.relationMouvementsMouvements_Detail)
        Me.relationMouvementsMouvements_Detail1 = New Global.System.Data.DataRelation("MouvementsMouvements_Detail1", New Global.System.Data.DataColumn() {Me.tableListe_BL.mvt_idfColumn}, New Global.System.Data.DataColumn() {Me.tableDetail_BL.mvt_idfColumn}, false)
        Me.Relations.Add(Me.relationMouvementsMouvements_Detail1)
        Me.relationMouvementsMouvements_Detail2 = New Global.System.Data.DataRelation("MouvementsMouvements_Detail2", New Global.System.Data.DataColumn() {Me.tableventes_client.mvt_idfColumn}, New Global.System.Data.DataColumn() {Me.tableDetail_BL.mvt_idfColumn}, false)
        Me.Relations.Add(Me.relationMouvementsMouvements_Detail2)
        Me.relationMouvementsMouvements_Detail3 = New Global.System.Data.DataRelation("MouvementsMouvements_Detail3", New Global.System.Data.DataColumn() {Me.tableAchats_par_Four.mvt_idfColumn}, New Global.System.Data.DataColumn() {Me.tableDetail_BL.mvt_idfColumn}, false)
        Me.Relations.Add(Me.relationMouvementsMouvements_Detail3)
        Me.relationMouvementsMouvements_Detail4 = New Global.System.Data.DataRelation("MouvementsMouvements_Detail4", New Global.System.Data.DataColumn() {Me.tableBLs_non_Livrer.mvt_idfColumn}, New Global.System.Data.DataColumn() {Me.tableDetail_BL.mvt_idfColumn}, false)
        Me.Relations.Add(Me.relationMouvementsMouvements_Detail4)
        Me.relationproduitMouvements_Detail = New Global.System.Data.DataRelation("produitMouvements_Detail", New Global.System.Data.DataColumn() {Me.tableproduits_Fini.idf_prodColumn}, New Global.System.Data.DataColumn() {Me.tableDetail_BL.idf_prodColumn}, false)
        Me.Relations.Add(Me.relationproduitMouvements_Detail)
        Me.relationproduitMouvements_Detail1 = New Global.System.Data.DataRelation("produitMouvements_Detail1", New Global.System.Data.DataColumn() {Me.tableproduit_matiere.idf_prodColumn}, New Global.System.Data.DataColumn() {Me.tableDetail_BL.idf_prodColumn}, false)
        Me.Relations.Add(Me.relationproduitMouvements_Detail1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMouvements() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListe_BL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListe_commandes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDetail_BL() As Boolean
        Return false
    End Function
    
End Class
