' Declares a Windows Forms screen as a set of Friend WithEvents fields: typed table adapters from
' two datasets (Renvora2017DataSet and DataSet_tiers), mostly paired with BindingSource fields,
' plus grids, search boxes, labels, toolbar items and grid columns. The constructor fills these
' fields through InitializeComponent, and Dispose releases the shared components container before
' handing off to the base form. Because the fields are WithEvents, any Handles clauses tied to
' them attach only when a field is assigned and detach when it is reassigned.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Bon_sortie_Form
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MouvementsTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.MouvementsTableAdapter
    ''' <summary>
    ''' TableAdapterManager is typed for the Renvora2017DataSet adapters, while TableAdapterManager1
    ''' below is typed for the DataSet_tiers adapters, so an adapter cannot be moved from one
    ''' manager to the other without changing types.
    ''' </summary>
    Friend WithEvents TableAdapterManager As IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Mouvements_DetailTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.Mouvements_DetailTableAdapter
    Friend WithEvents Mouvements_DetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_tiers As IxroRa.DataSet_tiers
    Friend WithEvents TableAdapterManager1 As IxroRa.DataSet_tiersTableAdapters.TableAdapterManager
    Friend WithEvents Etat_Stock_MFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Etat_Stock_MFTableAdapter As IxroRa.DataSet_tiersTableAdapters.Etat_Stock_MFTableAdapter
    Friend WithEvents Mouvement_toatl_busBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mouvement_toatl_busTableAdapter As IxroRa.DataSet_tiersTableAdapters.Mouvement_toatl_busTableAdapter
    Friend WithEvents Dernier_bonBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Dernier_bonTableAdapter As IxroRa.DataSet_tiersTableAdapters.dernier_bonTableAdapter
    Friend WithEvents MVT_detailDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Famille_produitTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.famille_produitTableAdapter
    Friend WithEvents FamilleProduitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MagasinsTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.magasinsTableAdapter
    Friend WithEvents MagasinsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SplitContainer8 As SplitContainer
    Friend WithEvents MouvementsDataGridView As DataGridView
    Friend WithEvents RechDateMaskedTextBox As MaskedTextBox
    Friend WithEvents RechNBonTextBox As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents FournisseurBindingSource As BindingSource
    ''' <summary>
    ''' This table adapter namespace is written relative to IxroRa, so it resolves only while
    ''' this class stays inside that namespace.
    ''' </summary>
    Friend WithEvents FournisseurTableAdapter As Renvora2017DataSetTableAdapters.fournisseurTableAdapter
    Friend WithEvents ImputationBindingSource As BindingSource
    ''' <summary>
    ''' Written relative to IxroRa in the same way as the supplier adapter above.
    ''' </summary>
    Friend WithEvents ImputationTableAdapter As Renvora2017DataSetTableAdapters.ImputationTableAdapter
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents idf_four As DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As DataGridViewTextBoxColumn
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProduitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProduitTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.produitTableAdapter
    Friend WithEvents ExerciceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExerciceTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.ExerciceTableAdapter
    Friend WithEvents PreferencesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PreferencesTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter
    Friend WithEvents ToolStripLabel6 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel7 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents rech_1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents RefprodDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LibelleprodDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents QuantiteenstockDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Despite its name this column is a DataGridViewComboBoxColumn, so code that casts it or its
    ''' cells to text-box column types fails at run time.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents prix_achat As DataGridViewTextBoxColumn
    Friend WithEvents taux_tva As DataGridViewTextBoxColumn
    Friend WithEvents sous_total As DataGridViewTextBoxColumn
    Friend WithEvents Label7 As Label
    Friend WithEvents Label10 As Label

    Private pdoc As String
    Private ok_combo As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run before any field here is touched, since every WithEvents field
    ''' stays Nothing until it is assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The debugger steps over this method instead of stopping inside it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base cleanup run even if disposing the components container
        ' throws.
        Try
            ' Managed members are released only on an explicit Dispose; when disposing is False,
            ' they are left alone. A Nothing container means nothing was added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs for both values of disposing, so base Form cleanup always happens whatever the
            ' outcome above.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
