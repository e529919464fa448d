Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet_Eddition"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSet_Eddition
    Inherits Global.System.Data.DataSet
    
    Private tableListe_clients As Liste_clientsDataTable
    
    Private tableListe_Fournisseurs As Liste_FournisseursDataTable
    
    Private tableListnig_produits As Listnig_produitsDataTable
    
    Private tableMouvements_rapport As Mouvements_rapportDataTable
    
    Private tableEtat_credit_client As Etat_credit_clientDataTable
    
    Private tablecredit_client_avant_date As credit_client_avant_dateDataTable
    
    Private tableEat_credit_four As Eat_credit_fourDataTable
    
    Private tablecredit_four_avant_date As credit_four_avant_dateDataTable
    
    Private tablejournal_des_ventes As journal_des_ventesDataTable
    
    Private tabletva_min As tva_minDataTable
    
    Private tabletva_max As tva_maxDataTable
    
    Private tablesocite As sociteDataTable
    
    Private relationfournisseurMouvements As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("Liste_clients")) Is Nothing) Then
                MyBase.Tables.Add(New Liste_clientsDataTable(ds.Tables("Liste_clients")))
            End If
            If (Not (ds.Tables("Liste_Fournisseurs")) Is Nothing) Then
                MyBase.Tables.Add(New Liste_FournisseursDataTable(ds.Tables("Liste_Fournisseurs")))
            End If
            If (Not (ds.Tables("Listnig_produits")) Is Nothing) Then
                MyBase.Tables.Add(New Listnig_produitsDataTable(ds.Tables("Listnig_produits")))
            End If
            If (Not (ds.Tables("Mouvements_rapport")) Is Nothing) Then
                MyBase.Tables.Add(New Mouvements_rapportDataTable(ds.Tables("Mouvements_rapport")))
            End If
            If (Not (ds.Tables("Etat_credit_client")) Is Nothing) Then
                MyBase.Tables.Add(New Etat_credit_clientDataTable(ds.Tables("Etat_credit_client")))
            End If
            If (Not (ds.Tables("credit_client_avant_date")) Is Nothing) Then
                MyBase.Tables.Add(New credit_client_avant_dateDataTable(ds.Tables("credit_client_avant_date")))
            End If
            If (Not (ds.Tables("Eat_credit_four")) Is Nothing) Then
                MyBase.Tables.Add(New Eat_credit_fourDataTable(ds.Tables("Eat_credit_four")))
            End If
            If (Not (ds.Tables("credit_four_avant_date")) Is Nothing) Then
                MyBase.Tables.Add(New credit_four_avant_dateDataTable(ds.Tables("credit_four_avant_date")))
            End If
            If (Not (ds.Tables("journal_des_ventes")) Is Nothing) Then
                MyBase.Tables.Add(New journal_des_ventesDataTable(ds.Tables("journal_des_ventes")))
            End If
            If (Not (ds.Tables("tva_min")) Is Nothing) Then
                MyBase.Tables.Add(New tva_minDataTable(ds.Tables("tva_min")))
            End If
            If (Not (ds.Tables("tva_max")) Is Nothing) Then
                MyBase.Tables.Add(New tva_maxDataTable(ds.Tables("tva_max")))
            End If
            If (Not (ds.Tables("socite")) Is Nothing) Then
                MyBase.Tables.Add(New sociteDataTable(ds.Tables("socite")))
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
    Public ReadOnly Property Liste_clients() As Liste_clientsDataTable
        Get
            Return Me.tableListe_clients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Liste_Fournisseurs() As Liste_FournisseursDataTable
        Get
            Return Me.tableListe_Fournisseurs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Listnig_produits() As Listnig_produitsDataTable
        Get
            Return Me.tableListnig_produits
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mouvements_rapport() As Mouvements_rapportDataTable
        Get
            Return Me.tableMouvements_rapport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Etat_credit_client() As Etat_credit_clientDataTable
        Get
            Return Me.tableEtat_credit_client
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property credit_client_avant_date() As credit_client_avant_dateDataTable
        Get
            Return Me.tablecredit_client_avant_date
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Eat_credit_four() As Eat_credit_fourDataTable
        Get
            Return Me.tableEat_credit_four
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property credit_four_avant_date() As credit_four_avant_dateDataTable
        Get
            Return Me.tablecredit_four_avant_date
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
    Public ReadOnly Property tva_min() As tva_minDataTable
        Get
            Return Me.tabletva_min
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tva_max() As tva_maxDataTable
        Get
            Return Me.tabletva_max
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property socite() As sociteDataTable
        Get
            Return Me.tablesocite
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
        Dim cln As DataSet_Eddition = CType(MyBase.Clone,DataSet_Eddition)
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
            If (Not (ds.Tables("Liste_clients")) Is Nothing) Then
                MyBase.Tables.Add(New Liste_clientsDataTable(ds.Tables("Liste_clients")))
            End If
            If (Not (ds.Tables("Liste_Fournisseurs")) Is Nothing) Then
                MyBase.Tables.Add(New Liste_FournisseursDataTable(ds.Tables("Liste_Fournisseurs")))
            End If
            If (Not (ds.Tables("Listnig_produits")) Is Nothing) Then
                MyBase.Tables.Add(New Listnig_produitsDataTable(ds.Tables("Listnig_produits")))
            End If
            If (Not (ds.Tables("Mouvements_rapport")) Is Nothing) Then
                MyBase.Tables.Add(New Mouvements_rapportDataTable(ds.Tables("Mouvements_rapport")))
            End If
            If (Not (ds.Tables("Etat_credit_client")) Is Nothing) Then
                MyBase.Tables.Add(New Etat_credit_clientDataTable(ds.Tables("Etat_credit_client")))
            End If
            If (Not (ds.Tables("credit_client_avant_date")) Is Nothing) Then
                MyBase.Tables.Add(New credit_client_avant_dateDataTable(ds.Tables("credit_client_avant_date")))
            End If
            If (Not (ds.Tables("Eat_credit_four")) Is Nothing) Then
                MyBase.Tables.Add(New Eat_credit_fourDataTable(ds.Tables("Eat_credit_four")))
            End If
            If (Not (ds.Tables("credit_four_avant_date")) Is Nothing) Then
                MyBase.Tables.Add(New credit_four_avant_dateDataTable(ds.Tables("credit_four_avant_date")))
            End If
            If (Not (ds.Tables("journal_des_ventes")) Is Nothing) Then
                MyBase.Tables.Add(New journal_des_ventesDataTable(ds.Tables("journal_des_ventes")))
            End If
            If (Not (ds.Tables("tva_min")) Is Nothing) Then
                MyBase.Tables.Add(New tva_minDataTable(ds.Tables("tva_min")))
            End If
            If (Not (ds.Tables("tva_max")) Is Nothing) Then
                MyBase.Tables.Add(New tva_maxDataTable(ds.Tables("tva_max")))
            End If
            If (Not (ds.Tables("socite")) Is Nothing) Then
                MyBase.Tables.Add(New sociteDataTable(ds.Tables("socite")))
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
        Me.tableListe_clients = CType(MyBase.Tables("Liste_clients"),Liste_clientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListe_clients) Is Nothing) Then
                Me.tableListe_clients.InitVars
            End If
        End If
        Me.tableListe_Fournisseurs = CType(MyBase.Tables("Liste_Fournisseurs"),Liste_FournisseursDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListe_Fournisseurs) Is Nothing) Then
                Me.tableListe_Fournisseurs.InitVars
            End If
        End If
        Me.tableListnig_produits = CType(MyBase.Tables("Listnig_produits"),Listnig_produitsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListnig_produits) Is Nothing) Then
                Me.tableListnig_produits.InitVars
            End If
        End If
        Me.tableMouvements_rapport = CType(MyBase.Tables("Mouvements_rapport"),Mouvements_rapportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMouvements_rapport) Is Nothing) Then
                Me.tableMouvements_rapport.InitVars
            End If
        End If
        Me.tableEtat_credit_client = CType(MyBase.Tables("Etat_credit_client"),Etat_credit_clientDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEtat_credit_client) Is Nothing) Then
                Me.tableEtat_credit_client.InitVars
            End If
        End If
        Me.tablecredit_client_avant_date = CType(MyBase.Tables("credit_client_avant_date"),credit_client_avant_dateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecredit_client_avant_date) Is Nothing) Then
                Me.tablecredit_client_avant_date.InitVars
            End If
        End If
        Me.tableEat_credit_four = CType(MyBase.Tables("Eat_credit_four"),Eat_credit_fourDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEat_credit_four) Is Nothing) Then
                Me.tableEat_credit_four.InitVars
            End If
        End If
        Me.tablecredit_four_avant_date = CType(MyBase.Tables("credit_four_avant_date"),credit_four_avant_dateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecredit_four_avant_date) Is Nothing) Then
                Me.tablecredit_four_avant_date.InitVars
            End If
        End If
        Me.tablejournal_des_ventes = CType(MyBase.Tables("journal_des_ventes"),journal_des_ventesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablejournal_des_ventes) Is Nothing) Then
                Me.tablejournal_des_ventes.InitVars
            End If
        End If
        Me.tabletva_min = CType(MyBase.Tables("tva_min"),tva_minDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletva_min) Is Nothing) Then
                Me.tabletva_min.InitVars
            End If
        End If
        Me.tabletva_max = CType(MyBase.Tables("tva_max"),tva_maxDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletva_max) Is Nothing) Then
                Me.tabletva_max.InitVars
            End If
        End If
        Me.tablesocite = CType(MyBase.Tables("socite"),sociteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesocite) Is Nothing) Then
                Me.tablesocite.InitVars
            End If
        End If
        Me.relationfournisseurMouvements = Me.Relations("fournisseurMouvements")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet_Eddition"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet_Eddition.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableListe_clients = New Liste_clientsDataTable()
        MyBase.Tables.Add(Me.tableListe_clients)
        Me.tableListe_Fournisseurs = New Liste_FournisseursDataTable()
        MyBase.Tables.Add(Me.tableListe_Fournisseurs)
        Me.tableListnig_produits = New Listnig_produitsDataTable()
        MyBase.Tables.Add(Me.tableListnig_produits)
        Me.tableMouvements_rapport = New Mouvements_rapportDataTable()
        MyBase.Tables.Add(Me.tableMouvements_rapport)
        Me.tableEtat_credit_client = New Etat_credit_clientDataTable()
        MyBase.Tables.Add(Me.tableEtat_credit_client)
        Me.tablecredit_client_avant_date = New credit_client_avant_dateDataTable()
        MyBase.Tables.Add(Me.tablecredit_client_avant_date)
        Me.tableEat_credit_four = New Eat_credit_fourDataTable()
        MyBase.Tables.Add(Me.tableEat_credit_four)
        Me.tablecredit_four_avant_date = New credit_four_avant_dateDataTable()
        MyBase.Tables.Add(Me.tablecredit_four_avant_date)
        Me.tablejournal_des_ventes = New journal_des_ventesDataTable()
        MyBase.Tables.Add(Me.tablejournal_des_ventes)
        Me.tabletva_min = New tva_minDataTable()
        MyBase.Tables.Add(Me.tabletva_min)
        Me.tabletva_max = New tva_maxDataTable()
        MyBase.Tables.Add(Me.tabletva_max)
        Me.tablesocite = New sociteDataTable()
        MyBase.Tables.Add(Me.tablesocite)
        Me.relationfournisseurMouvements = New Global.System.Data.DataRelation("fournisseurMouvements", New Global.System.Data.DataColumn() {Me.tableListe_Fournisseurs.idf_fourColumn}, New Global.System.Data.DataColumn() {Me.tableMouvements_rapport.idf_fourColumn}, false)
        Me.Relations.Add(Me.relationfournisseurMouvements)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListe_clients() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListe_Fournisseurs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListnig_produits() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMouvements_rapport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEtat_credit_client() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecredit_client_avant_date() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEat_credit_four() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecredit_four_avant_date() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializejournal_des_ventes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetva_min() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetva_max() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesocite() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
