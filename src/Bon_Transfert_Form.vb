' Declares the designer-held parts of a Windows Forms form: typed table adapters and binding
' sources from two typed datasets, Renvora2017DataSet and DataSet_tiers, along with the grids,
' masked and plain text boxes, labels, a combo box, a button and toolstrip items. Every control
' and adapter is declared WithEvents, so handlers in other parts of this partial class can attach
' to them through Handles clauses. The constructor calls InitializeComponent, and the control
' fields stay Nothing until that call fills them. Dispose frees the components container before
' passing control to the base form.
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Bon_Transfert_Form
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even when disposing the container throws, so
        ' the base form still releases its own resources.
        Try
            ' disposing is False on the finalizer path, where other managed objects must not be
            ' touched. The Nothing check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call runs on both paths, with either value of disposing.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The adapters typed under Renvora2017DataSetTableAdapters and those under
    ''' DataSet_tiersTableAdapters belong to two separate typed datasets, each with its own
    ''' generated manager, so they cannot share one manager.
    ''' </summary>
    Friend WithEvents MouvementsTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.MouvementsTableAdapter
    ''' <summary>
    ''' The generated manager only coordinates the table adapters of Renvora2017DataSet. Tables in
    ''' DataSet_tiers need TableAdapterManager1.
    ''' </summary>
    Friend WithEvents TableAdapterManager As IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Mouvements_DetailTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.Mouvements_DetailTableAdapter
    Friend WithEvents Mouvements_DetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_tiers As IxroRa.DataSet_tiers
    Friend WithEvents TableAdapterManager1 As IxroRa.DataSet_tiersTableAdapters.TableAdapterManager
    Friend WithEvents Mouvement_toatl_busBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mouvement_toatl_busTableAdapter As IxroRa.DataSet_tiersTableAdapters.Mouvement_toatl_busTableAdapter
    Friend WithEvents Dernier_bonBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Dernier_bonTableAdapter As IxroRa.DataSet_tiersTableAdapters.dernier_bonTableAdapter
    Friend WithEvents MVT_detailDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Famille_produitTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.famille_produitTableAdapter
    Friend WithEvents FamilleProduitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MagasinsTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.magasinsTableAdapter
    Friend WithEvents MagasinsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SplitContainer8 As System.Windows.Forms.SplitContainer
    Friend WithEvents MouvementsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RechDateMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents RechNBonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents FournisseurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FournisseurTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.fournisseurTableAdapter
    Friend WithEvents ImputationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImputationTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.ImputationTableAdapter
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' As a combo box column, idf_four shows each cell's value through a list of choices rather
    ''' than as free text.
    ''' </summary>
    Friend WithEvents idf_four As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProduitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProduitTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.produitTableAdapter
    Friend WithEvents ExerciceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExerciceTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.ExerciceTableAdapter
    Friend WithEvents EtatstockTousproduitssansParamBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Etat_stock_Tous_produits_sansParamTableAdapter As IxroRa.DataSet_tiersTableAdapters.Etat_stock_Tous_produits_sansParamTableAdapter
    Friend WithEvents RefprodDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibelleprodDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantiteenstockDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite its name, this field is declared as a DataGridViewComboBoxColumn, not a text box
    ''' column, so code that casts it or its cells must expect combo box types.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prix_achat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents taux_tva As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' prix_achat, taux_tva and sous_total are plain text box columns, so their cells allow direct
    ''' typing unless the column is set read-only.
    ''' </summary>
    Friend WithEvents sous_total As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' A bare Dim at class level is Private, so pdoc is visible only inside this partial class. It
    ''' starts as Nothing until some code assigns it.
    ''' </summary>
    Dim pdoc As String
    ''' <summary>
    ''' ok_combo is also Private. Its initializer runs inside New, before InitializeComponent, so it
    ''' is False on each new instance while the controls are being built.
    ''' </summary>
    Dim ok_combo As Boolean = False

    ''' <summary>
    ''' Field initializers such as the one for ok_combo run at the start of this constructor, before
    ''' the InitializeComponent call. Code that touches the controls must therefore run after that
    ''' call returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
