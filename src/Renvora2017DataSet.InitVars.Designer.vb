Option Strict Off
Option Explicit On

Partial Public Class Renvora2017DataSet
    Inherits Global.System.Data.DataSet
    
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
        Dim cln As Renvora2017DataSet = CType(MyBase.Clone,Renvora2017DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("client")) Is Nothing) Then
                MyBase.Tables.Add(New clientDataTable(ds.Tables("client")))
            End If
            If (Not (ds.Tables("fournisseur")) Is Nothing) Then
                MyBase.Tables.Add(New fournisseurDataTable(ds.Tables("fournisseur")))
            End If
            If (Not (ds.Tables("nature_produit")) Is Nothing) Then
                MyBase.Tables.Add(New nature_produitDataTable(ds.Tables("nature_produit")))
            End If
            If (Not (ds.Tables("magasins")) Is Nothing) Then
                MyBase.Tables.Add(New magasinsDataTable(ds.Tables("magasins")))
            End If
            If (Not (ds.Tables("mode_pmt")) Is Nothing) Then
                MyBase.Tables.Add(New mode_pmtDataTable(ds.Tables("mode_pmt")))
            End If
            If (Not (ds.Tables("nature_charges")) Is Nothing) Then
                MyBase.Tables.Add(New nature_chargesDataTable(ds.Tables("nature_charges")))
            End If
            If (Not (ds.Tables("Famille_Produit")) Is Nothing) Then
                MyBase.Tables.Add(New famille_produitDataTable(ds.Tables("Famille_Produit")))
            End If
            If (Not (ds.Tables("categorie_client")) Is Nothing) Then
                MyBase.Tables.Add(New categorie_clientDataTable(ds.Tables("categorie_client")))
            End If
            If (Not (ds.Tables("Mode_facturation")) Is Nothing) Then
                MyBase.Tables.Add(New Mode_facturationDataTable(ds.Tables("Mode_facturation")))
            End If
            If (Not (ds.Tables("caisses_entreprise")) Is Nothing) Then
                MyBase.Tables.Add(New caisses_entrepriseDataTable(ds.Tables("caisses_entreprise")))
            End If
            If (Not (ds.Tables("charges")) Is Nothing) Then
                MyBase.Tables.Add(New chargesDataTable(ds.Tables("charges")))
            End If
            If (Not (ds.Tables("unite_mesure")) Is Nothing) Then
                MyBase.Tables.Add(New unite_mesureDataTable(ds.Tables("unite_mesure")))
            End If
            If (Not (ds.Tables("preferences")) Is Nothing) Then
                MyBase.Tables.Add(New preferencesDataTable(ds.Tables("preferences")))
            End If
            If (Not (ds.Tables("reglement_cl")) Is Nothing) Then
                MyBase.Tables.Add(New reglement_clDataTable(ds.Tables("reglement_cl")))
            End If
            If (Not (ds.Tables("reglement_fr")) Is Nothing) Then
                MyBase.Tables.Add(New reglement_frDataTable(ds.Tables("reglement_fr")))
            End If
            If (Not (ds.Tables("Exercice")) Is Nothing) Then
                MyBase.Tables.Add(New ExerciceDataTable(ds.Tables("Exercice")))
            End If
            If (Not (ds.Tables("Mouvements_Total")) Is Nothing) Then
                MyBase.Tables.Add(New Mouvements_TotalDataTable(ds.Tables("Mouvements_Total")))
            End If
            If (Not (ds.Tables("Mouvements")) Is Nothing) Then
                MyBase.Tables.Add(New MouvementsDataTable(ds.Tables("Mouvements")))
            End If
            If (Not (ds.Tables("Mouvements_Tous")) Is Nothing) Then
                MyBase.Tables.Add(New Mouvements_TousDataTable(ds.Tables("Mouvements_Tous")))
            End If
            If (Not (ds.Tables("Imputation")) Is Nothing) Then
                MyBase.Tables.Add(New ImputationDataTable(ds.Tables("Imputation")))
            End If
            If (Not (ds.Tables("Recette_detail_MP")) Is Nothing) Then
                MyBase.Tables.Add(New Recette_detail_MPDataTable(ds.Tables("Recette_detail_MP")))
            End If
            If (Not (ds.Tables("recette_produit")) Is Nothing) Then
                MyBase.Tables.Add(New recette_produitDataTable(ds.Tables("recette_produit")))
            End If
            If (Not (ds.Tables("wilaya")) Is Nothing) Then
                MyBase.Tables.Add(New wilayaDataTable(ds.Tables("wilaya")))
            End If
            If (Not (ds.Tables("Zone")) Is Nothing) Then
                MyBase.Tables.Add(New ZoneDataTable(ds.Tables("Zone")))
            End If
            If (Not (ds.Tables("produit")) Is Nothing) Then
                MyBase.Tables.Add(New produitDataTable(ds.Tables("produit")))
            End If
            If (Not (ds.Tables("utilisateur")) Is Nothing) Then
                MyBase.Tables.Add(New utilisateurDataTable(ds.Tables("utilisateur")))
            End If
            If (Not (ds.Tables("credit_init_client")) Is Nothing) Then
                MyBase.Tables.Add(New credit_init_clientDataTable(ds.Tables("credit_init_client")))
            End If
            If (Not (ds.Tables("credit_init_four")) Is Nothing) Then
                MyBase.Tables.Add(New credit_init_fourDataTable(ds.Tables("credit_init_four")))
            End If
            If (Not (ds.Tables("Mouvements_Detail")) Is Nothing) Then
                MyBase.Tables.Add(New Mouvements_DetailDataTable(ds.Tables("Mouvements_Detail")))
            End If
            If (Not (ds.Tables("chauffeur")) Is Nothing) Then
                MyBase.Tables.Add(New chauffeurDataTable(ds.Tables("chauffeur")))
            End If
            If (Not (ds.Tables("Pied_BL")) Is Nothing) Then
                MyBase.Tables.Add(New Pied_BLDataTable(ds.Tables("Pied_BL")))
            End If
            If (Not (ds.Tables("Entreprise")) Is Nothing) Then
                MyBase.Tables.Add(New EntrepriseDataTable(ds.Tables("Entreprise")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds,false,Global.System.Data.MissingSchemaAction.Add)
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
        Me.tableclient = CType(MyBase.Tables("client"),clientDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclient) Is Nothing) Then
                Me.tableclient.InitVars
            End If
        End If
        Me.tablefournisseur = CType(MyBase.Tables("fournisseur"),fournisseurDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefournisseur) Is Nothing) Then
                Me.tablefournisseur.InitVars
            End If
        End If
        Me.tablenature_produit = CType(MyBase.Tables("nature_produit"),nature_produitDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenature_produit) Is Nothing) Then
                Me.tablenature_produit.InitVars
            End If
        End If
        Me.tablemagasins = CType(MyBase.Tables("magasins"),magasinsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemagasins) Is Nothing) Then
                Me.tablemagasins.InitVars
            End If
        End If
        Me.tablemode_pmt = CType(MyBase.Tables("mode_pmt"),mode_pmtDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemode_pmt) Is Nothing) Then
                Me.tablemode_pmt.InitVars
            End If
        End If
        Me.tablenature_charges = CType(MyBase.Tables("nature_charges"),nature_chargesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenature_charges) Is Nothing) Then
                Me.tablenature_charges.InitVars
            End If
        End If
        Me.tablefamille_produit = CType(MyBase.Tables("Famille_Produit"),famille_produitDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefamille_produit) Is Nothing) Then
                Me.tablefamille_produit.InitVars
            End If
        End If
        Me.tablecategorie_client = CType(MyBase.Tables("categorie_client"),categorie_clientDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecategorie_client) Is Nothing) Then
                Me.tablecategorie_client.InitVars
            End If
        End If
        Me.tableMode_facturation = CType(MyBase.Tables("Mode_facturation"),Mode_facturationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMode_facturation) Is Nothing) Then
                Me.tableMode_facturation.InitVars
            End If
        End If
        Me.tablecaisses_entreprise = CType(MyBase.Tables("caisses_entreprise"),caisses_entrepriseDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecaisses_entreprise) Is Nothing) Then
                Me.tablecaisses_entreprise.InitVars
            End If
        End If
        Me.tablecharges = CType(MyBase.Tables("charges"),chargesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecharges) Is Nothing) Then
                Me.tablecharges.InitVars
            End If
        End If
        Me.tableunite_mesure = CType(MyBase.Tables("unite_mesure"),unite_mesureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableunite_mesure) Is Nothing) Then
                Me.tableunite_mesure.InitVars
            End If
        End If
        Me.tablepreferences = CType(MyBase.Tables("preferences"),preferencesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepreferences) Is Nothing) Then
                Me.tablepreferences.InitVars
            End If
        End If
        Me.tablereglement_cl = CType(MyBase.Tables("reglement_cl"),reglement_clDataTable)
        If (initTable = true) Then
            If (Not (Me.tablereglement_cl) Is Nothing) Then
                Me.tablereglement_cl.InitVars
            End If
        End If
        Me.tablereglement_fr = CType(MyBase.Tables("reglement_fr"),reglement_frDataTable)
        If (initTable = true) Then
            If (Not (Me.tablereglement_fr) Is Nothing) Then
                Me.tablereglement_fr.InitVars
            End If
        End If
        Me.tableExercice = CType(MyBase.Tables("Exercice"),ExerciceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExercice) Is Nothing) Then
                Me.tableExercice.InitVars
            End If
        End If
        Me.tableMouvements_Total = CType(MyBase.Tables("Mouvements_Total"),Mouvements_TotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMouvements_Total) Is Nothing) Then
                Me.tableMouvements_Total.InitVars
            End If
        End If
        Me.tableMouvements = CType(MyBase.Tables("Mouvements"),MouvementsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMouvements) Is Nothing) Then
                Me.tableMouvements.InitVars
            End If
        End If
        Me.tableMouvements_Tous = CType(MyBase.Tables("Mouvements_Tous"),Mouvements_TousDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMouvements_Tous) Is Nothing) Then
                Me.tableMouvements_Tous.InitVars
            End If
        End If
        Me.tableImputation = CType(MyBase.Tables("Imputation"),ImputationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImputation) Is Nothing) Then
                Me.tableImputation.InitVars
            End If
        End If
        Me.tableRecette_detail_MP = CType(MyBase.Tables("Recette_detail_MP"),Recette_detail_MPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecette_detail_MP) Is Nothing) Then
                Me.tableRecette_detail_MP.InitVars
            End If
        End If
        Me.tablerecette_produit = CType(MyBase.Tables("recette_produit"),recette_produitDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerecette_produit) Is Nothing) Then
                Me.tablerecette_produit.InitVars
            End If
        End If
        Me.tablewilaya = CType(MyBase.Tables("wilaya"),wilayaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablewilaya) Is Nothing) Then
                Me.tablewilaya.InitVars
            End If
        End If
        Me.tableZone = CType(MyBase.Tables("Zone"),ZoneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZone) Is Nothing) Then
                Me.tableZone.InitVars
            End If
        End If
        Me.tableproduit = CType(MyBase.Tables("produit"),produitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproduit) Is Nothing) Then
                Me.tableproduit.InitVars
            End If
        End If
        Me.tableutilisateur = CType(MyBase.Tables("utilisateur"),utilisateurDataTable)
        If (initTable = true) Then
            If (Not (Me.tableutilisateur) Is Nothing) Then
                Me.tableutilisateur.InitVars
            End If
        End If
        Me.tablecredit_init_client = CType(MyBase.Tables("credit_init_client"),credit_init_clientDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecredit_init_client) Is Nothing) Then
                Me.tablecredit_init_client.InitVars
            End If
        End If
        Me.tablecredit_init_four = CType(MyBase.Tables("credit_init_four"),credit_init_fourDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecredit_init_four) Is Nothing) Then
                Me.tablecredit_init_four.InitVars
            End If
        End If
        Me.tableMouvements_Detail = CType(MyBase.Tables("Mouvements_Detail"),Mouvements_DetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMouvements_Detail) Is Nothing) Then
                Me.tableMouvements_Detail.InitVars
            End If
        End If
        Me.tablechauffeur = CType(MyBase.Tables("chauffeur"),chauffeurDataTable)
        If (initTable = true) Then
            If (Not (Me.tablechauffeur) Is Nothing) Then
                Me.tablechauffeur.InitVars
            End If
        End If
        Me.tablePied_BL = CType(MyBase.Tables("Pied_BL"),Pied_BLDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePied_BL) Is Nothing) Then
                Me.tablePied_BL.InitVars
            End If
        End If
        Me.tableEntreprise = CType(MyBase.Tables("Entreprise"),EntrepriseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEntreprise) Is Nothing) Then
                Me.tableEntreprise.InitVars
            End If
        End If
        Me.relationmode_pmtdepense = Me.Relations("mode_pmtdepense")
        Me.relationmode_pmtreglement_cl = Me.Relations("mode_pmtreglement_cl")
        Me.relationmode_pmtreglement_fr = Me.Relations("mode_pmtreglement_fr")
        Me.relationclientMouvements1 = Me.Relations("clientMouvements1")
        Me.relationfournisseurMouvements1 = Me.Relations("fournisseurMouvements1")
        Me.relationclientMouvements = Me.Relations("clientMouvements")
        Me.relationfournisseurMouvements = Me.Relations("fournisseurMouvements")
        Me.relationclientMouvements2 = Me.Relations("clientMouvements2")
        Me.relationfournisseurMouvements2 = Me.Relations("fournisseurMouvements2")
        Me.relationrecette_produitRecette_detail_MP = Me.Relations("recette_produitRecette_detail_MP")
        Me.relationcategorie_clientclient = Me.Relations("categorie_clientclient")
        Me.relationnature_chargescharges = Me.Relations("nature_chargescharges")
        Me.relationwilayaclient = Me.Relations("wilayaclient")
        Me.relationZoneclient = Me.Relations("Zoneclient")
        Me.relationfamille_produitproduit = Me.Relations("famille_produitproduit")
        Me.relationmagasinsproduit = Me.Relations("magasinsproduit")
        Me.relationutilisateurMouvements = Me.Relations("utilisateurMouvements")
        Me.relationutilisateurMouvements1 = Me.Relations("utilisateurMouvements1")
        Me.relationutilisateurMouvements2 = Me.Relations("utilisateurMouvements2")
        Me.relationMouvementsMouvements_Detail = Me.Relations("MouvementsMouvements_Detail")
        Me.relationMouvementsMouvements_Detail1 = Me.Relations("MouvementsMouvements_Detail1")
        Me.relationMouvementsMouvements_Detail2 = Me.Relations("MouvementsMouvements_Detail2")
        Me.relationproduitMouvements_Detail = Me.Relations("produitMouvements_Detail")
        Me.relationMouvementschauffeur = Me.Relations("Mouvementschauffeur")
        Me.relationMouvementschauffeur1 = Me.Relations("Mouvementschauffeur1")
        Me.relationMouvementschauffeur2 = Me.Relations("Mouvementschauffeur2")
        Me.relationMouvementsPied_BL = Me.Relations("MouvementsPied_BL")
        Me.relationMouvementsPied_BL1 = Me.Relations("MouvementsPied_BL1")
        Me.relationMouvementsPied_BL2 = Me.Relations("MouvementsPied_BL2")
        Me.relationImputationMouvements = Me.Relations("ImputationMouvements")
    End Sub
    
End Class
