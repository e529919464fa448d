Option Strict Off
Option Explicit On

Namespace Renvora2017DataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _caisses_entrepriseTableAdapter As caisses_entrepriseTableAdapter
        
        Private _categorie_clientTableAdapter As categorie_clientTableAdapter
        
        Private _chargesTableAdapter As chargesTableAdapter
        
        Private _chauffeurTableAdapter As chauffeurTableAdapter
        
        Private _clientTableAdapter As clientTableAdapter
        
        Private _credit_init_clientTableAdapter As credit_init_clientTableAdapter
        
        Private _credit_init_fourTableAdapter As credit_init_fourTableAdapter
        
        Private _EntrepriseTableAdapter As EntrepriseTableAdapter
        
        Private _ExerciceTableAdapter As ExerciceTableAdapter
        
        Private _famille_produitTableAdapter As famille_produitTableAdapter
        
        Private _fournisseurTableAdapter As fournisseurTableAdapter
        
        Private _ImputationTableAdapter As ImputationTableAdapter
        
        Private _magasinsTableAdapter As magasinsTableAdapter
        
        Private _Mode_facturationTableAdapter As Mode_facturationTableAdapter
        
        Private _mode_pmtTableAdapter As mode_pmtTableAdapter
        
        Private _MouvementsTableAdapter As MouvementsTableAdapter
        
        Private _Mouvements_DetailTableAdapter As Mouvements_DetailTableAdapter
        
        Private _Mouvements_TotalTableAdapter As Mouvements_TotalTableAdapter
        
        Private _Mouvements_TousTableAdapter As Mouvements_TousTableAdapter
        
        Private _nature_chargesTableAdapter As nature_chargesTableAdapter
        
        Private _nature_produitTableAdapter As nature_produitTableAdapter
        
        Private _Pied_BLTableAdapter As Pied_BLTableAdapter
        
        Private _preferencesTableAdapter As preferencesTableAdapter
        
        Private _produitTableAdapter As produitTableAdapter
        
        Private _Recette_detail_MPTableAdapter As Recette_detail_MPTableAdapter
        
        Private _recette_produitTableAdapter As recette_produitTableAdapter
        
        Private _reglement_clTableAdapter As reglement_clTableAdapter
        
        Private _reglement_frTableAdapter As reglement_frTableAdapter
        
        Private _unite_mesureTableAdapter As unite_mesureTableAdapter
        
        Private _utilisateurTableAdapter As utilisateurTableAdapter
        
        Private _wilayaTableAdapter As wilayaTableAdapter
        
        Private _ZoneTableAdapter As ZoneTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property caisses_entrepriseTableAdapter() As caisses_entrepriseTableAdapter
            Get
                Return Me._caisses_entrepriseTableAdapter
            End Get
            Set
                Me._caisses_entrepriseTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property categorie_clientTableAdapter() As categorie_clientTableAdapter
            Get
                Return Me._categorie_clientTableAdapter
            End Get
            Set
                Me._categorie_clientTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property chargesTableAdapter() As chargesTableAdapter
            Get
                Return Me._chargesTableAdapter
            End Get
            Set
                Me._chargesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property chauffeurTableAdapter() As chauffeurTableAdapter
            Get
                Return Me._chauffeurTableAdapter
            End Get
            Set
                Me._chauffeurTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property clientTableAdapter() As clientTableAdapter
            Get
                Return Me._clientTableAdapter
            End Get
            Set
                Me._clientTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property credit_init_clientTableAdapter() As credit_init_clientTableAdapter
            Get
                Return Me._credit_init_clientTableAdapter
            End Get
            Set
                Me._credit_init_clientTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property credit_init_fourTableAdapter() As credit_init_fourTableAdapter
            Get
                Return Me._credit_init_fourTableAdapter
            End Get
            Set
                Me._credit_init_fourTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property EntrepriseTableAdapter() As EntrepriseTableAdapter
            Get
                Return Me._EntrepriseTableAdapter
            End Get
            Set
                Me._EntrepriseTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ExerciceTableAdapter() As ExerciceTableAdapter
            Get
                Return Me._ExerciceTableAdapter
            End Get
            Set
                Me._ExerciceTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property famille_produitTableAdapter() As famille_produitTableAdapter
            Get
                Return Me._famille_produitTableAdapter
            End Get
            Set
                Me._famille_produitTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property fournisseurTableAdapter() As fournisseurTableAdapter
            Get
                Return Me._fournisseurTableAdapter
            End Get
            Set
                Me._fournisseurTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ImputationTableAdapter() As ImputationTableAdapter
            Get
                Return Me._ImputationTableAdapter
            End Get
            Set
                Me._ImputationTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property magasinsTableAdapter() As magasinsTableAdapter
            Get
                Return Me._magasinsTableAdapter
            End Get
            Set
                Me._magasinsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Mode_facturationTableAdapter() As Mode_facturationTableAdapter
            Get
                Return Me._Mode_facturationTableAdapter
            End Get
            Set
                Me._Mode_facturationTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property mode_pmtTableAdapter() As mode_pmtTableAdapter
            Get
                Return Me._mode_pmtTableAdapter
            End Get
            Set
                Me._mode_pmtTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MouvementsTableAdapter() As MouvementsTableAdapter
            Get
                Return Me._MouvementsTableAdapter
            End Get
            Set
                Me._MouvementsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Mouvements_DetailTableAdapter() As Mouvements_DetailTableAdapter
            Get
                Return Me._Mouvements_DetailTableAdapter
            End Get
            Set
                Me._Mouvements_DetailTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Mouvements_TotalTableAdapter() As Mouvements_TotalTableAdapter
            Get
                Return Me._Mouvements_TotalTableAdapter
            End Get
            Set
                Me._Mouvements_TotalTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Mouvements_TousTableAdapter() As Mouvements_TousTableAdapter
            Get
                Return Me._Mouvements_TousTableAdapter
            End Get
            Set
                Me._Mouvements_TousTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property nature_chargesTableAdapter() As nature_chargesTableAdapter
            Get
                Return Me._nature_chargesTableAdapter
            End Get
            Set
                Me._nature_chargesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property nature_produitTableAdapter() As nature_produitTableAdapter
            Get
                Return Me._nature_produitTableAdapter
            End Get
            Set
                Me._nature_produitTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Pied_BLTableAdapter() As Pied_BLTableAdapter
            Get
                Return Me._Pied_BLTableAdapter
            End Get
            Set
                Me._Pied_BLTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property preferencesTableAdapter() As preferencesTableAdapter
            Get
                Return Me._preferencesTableAdapter
            End Get
            Set
                Me._preferencesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property produitTableAdapter() As produitTableAdapter
            Get
                Return Me._produitTableAdapter
            End Get
            Set
                Me._produitTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Recette_detail_MPTableAdapter() As Recette_detail_MPTableAdapter
            Get
                Return Me._Recette_detail_MPTableAdapter
            End Get
            Set
                Me._Recette_detail_MPTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property recette_produitTableAdapter() As recette_produitTableAdapter
            Get
                Return Me._recette_produitTableAdapter
            End Get
            Set
                Me._recette_produitTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property reglement_clTableAdapter() As reglement_clTableAdapter
            Get
                Return Me._reglement_clTableAdapter
            End Get
            Set
                Me._reglement_clTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property reglement_frTableAdapter() As reglement_frTableAdapter
            Get
                Return Me._reglement_frTableAdapter
            End Get
            Set
                Me._reglement_frTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property unite_mesureTableAdapter() As unite_mesureTableAdapter
            Get
                Return Me._unite_mesureTableAdapter
            End Get
            Set
                Me._unite_mesureTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property utilisateurTableAdapter() As utilisateurTableAdapter
            Get
                Return Me._utilisateurTableAdapter
            End Get
            Set
                Me._utilisateurTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property wilayaTableAdapter() As wilayaTableAdapter
            Get
                Return Me._wilayaTableAdapter
            End Get
            Set
                Me._wilayaTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ZoneTableAdapter() As ZoneTableAdapter
            Get
                Return Me._ZoneTableAdapter
            End Get
            Set
                Me._ZoneTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._caisses_entrepriseTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._caisses_entrepriseTableAdapter.Connection) Is Nothing)) Then
                    Return Me._caisses_entrepriseTableAdapter.Connection
                End If
                If ((Not (Me._categorie_clientTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._categorie_clientTableAdapter.Connection) Is Nothing)) Then
                    Return Me._categorie_clientTableAdapter.Connection
                End If
                If ((Not (Me._chargesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._chargesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._chargesTableAdapter.Connection
                End If
                If ((Not (Me._chauffeurTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._chauffeurTableAdapter.Connection) Is Nothing)) Then
                    Return Me._chauffeurTableAdapter.Connection
                End If
                If ((Not (Me._clientTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._clientTableAdapter.Connection) Is Nothing)) Then
                    Return Me._clientTableAdapter.Connection
                End If
                If ((Not (Me._credit_init_clientTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._credit_init_clientTableAdapter.Connection) Is Nothing)) Then
                    Return Me._credit_init_clientTableAdapter.Connection
                End If
                If ((Not (Me._credit_init_fourTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._credit_init_fourTableAdapter.Connection) Is Nothing)) Then
                    Return Me._credit_init_fourTableAdapter.Connection
                End If
                If ((Not (Me._EntrepriseTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._EntrepriseTableAdapter.Connection) Is Nothing)) Then
                    Return Me._EntrepriseTableAdapter.Connection
                End If
                If ((Not (Me._ExerciceTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ExerciceTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ExerciceTableAdapter.Connection
                End If
                If ((Not (Me._famille_produitTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._famille_produitTableAdapter.Connection) Is Nothing)) Then
                    Return Me._famille_produitTableAdapter.Connection
                End If
                If ((Not (Me._fournisseurTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fournisseurTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fournisseurTableAdapter.Connection
                End If
                If ((Not (Me._ImputationTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ImputationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ImputationTableAdapter.Connection
                End If
                If ((Not (Me._magasinsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._magasinsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._magasinsTableAdapter.Connection
                End If
                If ((Not (Me._Mode_facturationTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._Mode_facturationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._Mode_facturationTableAdapter.Connection
                End If
                If ((Not (Me._mode_pmtTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mode_pmtTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mode_pmtTableAdapter.Connection
                End If
                If ((Not (Me._MouvementsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._MouvementsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._MouvementsTableAdapter.Connection
                End If
                If ((Not (Me._Mouvements_DetailTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._Mouvements_DetailTableAdapter.Connection) Is Nothing)) Then
                    Return Me._Mouvements_DetailTableAdapter.Connection
                End If
                If ((Not (Me._Mouvements_TotalTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._Mouvements_TotalTableAdapter.Connection) Is Nothing)) Then
                    Return Me._Mouvements_TotalTableAdapter.Connection
                End If
                If ((Not (Me._Mouvements_TousTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._Mouvements_TousTableAdapter.Connection) Is Nothing)) Then
                    Return Me._Mouvements_TousTableAdapter.Connection
                End If
                If ((Not (Me._nature_chargesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nature_chargesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nature_chargesTableAdapter.Connection
                End If
                If ((Not (Me._nature_produitTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nature_produitTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nature_produitTableAdapter.Connection
                End If
                If ((Not (Me._Pied_BLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._Pied_BLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._Pied_BLTableAdapter.Connection
                End If
                If ((Not (Me._preferencesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._preferencesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._preferencesTableAdapter.Connection
                End If
                If ((Not (Me._produitTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._produitTableAdapter.Connection) Is Nothing)) Then
                    Return Me._produitTableAdapter.Connection
                End If
                If ((Not (Me._Recette_detail_MPTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._Recette_detail_MPTableAdapter.Connection) Is Nothing)) Then
                    Return Me._Recette_detail_MPTableAdapter.Connection
                End If
                If ((Not (Me._recette_produitTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._recette_produitTableAdapter.Connection) Is Nothing)) Then
                    Return Me._recette_produitTableAdapter.Connection
                End If
                If ((Not (Me._reglement_clTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._reglement_clTableAdapter.Connection) Is Nothing)) Then
                    Return Me._reglement_clTableAdapter.Connection
                End If
                If ((Not (Me._reglement_frTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._reglement_frTableAdapter.Connection) Is Nothing)) Then
                    Return Me._reglement_frTableAdapter.Connection
                End If
                If ((Not (Me._unite_mesureTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._unite_mesureTableAdapter.Connection) Is Nothing)) Then
                    Return Me._unite_mesureTableAdapter.Connection
                End If
                If ((Not (Me._utilisateurTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._utilisateurTableAdapter.Connection) Is Nothing)) Then
                    Return Me._utilisateurTableAdapter.Connection
                End If
                If ((Not (Me._wilayaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._wilayaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._wilayaTableAdapter.Connection
                End If
                If ((Not (Me._ZoneTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ZoneTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ZoneTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._caisses_entrepriseTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._categorie_clientTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._chargesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._chauffeurTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._clientTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._credit_init_clientTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._credit_init_fourTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._EntrepriseTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ExerciceTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._famille_produitTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fournisseurTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ImputationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._magasinsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._Mode_facturationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mode_pmtTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._MouvementsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._Mouvements_DetailTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._Mouvements_TotalTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._Mouvements_TousTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nature_chargesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nature_produitTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._Pied_BLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._preferencesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._produitTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._Recette_detail_MPTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._recette_produitTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._reglement_clTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._reglement_frTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._unite_mesureTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._utilisateurTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._wilayaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ZoneTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As Renvora2017DataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._caisses_entrepriseTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.caisses_entreprise.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._caisses_entrepriseTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._categorie_clientTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.categorie_client.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._categorie_clientTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._chargesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.charges.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._chargesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._chauffeurTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.chauffeur.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._chauffeurTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._clientTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.client.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._clientTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._credit_init_clientTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.credit_init_client.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._credit_init_clientTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._credit_init_fourTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.credit_init_four.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._credit_init_fourTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._EntrepriseTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Entreprise.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._EntrepriseTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._ExerciceTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Exercice.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._ExerciceTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._famille_produitTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.famille_produit.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._famille_produitTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._fournisseurTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.fournisseur.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._fournisseurTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._ImputationTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Imputation.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._ImputationTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._magasinsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.magasins.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._magasinsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._Mode_facturationTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Mode_facturation.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._Mode_facturationTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._mode_pmtTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.mode_pmt.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._mode_pmtTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._MouvementsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Mouvements.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._MouvementsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._Mouvements_DetailTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Mouvements_Detail.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._Mouvements_DetailTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._Mouvements_TotalTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Mouvements_Total.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._Mouvements_TotalTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._Mouvements_TousTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Mouvements_Tous.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._Mouvements_TousTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._nature_chargesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.nature_charges.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._nature_chargesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._nature_produitTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.nature_produit.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._nature_produitTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._Pied_BLTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Pied_BL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._Pied_BLTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._preferencesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.preferences.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._preferencesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._produitTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.produit.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._produitTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._Recette_detail_MPTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Recette_detail_MP.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._Recette_detail_MPTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._recette_produitTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.recette_produit.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._recette_produitTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._reglement_clTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.reglement_cl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._reglement_clTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._reglement_frTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.reglement_fr.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._reglement_frTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._unite_mesureTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.unite_mesure.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._unite_mesureTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._utilisateurTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.utilisateur.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._utilisateurTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._wilayaTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.wilaya.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._wilayaTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._ZoneTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Zone.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._ZoneTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As Renvora2017DataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._caisses_entrepriseTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.caisses_entreprise.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._caisses_entrepriseTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._categorie_clientTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.categorie_client.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._categorie_clientTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._chargesTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.charges.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._chargesTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._chauffeurTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.chauffeur.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._chauffeurTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._clientTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.client.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._clientTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._credit_init_clientTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.credit_init_client.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._credit_init_clientTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._credit_init_fourTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.credit_init_four.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._credit_init_fourTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._EntrepriseTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Entreprise.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._EntrepriseTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._ExerciceTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Exercice.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._ExerciceTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._famille_produitTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.famille_produit.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._famille_produitTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._fournisseurTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.fournisseur.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._fournisseurTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._ImputationTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Imputation.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._ImputationTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._magasinsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.magasins.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._magasinsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._Mode_facturationTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Mode_facturation.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._Mode_facturationTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._mode_pmtTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.mode_pmt.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._mode_pmtTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._MouvementsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Mouvements.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._MouvementsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._Mouvements_DetailTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Mouvements_Detail.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._Mouvements_DetailTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._Mouvements_TotalTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Mouvements_Total.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._Mouvements_TotalTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._Mouvements_TousTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Mouvements_Tous.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._Mouvements_TousTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._nature_chargesTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.nature_charges.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._nature_chargesTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._nature_produitTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.nature_produit.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._nature_produitTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._Pied_BLTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Pied_BL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._Pied_BLTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._preferencesTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.preferences.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._preferencesTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._produitTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.produit.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._produitTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._Recette_detail_MPTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Recette_detail_MP.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._Recette_detail_MPTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._recette_produitTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.recette_produit.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._recette_produitTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._reglement_clTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.reglement_cl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._reglement_clTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._reglement_frTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.reglement_fr.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._reglement_frTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._unite_mesureTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.unite_mesure.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._unite_mesureTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._utilisateurTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.utilisateur.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._utilisateurTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._wilayaTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.wilaya.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._wilayaTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._ZoneTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Zone.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._ZoneTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As Renvora2017DataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._ZoneTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Zone.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._ZoneTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._wilayaTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.wilaya.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._wilayaTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._utilisateurTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.utilisateur.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._utilisateurTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._unite_mesureTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.unite_mesure.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._unite_mesureTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._reglement_frTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.reglement_fr.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._reglement_frTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._reglement_clTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.reglement_cl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._reglement_clTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._recette_produitTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.recette_produit.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._recette_produitTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._Recette_detail_MPTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Recette_detail_MP.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._Recette_detail_MPTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._produitTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.produit.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._produitTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._preferencesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.preferences.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._preferencesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._Pied_BLTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Pied_BL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._Pied_BLTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._nature_produitTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.nature_produit.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._nature_produitTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._nature_chargesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.nature_charges.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._nature_chargesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._Mouvements_TousTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Mouvements_Tous.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._Mouvements_TousTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._Mouvements_TotalTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Mouvements_Total.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._Mouvements_TotalTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._Mouvements_DetailTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Mouvements_Detail.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._Mouvements_DetailTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._MouvementsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Mouvements.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._MouvementsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._mode_pmtTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.mode_pmt.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._mode_pmtTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._Mode_facturationTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Mode_facturation.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._Mode_facturationTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._magasinsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.magasins.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._magasinsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._ImputationTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Imputation.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._ImputationTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._fournisseurTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.fournisseur.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._fournisseurTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._famille_produitTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.famille_produit.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._famille_produitTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._ExerciceTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Exercice.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._ExerciceTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._EntrepriseTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Entreprise.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._EntrepriseTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._credit_init_fourTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.credit_init_four.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._credit_init_fourTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._credit_init_clientTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.credit_init_client.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._credit_init_clientTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._clientTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.client.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._clientTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._chauffeurTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.chauffeur.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._chauffeurTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._chargesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.charges.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._chargesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._categorie_clientTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.categorie_client.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._categorie_clientTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._caisses_entrepriseTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.caisses_entreprise.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._caisses_entrepriseTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As Renvora2017DataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._caisses_entrepriseTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._caisses_entrepriseTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._categorie_clientTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._categorie_clientTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._chargesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._chargesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._chauffeurTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._chauffeurTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._clientTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._clientTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._credit_init_clientTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._credit_init_clientTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._credit_init_fourTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._credit_init_fourTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._EntrepriseTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._EntrepriseTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._ExerciceTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ExerciceTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._famille_produitTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._famille_produitTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._fournisseurTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fournisseurTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._ImputationTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ImputationTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._magasinsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._magasinsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._Mode_facturationTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._Mode_facturationTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._mode_pmtTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._mode_pmtTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._MouvementsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._MouvementsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._Mouvements_DetailTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._Mouvements_DetailTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._Mouvements_TotalTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._Mouvements_TotalTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._Mouvements_TousTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._Mouvements_TousTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._nature_chargesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._nature_chargesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._nature_produitTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._nature_produitTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._Pied_BLTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._Pied_BLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._preferencesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._preferencesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._produitTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._produitTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._Recette_detail_MPTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._Recette_detail_MPTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._recette_produitTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._recette_produitTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._reglement_clTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._reglement_clTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._reglement_frTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._reglement_frTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._unite_mesureTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._unite_mesureTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._utilisateurTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._utilisateurTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._wilayaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._wilayaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            If ((Not (Me._ZoneTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ZoneTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la même chaîne de connexion.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager ne contient aucune information de connexion. Affectez à chaque propriété TableAdapter de TableAdapterManager une instance de TableAdapter valide.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("La transaction ne peut pas démarrer. La connexion de données actuelle ne prend pas en charge les transactions ou l'état actuel ne permet pas le démarrage de la transaction.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._caisses_entrepriseTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._caisses_entrepriseTableAdapter, Me._caisses_entrepriseTableAdapter.Connection)
                    Me._caisses_entrepriseTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._caisses_entrepriseTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._caisses_entrepriseTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._caisses_entrepriseTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._caisses_entrepriseTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._categorie_clientTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._categorie_clientTableAdapter, Me._categorie_clientTableAdapter.Connection)
                    Me._categorie_clientTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._categorie_clientTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._categorie_clientTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._categorie_clientTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._categorie_clientTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._chargesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._chargesTableAdapter, Me._chargesTableAdapter.Connection)
                    Me._chargesTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._chargesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._chargesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._chargesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._chargesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._chauffeurTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._chauffeurTableAdapter, Me._chauffeurTableAdapter.Connection)
                    Me._chauffeurTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._chauffeurTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._chauffeurTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._chauffeurTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._chauffeurTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._clientTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._clientTableAdapter, Me._clientTableAdapter.Connection)
                    Me._clientTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._clientTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._clientTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._clientTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._clientTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._credit_init_clientTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._credit_init_clientTableAdapter, Me._credit_init_clientTableAdapter.Connection)
                    Me._credit_init_clientTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._credit_init_clientTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._credit_init_clientTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._credit_init_clientTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._credit_init_clientTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._credit_init_fourTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._credit_init_fourTableAdapter, Me._credit_init_fourTableAdapter.Connection)
                    Me._credit_init_fourTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._credit_init_fourTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._credit_init_fourTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._credit_init_fourTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._credit_init_fourTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._EntrepriseTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._EntrepriseTableAdapter, Me._EntrepriseTableAdapter.Connection)
                    Me._EntrepriseTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._EntrepriseTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._EntrepriseTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._EntrepriseTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._EntrepriseTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ExerciceTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ExerciceTableAdapter, Me._ExerciceTableAdapter.Connection)
                    Me._ExerciceTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._ExerciceTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._ExerciceTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ExerciceTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ExerciceTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._famille_produitTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._famille_produitTableAdapter, Me._famille_produitTableAdapter.Connection)
                    Me._famille_produitTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._famille_produitTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._famille_produitTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._famille_produitTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._famille_produitTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fournisseurTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fournisseurTableAdapter, Me._fournisseurTableAdapter.Connection)
                    Me._fournisseurTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._fournisseurTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._fournisseurTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fournisseurTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fournisseurTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ImputationTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ImputationTableAdapter, Me._ImputationTableAdapter.Connection)
                    Me._ImputationTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._ImputationTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._ImputationTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ImputationTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ImputationTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._magasinsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._magasinsTableAdapter, Me._magasinsTableAdapter.Connection)
                    Me._magasinsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._magasinsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._magasinsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._magasinsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._magasinsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._Mode_facturationTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._Mode_facturationTableAdapter, Me._Mode_facturationTableAdapter.Connection)
                    Me._Mode_facturationTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._Mode_facturationTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._Mode_facturationTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._Mode_facturationTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._Mode_facturationTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mode_pmtTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mode_pmtTableAdapter, Me._mode_pmtTableAdapter.Connection)
                    Me._mode_pmtTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._mode_pmtTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._mode_pmtTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mode_pmtTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mode_pmtTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._MouvementsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._MouvementsTableAdapter, Me._MouvementsTableAdapter.Connection)
                    Me._MouvementsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._MouvementsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._MouvementsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._MouvementsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._MouvementsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._Mouvements_DetailTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._Mouvements_DetailTableAdapter, Me._Mouvements_DetailTableAdapter.Connection)
                    Me._Mouvements_DetailTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._Mouvements_DetailTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._Mouvements_DetailTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._Mouvements_DetailTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._Mouvements_DetailTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._Mouvements_TotalTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._Mouvements_TotalTableAdapter, Me._Mouvements_TotalTableAdapter.Connection)
                    Me._Mouvements_TotalTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._Mouvements_TotalTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._Mouvements_TotalTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._Mouvements_TotalTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._Mouvements_TotalTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._Mouvements_TousTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._Mouvements_TousTableAdapter, Me._Mouvements_TousTableAdapter.Connection)
                    Me._Mouvements_TousTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._Mouvements_TousTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._Mouvements_TousTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._Mouvements_TousTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._Mouvements_TousTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nature_chargesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nature_chargesTableAdapter, Me._nature_chargesTableAdapter.Connection)
                    Me._nature_chargesTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._nature_chargesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._nature_chargesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._nature_chargesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nature_chargesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nature_produitTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nature_produitTableAdapter, Me._nature_produitTableAdapter.Connection)
                    Me._nature_produitTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._nature_produitTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._nature_produitTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._nature_produitTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nature_produitTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._Pied_BLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._Pied_BLTableAdapter, Me._Pied_BLTableAdapter.Connection)
                    Me._Pied_BLTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._Pied_BLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._Pied_BLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._Pied_BLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._Pied_BLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._preferencesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._preferencesTableAdapter, Me._preferencesTableAdapter.Connection)
                    Me._preferencesTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._preferencesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._preferencesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._preferencesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._preferencesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._produitTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._produitTableAdapter, Me._produitTableAdapter.Connection)
                    Me._produitTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._produitTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._produitTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._produitTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._produitTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._Recette_detail_MPTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._Recette_detail_MPTableAdapter, Me._Recette_detail_MPTableAdapter.Connection)
                    Me._Recette_detail_MPTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._Recette_detail_MPTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._Recette_detail_MPTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._Recette_detail_MPTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._Recette_detail_MPTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._recette_produitTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._recette_produitTableAdapter, Me._recette_produitTableAdapter.Connection)
                    Me._recette_produitTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._recette_produitTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._recette_produitTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._recette_produitTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._recette_produitTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._reglement_clTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._reglement_clTableAdapter, Me._reglement_clTableAdapter.Connection)
                    Me._reglement_clTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._reglement_clTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._reglement_clTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._reglement_clTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._reglement_clTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._reglement_frTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._reglement_frTableAdapter, Me._reglement_frTableAdapter.Connection)
                    Me._reglement_frTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._reglement_frTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._reglement_frTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._reglement_frTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._reglement_frTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._unite_mesureTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._unite_mesureTableAdapter, Me._unite_mesureTableAdapter.Connection)
                    Me._unite_mesureTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._unite_mesureTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._unite_mesureTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._unite_mesureTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._unite_mesureTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._utilisateurTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._utilisateurTableAdapter, Me._utilisateurTableAdapter.Connection)
                    Me._utilisateurTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._utilisateurTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._utilisateurTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._utilisateurTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._utilisateurTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._wilayaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._wilayaTableAdapter, Me._wilayaTableAdapter.Connection)
                    Me._wilayaTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._wilayaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._wilayaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._wilayaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._wilayaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ZoneTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ZoneTableAdapter, Me._ZoneTableAdapter.Connection)
                    Me._ZoneTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._ZoneTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._ZoneTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ZoneTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ZoneTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._caisses_entrepriseTableAdapter) Is Nothing) Then
                    Me._caisses_entrepriseTableAdapter.Connection = CType(revertConnections(Me._caisses_entrepriseTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._caisses_entrepriseTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._categorie_clientTableAdapter) Is Nothing) Then
                    Me._categorie_clientTableAdapter.Connection = CType(revertConnections(Me._categorie_clientTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._categorie_clientTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._chargesTableAdapter) Is Nothing) Then
                    Me._chargesTableAdapter.Connection = CType(revertConnections(Me._chargesTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._chargesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._chauffeurTableAdapter) Is Nothing) Then
                    Me._chauffeurTableAdapter.Connection = CType(revertConnections(Me._chauffeurTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._chauffeurTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._clientTableAdapter) Is Nothing) Then
                    Me._clientTableAdapter.Connection = CType(revertConnections(Me._clientTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._clientTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._credit_init_clientTableAdapter) Is Nothing) Then
                    Me._credit_init_clientTableAdapter.Connection = CType(revertConnections(Me._credit_init_clientTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._credit_init_clientTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._credit_init_fourTableAdapter) Is Nothing) Then
                    Me._credit_init_fourTableAdapter.Connection = CType(revertConnections(Me._credit_init_fourTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._credit_init_fourTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._EntrepriseTableAdapter) Is Nothing) Then
                    Me._EntrepriseTableAdapter.Connection = CType(revertConnections(Me._EntrepriseTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._EntrepriseTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ExerciceTableAdapter) Is Nothing) Then
                    Me._ExerciceTableAdapter.Connection = CType(revertConnections(Me._ExerciceTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._ExerciceTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._famille_produitTableAdapter) Is Nothing) Then
                    Me._famille_produitTableAdapter.Connection = CType(revertConnections(Me._famille_produitTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._famille_produitTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fournisseurTableAdapter) Is Nothing) Then
                    Me._fournisseurTableAdapter.Connection = CType(revertConnections(Me._fournisseurTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._fournisseurTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ImputationTableAdapter) Is Nothing) Then
                    Me._ImputationTableAdapter.Connection = CType(revertConnections(Me._ImputationTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._ImputationTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._magasinsTableAdapter) Is Nothing) Then
                    Me._magasinsTableAdapter.Connection = CType(revertConnections(Me._magasinsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._magasinsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._Mode_facturationTableAdapter) Is Nothing) Then
                    Me._Mode_facturationTableAdapter.Connection = CType(revertConnections(Me._Mode_facturationTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._Mode_facturationTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mode_pmtTableAdapter) Is Nothing) Then
                    Me._mode_pmtTableAdapter.Connection = CType(revertConnections(Me._mode_pmtTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._mode_pmtTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._MouvementsTableAdapter) Is Nothing) Then
                    Me._MouvementsTableAdapter.Connection = CType(revertConnections(Me._MouvementsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._MouvementsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._Mouvements_DetailTableAdapter) Is Nothing) Then
                    Me._Mouvements_DetailTableAdapter.Connection = CType(revertConnections(Me._Mouvements_DetailTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._Mouvements_DetailTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._Mouvements_TotalTableAdapter) Is Nothing) Then
                    Me._Mouvements_TotalTableAdapter.Connection = CType(revertConnections(Me._Mouvements_TotalTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._Mouvements_TotalTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._Mouvements_TousTableAdapter) Is Nothing) Then
                    Me._Mouvements_TousTableAdapter.Connection = CType(revertConnections(Me._Mouvements_TousTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._Mouvements_TousTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nature_chargesTableAdapter) Is Nothing) Then
                    Me._nature_chargesTableAdapter.Connection = CType(revertConnections(Me._nature_chargesTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._nature_chargesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nature_produitTableAdapter) Is Nothing) Then
                    Me._nature_produitTableAdapter.Connection = CType(revertConnections(Me._nature_produitTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._nature_produitTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._Pied_BLTableAdapter) Is Nothing) Then
                    Me._Pied_BLTableAdapter.Connection = CType(revertConnections(Me._Pied_BLTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._Pied_BLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._preferencesTableAdapter) Is Nothing) Then
                    Me._preferencesTableAdapter.Connection = CType(revertConnections(Me._preferencesTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._preferencesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._produitTableAdapter) Is Nothing) Then
                    Me._produitTableAdapter.Connection = CType(revertConnections(Me._produitTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._produitTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._Recette_detail_MPTableAdapter) Is Nothing) Then
                    Me._Recette_detail_MPTableAdapter.Connection = CType(revertConnections(Me._Recette_detail_MPTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._Recette_detail_MPTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._recette_produitTableAdapter) Is Nothing) Then
                    Me._recette_produitTableAdapter.Connection = CType(revertConnections(Me._recette_produitTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._recette_produitTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._reglement_clTableAdapter) Is Nothing) Then
                    Me._reglement_clTableAdapter.Connection = CType(revertConnections(Me._reglement_clTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._reglement_clTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._reglement_frTableAdapter) Is Nothing) Then
                    Me._reglement_frTableAdapter.Connection = CType(revertConnections(Me._reglement_frTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._reglement_frTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._unite_mesureTableAdapter) Is Nothing) Then
                    Me._unite_mesureTableAdapter.Connection = CType(revertConnections(Me._unite_mesureTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._unite_mesureTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._utilisateurTableAdapter) Is Nothing) Then
                    Me._utilisateurTableAdapter.Connection = CType(revertConnections(Me._utilisateurTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._utilisateurTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._wilayaTableAdapter) Is Nothing) Then
                    Me._wilayaTableAdapter.Connection = CType(revertConnections(Me._wilayaTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._wilayaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ZoneTableAdapter) Is Nothing) Then
                    Me._ZoneTableAdapter.Connection = CType(revertConnections(Me._ZoneTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._ZoneTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As Global.System.Data.IDbConnection) As Boolean
            If (Not (Me._connection) Is Nothing) Then
                Return true
            End If
            If ((Me.Connection Is Nothing)  _
                        OrElse (inputConnection Is Nothing)) Then
                Return true
            End If
            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, Global.System.StringComparison.Ordinal) Then
                Return true
            End If
            Return false
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
    
End Namespace
