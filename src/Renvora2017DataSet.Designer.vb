<Global.System.Serializable(),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Renvora2017DataSet"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class Renvora2017DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableclient As clientDataTable
    
    Private tablefournisseur As fournisseurDataTable
    
    Private tablenature_produit As nature_produitDataTable
    
    Private tablemagasins As magasinsDataTable
    
    Private tablemode_pmt As mode_pmtDataTable
    
    Private tablenature_charges As nature_chargesDataTable
    
    Private tablefamille_produit As famille_produitDataTable
    
    Private tablecategorie_client As categorie_clientDataTable
    
    Private tableMode_facturation As Mode_facturationDataTable
    
    Private tablecaisses_entreprise As caisses_entrepriseDataTable
    
    Private tablecharges As chargesDataTable
    
    Private tableunite_mesure As unite_mesureDataTable
    
    Private tablepreferences As preferencesDataTable
    
    Private tablereglement_cl As reglement_clDataTable
    
    Private tablereglement_fr As reglement_frDataTable
    
    Private tableExercice As ExerciceDataTable
    
    Private tableMouvements_Total As Mouvements_TotalDataTable
    
    Private tableMouvements As MouvementsDataTable
    
    Private tableMouvements_Tous As Mouvements_TousDataTable
    
    Private tableImputation As ImputationDataTable
    
    Private tableRecette_detail_MP As Recette_detail_MPDataTable
    
    Private tablerecette_produit As recette_produitDataTable
    
    Private tablewilaya As wilayaDataTable
    
    Private tableZone As ZoneDataTable
    
    Private tableproduit As produitDataTable
    
    Private tableutilisateur As utilisateurDataTable
    
    Private tablecredit_init_client As credit_init_clientDataTable
    
    Private tablecredit_init_four As credit_init_fourDataTable
    
    Private tableMouvements_Detail As Mouvements_DetailDataTable
    
    Private tablechauffeur As chauffeurDataTable
    
    Private tablePied_BL As Pied_BLDataTable
    
    Private tableEntreprise As EntrepriseDataTable
    
    Private relationmode_pmtdepense As Global.System.Data.DataRelation
    
    Private relationmode_pmtreglement_cl As Global.System.Data.DataRelation
    
    Private relationmode_pmtreglement_fr As Global.System.Data.DataRelation
    
    Private relationclientMouvements1 As Global.System.Data.DataRelation
    
    Private relationfournisseurMouvements1 As Global.System.Data.DataRelation
    
    Private relationclientMouvements As Global.System.Data.DataRelation
    
    Private relationfournisseurMouvements As Global.System.Data.DataRelation
    
    Private relationclientMouvements2 As Global.System.Data.DataRelation
    
    Private relationfournisseurMouvements2 As Global.System.Data.DataRelation
    
    Private relationrecette_produitRecette_detail_MP As Global.System.Data.DataRelation
    
    Private relationcategorie_clientclient As Global.System.Data.DataRelation
    
    Private relationnature_chargescharges As Global.System.Data.DataRelation
    
    Private relationwilayaclient As Global.System.Data.DataRelation
    
    Private relationZoneclient As Global.System.Data.DataRelation
    
    Private relationfamille_produitproduit As Global.System.Data.DataRelation
    
    Private relationmagasinsproduit As Global.System.Data.DataRelation
    
    Private relationutilisateurMouvements As Global.System.Data.DataRelation
    
    Private relationutilisateurMouvements1 As Global.System.Data.DataRelation
    
    Private relationutilisateurMouvements2 As Global.System.Data.DataRelation
    
    Private relationMouvementsMouvements_Detail As Global.System.Data.DataRelation
    
    Private relationMouvementsMouvements_Detail1 As Global.System.Data.DataRelation
    
    Private relationMouvementsMouvements_Detail2 As Global.System.Data.DataRelation
    
    Private relationproduitMouvements_Detail As Global.System.Data.DataRelation
    
    Private relationMouvementschauffeur As Global.System.Data.DataRelation
    
    Private relationMouvementschauffeur1 As Global.System.Data.DataRelation
    
    Private relationMouvementschauffeur2 As Global.System.Data.DataRelation
    
    Private relationMouvementsPied_BL As Global.System.Data.DataRelation
    
    Private relationMouvementsPied_BL1 As Global.System.Data.DataRelation
    
    Private relationMouvementsPied_BL2 As Global.System.Data.DataRelation
    
    Private relationImputationMouvements As Global.System.Data.DataRelation
    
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
    Public ReadOnly Property client() As clientDataTable
        Get
            Return Me.tableclient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fournisseur() As fournisseurDataTable
        Get
            Return Me.tablefournisseur
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property nature_produit() As nature_produitDataTable
        Get
            Return Me.tablenature_produit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property magasins() As magasinsDataTable
        Get
            Return Me.tablemagasins
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mode_pmt() As mode_pmtDataTable
        Get
            Return Me.tablemode_pmt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property nature_charges() As nature_chargesDataTable
        Get
            Return Me.tablenature_charges
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property famille_produit() As famille_produitDataTable
        Get
            Return Me.tablefamille_produit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property categorie_client() As categorie_clientDataTable
        Get
            Return Me.tablecategorie_client
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mode_facturation() As Mode_facturationDataTable
        Get
            Return Me.tableMode_facturation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property caisses_entreprise() As caisses_entrepriseDataTable
        Get
            Return Me.tablecaisses_entreprise
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property charges() As chargesDataTable
        Get
            Return Me.tablecharges
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property unite_mesure() As unite_mesureDataTable
        Get
            Return Me.tableunite_mesure
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property preferences() As preferencesDataTable
        Get
            Return Me.tablepreferences
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property reglement_cl() As reglement_clDataTable
        Get
            Return Me.tablereglement_cl
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property reglement_fr() As reglement_frDataTable
        Get
            Return Me.tablereglement_fr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Exercice() As ExerciceDataTable
        Get
            Return Me.tableExercice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mouvements_Total() As Mouvements_TotalDataTable
        Get
            Return Me.tableMouvements_Total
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
    Public ReadOnly Property Mouvements_Tous() As Mouvements_TousDataTable
        Get
            Return Me.tableMouvements_Tous
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Imputation() As ImputationDataTable
        Get
            Return Me.tableImputation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Recette_detail_MP() As Recette_detail_MPDataTable
        Get
            Return Me.tableRecette_detail_MP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property recette_produit() As recette_produitDataTable
        Get
            Return Me.tablerecette_produit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property wilaya() As wilayaDataTable
        Get
            Return Me.tablewilaya
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Zone() As ZoneDataTable
        Get
            Return Me.tableZone
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property produit() As produitDataTable
        Get
            Return Me.tableproduit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property utilisateur() As utilisateurDataTable
        Get
            Return Me.tableutilisateur
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property credit_init_client() As credit_init_clientDataTable
        Get
            Return Me.tablecredit_init_client
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property credit_init_four() As credit_init_fourDataTable
        Get
            Return Me.tablecredit_init_four
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mouvements_Detail() As Mouvements_DetailDataTable
        Get
            Return Me.tableMouvements_Detail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property chauffeur() As chauffeurDataTable
        Get
            Return Me.tablechauffeur
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Pied_BL() As Pied_BLDataTable
        Get
            Return Me.tablePied_BL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Entreprise() As EntrepriseDataTable
        Get
            Return Me.tableEntreprise
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
End Class
