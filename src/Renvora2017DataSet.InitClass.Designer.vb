Partial Public Class Renvora2017DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Renvora2017DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Renvora2017DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableclient = New clientDataTable()
        MyBase.Tables.Add(Me.tableclient)
        Me.tablefournisseur = New fournisseurDataTable()
        MyBase.Tables.Add(Me.tablefournisseur)
        Me.tablenature_produit = New nature_produitDataTable()
        MyBase.Tables.Add(Me.tablenature_produit)
        Me.tablemagasins = New magasinsDataTable()
        MyBase.Tables.Add(Me.tablemagasins)
        Me.tablemode_pmt = New mode_pmtDataTable()
        MyBase.Tables.Add(Me.tablemode_pmt)
        Me.tablenature_charges = New nature_chargesDataTable()
        MyBase.Tables.Add(Me.tablenature_charges)
        Me.tablefamille_produit = New famille_produitDataTable()
        MyBase.Tables.Add(Me.tablefamille_produit)
        Me.tablecategorie_client = New categorie_clientDataTable()
        MyBase.Tables.Add(Me.tablecategorie_client)
        Me.tableMode_facturation = New Mode_facturationDataTable()
        MyBase.Tables.Add(Me.tableMode_facturation)
        Me.tablecaisses_entreprise = New caisses_entrepriseDataTable()
        MyBase.Tables.Add(Me.tablecaisses_entreprise)
        Me.tablecharges = New chargesDataTable()
        MyBase.Tables.Add(Me.tablecharges)
        Me.tableunite_mesure = New unite_mesureDataTable()
        MyBase.Tables.Add(Me.tableunite_mesure)
        Me.tablepreferences = New preferencesDataTable()
        MyBase.Tables.Add(Me.tablepreferences)
        Me.tablereglement_cl = New reglement_clDataTable()
        MyBase.Tables.Add(Me.tablereglement_cl)
        Me.tablereglement_fr = New reglement_frDataTable()
        MyBase.Tables.Add(Me.tablereglement_fr)
        Me.tableExercice = New ExerciceDataTable()
        MyBase.Tables.Add(Me.tableExercice)
        Me.tableMouvements_Total = New Mouvements_TotalDataTable()
        MyBase.Tables.Add(Me.tableMouvements_Total)
        Me.tableMouvements = New MouvementsDataTable()
        MyBase.Tables.Add(Me.tableMouvements)
        Me.tableMouvements_Tous = New Mouvements_TousDataTable()
        MyBase.Tables.Add(Me.tableMouvements_Tous)
        Me.tableImputation = New ImputationDataTable()
        MyBase.Tables.Add(Me.tableImputation)
        Me.tableRecette_detail_MP = New Recette_detail_MPDataTable()
        MyBase.Tables.Add(Me.tableRecette_detail_MP)
        Me.tablerecette_produit = New recette_produitDataTable()
        MyBase.Tables.Add(Me.tablerecette_produit)
        Me.tablewilaya = New wilayaDataTable()
        MyBase.Tables.Add(Me.tablewilaya)
        Me.tableZone = New ZoneDataTable()
        MyBase.Tables.Add(Me.tableZone)
        Me.tableproduit = New produitDataTable()
        MyBase.Tables.Add(Me.tableproduit)
        Me.tableutilisateur = New utilisateurDataTable()
        MyBase.Tables.Add(Me.tableutilisateur)
        Me.tablecredit_init_client = New credit_init_clientDataTable()
        MyBase.Tables.Add(Me.tablecredit_init_client)
        Me.tablecredit_init_four = New credit_init_fourDataTable()
        MyBase.Tables.Add(Me.tablecredit_init_four)
        Me.tableMouvements_Detail = New Mouvements_DetailDataTable()
        MyBase.Tables.Add(Me.tableMouvements_Detail)
        Me.tablechauffeur = New chauffeurDataTable()
        MyBase.Tables.Add(Me.tablechauffeur)
        Me.tablePied_BL = New Pied_BLDataTable()
        MyBase.Tables.Add(Me.tablePied_BL)
        Me.tableEntreprise = New EntrepriseDataTable()
        MyBase.Tables.Add(Me.tableEntreprise)
        Me.relationmode_pmtdepense = New Global.System.Data.DataRelation("mode_pmtdepense", New Global.System.Data.DataColumn() {Me.tablemode_pmt.idf_mpColumn}, New Global.System.Data.DataColumn() {Me.tablecharges.idf_mpColumn}, false)
        Me.Relations.Add(Me.relationmode_pmtdepense)
        Me.relationmode_pmtreglement_cl = New Global.System.Data.DataRelation("mode_pmtreglement_cl", New Global.System.Data.DataColumn() {Me.tablemode_pmt.idf_mpColumn}, New Global.System.Data.DataColumn() {Me.tablereglement_cl.idf_mpColumn}, false)
        Me.Relations.Add(Me.relationmode_pmtreglement_cl)
        Me.relationmode_pmtreglement_fr = New Global.System.Data.DataRelation("mode_pmtreglement_fr", New Global.System.Data.DataColumn() {Me.tablemode_pmt.idf_mpColumn}, New Global.System.Data.DataColumn() {Me.tablereglement_fr.idf_mpColumn}, false)
        Me.Relations.Add(Me.relationmode_pmtreglement_fr)
        Me.relationclientMouvements1 = New Global.System.Data.DataRelation("clientMouvements1", New Global.System.Data.DataColumn() {Me.tableclient.idf_clientColumn}, New Global.System.Data.DataColumn() {Me.tableMouvements_Total.idf_clientColumn}, false)
        Me.Relations.Add(Me.relationclientMouvements1)
        Me.relationfournisseurMouvements1 = New Global.System.Data.DataRelation("fournisseurMouvements1", New Global.System.Data.DataColumn() {Me.tablefournisseur.idf_fourColumn}, New Global.System.Data.DataColumn() {Me.tableMouvements_Total.idf_fourColumn}, false)
        Me.Relations.Add(Me.relationfournisseurMouvements1)
        Me.relationclientMouvements = New Global.System.Data.DataRelation("clientMouvements", New Global.System.Data.DataColumn() {Me.tableclient.idf_clientColumn}, New Global.System.Data.DataColumn() {Me.tableMouvements.idf_clientColumn}, false)
        Me.Relations.Add(Me.relationclientMouvements)
        Me.relationfournisseurMouvements = New Global.System.Data.DataRelation("fournisseurMouvements", New Global.System.Data.DataColumn() {Me.tablefournisseur.idf_fourColumn}, New Global.System.Data.DataColumn() {Me.tableMouvements.idf_fourColumn}, false)
        Me.Relations.Add(Me.relationfournisseurMouvements)
        Me.relationclientMouvements2 = New Global.System.Data.DataRelation("clientMouvements2", New Global.System.Data.DataColumn() {Me.tableclient.idf_clientColumn}, New Global.System.Data.DataColumn() {Me.tableMouvements_Tous.idf_clientColumn}, false)
        Me.Relations.Add(Me.relationclientMouvements2)
        Me.relationfournisseurMouvements2 = New Global.System.Data.DataRelation("fournisseurMouvements2", New Global.System.Data.DataColumn() {Me.tablefournisseur.idf_fourColumn}, New Global.System.Data.DataColumn() {Me.tableMouvements_Tous.idf_fourColumn}, false)
        Me.Relations.Add(Me.relationfournisseurMouvements2)
        Me.relationrecette_produitRecette_detail_MP = New Global.System.Data.DataRelation("recette_produitRecette_detail_MP", New Global.System.Data.DataColumn() {Me.tablerecette_produit.Recette_idfColumn}, New Global.System.Data.DataColumn() {Me.tableRecette_detail_MP.recette_idfColumn}, false)
        Me.Relations.Add(Me.relationrecette_produitRecette_detail_MP)
        Me.relationcategorie_clientclient = New Global.System.Data.DataRelation("categorie_clientclient", New Global.System.Data.DataColumn() {Me.tablecategorie_client.Idf_catColumn}, New Global.System.Data.DataColumn() {Me.tableclient.Idf_catColumn}, false)
        Me.Relations.Add(Me.relationcategorie_clientclient)
        Me.relationnature_chargescharges = New Global.System.Data.DataRelation("nature_chargescharges", New Global.System.Data.DataColumn() {Me.tablenature_charges.code_docColumn}, New Global.System.Data.DataColumn() {Me.tablecharges.code_docColumn}, false)
        Me.Relations.Add(Me.relationnature_chargescharges)
        Me.relationwilayaclient = New Global.System.Data.DataRelation("wilayaclient", New Global.System.Data.DataColumn() {Me.tablewilaya.wil_idfColumn}, New Global.System.Data.DataColumn() {Me.tableclient.wil_idfColumn}, false)
        Me.Relations.Add(Me.relationwilayaclient)
        Me.relationZoneclient = New Global.System.Data.DataRelation("Zoneclient", New Global.System.Data.DataColumn() {Me.tableZone.code_zoneColumn}, New Global.System.Data.DataColumn() {Me.tableclient.code_zoneColumn}, false)
        Me.Relations.Add(Me.relationZoneclient)
        Me.relationfamille_produitproduit = New Global.System.Data.DataRelation("famille_produitproduit", New Global.System.Data.DataColumn() {Me.tablefamille_produit.idf_famColumn}, New Global.System.Data.DataColumn() {Me.tableproduit.idf_famColumn}, false)
        Me.Relations.Add(Me.relationfamille_produitproduit)
        Me.relationmagasinsproduit = New Global.System.Data.DataRelation("magasinsproduit", New Global.System.Data.DataColumn() {Me.tablemagasins.mag_idfColumn}, New Global.System.Data.DataColumn() {Me.tableproduit.mag_idfColumn}, false)
        Me.Relations.Add(Me.relationmagasinsproduit)
        Me.relationutilisateurMouvements = New Global.System.Data.DataRelation("utilisateurMouvements", New Global.System.Data.DataColumn() {Me.tableutilisateur.idf_userColumn}, New Global.System.Data.DataColumn() {Me.tableMouvements_Total.idf_userColumn}, false)
        Me.Relations.Add(Me.relationutilisateurMouvements)
        Me.relationutilisateurMouvements1 = New Global.System.Data.DataRelation("utilisateurMouvements1", New Global.System.Data.DataColumn() {Me.tableutilisateur.idf_userColumn}, New Global.System.Data.DataColumn() {Me.tableMouvements.idf_userColumn}, false)
        Me.Relations.Add(Me.relationutilisateurMouvements1)
        Me.relationutilisateurMouvements2 = New Global.System.Data.DataRelation("utilisateurMouvements2", New Global.System.Data.DataColumn() {Me.tableutilisateur.idf_userColumn}, New Global.System.Data.DataColumn() {Me.tableMouvements_Tous.idf_userColumn}, false)
        Me.Relations.Add(Me.relationutilisateurMouvements2)
        Me.relationMouvementsMouvements_Detail = New Global.System.Data.DataRelation("MouvementsMouvements_Detail", New Global.System.Data.DataColumn() {Me.tableMouvements_Total.mvt_idfColumn}, New Global.System.Data.DataColumn() {Me.tableMouvements_Detail.mvt_idfColumn}, false)
        Me.Relations.Add(Me.relationMouvementsMouvements_Detail)
        Me.relationMouvementsMouvements_Detail1 = New Global.System.Data.DataRelation("MouvementsMouvements_Detail1", New Global.System.Data.DataColumn() {Me.tableMouvements.mvt_idfColumn}, New Global.System.Data.DataColumn() {Me.tableMouvements_Detail.mvt_idfColumn}, false)
        Me.Relations.Add(Me.relationMouvementsMouvements_Detail1)
        Me.relationMouvementsMouvements_Detail2 = New Global.System.Data.DataRelation("MouvementsMouvements_Detail2", New Global.System.Data.DataColumn() {Me.tableMouvements_Tous.mvt_idfColumn}, New Global.System.Data.DataColumn() {Me.tableMouvements_Detail.mvt_idfColumn}, false)
        Me.Relations.Add(Me.relationMouvementsMouvements_Detail2)
        Me.relationproduitMouvements_Detail = New Global.System.Data.DataRelation("produitMouvements_Detail", New Global.System.Data.DataColumn() {Me.tableproduit.idf_prodColumn}, New Global.System.Data.DataColumn() {Me.tableMouvements_Detail.idf_prodColumn}, false)
        Me.Relations.Add(Me.relationproduitMouvements_Detail)
        Me.relationMouvementschauffeur = New Global.System.Data.DataRelation("Mouvementschauffeur", New Global.System.Data.DataColumn() {Me.tableMouvements_Total.mvt_idfColumn}, New Global.System.Data.DataColumn() {Me.tablechauffeur.mvt_idfColumn}, false)
        Me.Relations.Add(Me.relationMouvementschauffeur)
        Me.relationMouvementschauffeur1 = New Global.System.Data.DataRelation("Mouvementschauffeur1", New Global.System.Data.DataColumn() {Me.tableMouvements.mvt_idfColumn}, New Global.System.Data.DataColumn() {Me.tablechauffeur.mvt_idfColumn}, false)
        Me.Relations.Add(Me.relationMouvementschauffeur1)
        Me.relationMouvementschauffeur2 = New Global.System.Data.DataRelation("Mouvementschauffeur2", New Global.System.Data.DataColumn() {Me.tableMouvements_Tous.mvt_idfColumn}, New Global.System.Data.DataColumn() {Me.tablechauffeur.mvt_idfColumn}, false)
        Me.Relations.Add(Me.relationMouvementschauffeur2)
        Me.relationMouvementsPied_BL = New Global.System.Data.DataRelation("MouvementsPied_BL", New Global.System.Data.DataColumn() {Me.tableMouvements_Total.mvt_idfColumn}, New Global.System.Data.DataColumn() {Me.tablePied_BL.mvt_idfColumn}, false)
        Me.Relations.Add(Me.relationMouvementsPied_BL)
        Me.relationMouvementsPied_BL1 = New Global.System.Data.DataRelation("MouvementsPied_BL1", New Global.System.Data.DataColumn() {Me.tableMouvements.mvt_idfColumn}, New Global.System.Data.DataColumn() {Me.tablePied_BL.mvt_idfColumn}, false)
        Me.Relations.Add(Me.relationMouvementsPied_BL1)
        Me.relationMouvementsPied_BL2 = New Global.System.Data.DataRelation("MouvementsPied_BL2", New Global.System.Data.DataColumn() {Me.tableMouvements_Tous.mvt_idfColumn}, New Global.System.Data.DataColumn() {Me.tablePied_BL.mvt_idfColumn}, false)
        Me.Relations.Add(Me.relationMouvementsPied_BL2)
        Me.relationImputationMouvements = New Global.System.Data.DataRelation("ImputationMouvements", New Global.System.Data.DataColumn() {Me.tableImputation.idf_impColumn}, New Global.System.Data.DataColumn() {Me.tableMouvements.idf_impColumn}, false)
        Me.Relations.Add(Me.relationImputationMouvements)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeclient() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializefournisseur() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializenature_produit() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemagasins() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemode_pmt() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializenature_charges() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializefamille_produit() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecategorie_client() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMode_facturation() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecaisses_entreprise() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecharges() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeunite_mesure() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepreferences() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializereglement_cl() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializereglement_fr() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeExercice() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMouvements_Total() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMouvements() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMouvements_Tous() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeImputation() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRecette_detail_MP() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerecette_produit() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializewilaya() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeZone() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeproduit() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeutilisateur() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecredit_init_client() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecredit_init_four() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMouvements_Detail() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializechauffeur() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePied_BL() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEntreprise() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As Renvora2017DataSet = New Renvora2017DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
End Class
