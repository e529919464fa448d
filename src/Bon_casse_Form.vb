' Windows Forms form whose designer-generated half declares the grids, text boxes, toolbar items,
' binding sources and table adapters it uses, split across two typed DataSets that each have their
' own TableAdapterManager. The constructor runs InitializeComponent before anything else, and
' Dispose releases the components container before handing off to the base Form. Because the
' fields are declared WithEvents, any method elsewhere in the class with a Handles clause is
' attached to these objects. Two private fields at the end hold state that the class's other
' partial parts share.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Bon_casse_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first, because the WithEvents fields below stay Nothing until
    ''' it assigns them, so code that touches a control belongs after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Form still releases its window handle and child
        ' controls even if disposing the container throws.
        Try
            ' disposing is False when the call comes from the finalizer, and then other managed
            ' objects must not be touched; components stays Nothing when no component was ever
            ' added to the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The disposing flag is passed on unchanged, so the base class makes the same
            ' managed-or-not choice.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents supp_lignes_Button As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Reassigning a WithEvents field detaches Handles-based handlers from the old object and
    ''' attaches them to the new one, so swapping this DataSet at run time keeps its event handlers
    ''' working.
    ''' </summary>
    Friend WithEvents Renvora2017DataSet As IxroRa.Renvora2017DataSet
    Friend WithEvents Mouvements_DetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mouvements_DetailTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.Mouvements_DetailTableAdapter
    ''' <summary>
    ''' Each typed DataSet gets its own generated TableAdapterManager, and a manager only
    ''' coordinates adapters from its own DataSet. That is why there is one manager for
    ''' Renvora2017DataSet and another for DataSet_tiers.
    ''' </summary>
    Friend WithEvents TableAdapterManager As IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager
    ''' <summary>
    ''' The second typed DataSet has its adapters coordinated by TableAdapterManager1, not by
    ''' TableAdapterManager.
    ''' </summary>
    Friend WithEvents DataSet_tiers As IxroRa.DataSet_tiers
    Friend WithEvents Etat_Stock_PFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Etat_Stock_PFTableAdapter As IxroRa.DataSet_tiersTableAdapters.Etat_Stock_PFTableAdapter
    ''' <summary>
    ''' This manager can only update tables of DataSet_tiers.
    ''' </summary>
    Friend WithEvents TableAdapterManager1 As IxroRa.DataSet_tiersTableAdapters.TableAdapterManager
    Friend WithEvents Mouvement_toatl_busBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mouvement_toatl_busTableAdapter As IxroRa.DataSet_tiersTableAdapters.Mouvement_toatl_busTableAdapter
    Friend WithEvents Dernier_bonBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Dernier_bonTableAdapter As IxroRa.DataSet_tiersTableAdapters.dernier_bonTableAdapter
    Friend WithEvents ProduitDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Mouvements_DetailDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents FamilleProduitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Famille_produitTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.famille_produitTableAdapter
    Friend WithEvents MagasinsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MagasinsTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.magasinsTableAdapter
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents SplitContainer8 As System.Windows.Forms.SplitContainer
    Friend WithEvents MouvementsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RechDateMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents RechNBonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Mouvements_TotalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mouvements_TotalTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.Mouvements_TotalTableAdapter
    Friend WithEvents Mouvements_TousBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mouvements_TousTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.Mouvements_TousTableAdapter
    Friend WithEvents MouvementsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MouvementsTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.MouvementsTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ImputationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImputationTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.ImputationTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This grid column is a combo box column, not a text column, so its cell values are chosen
    ''' from a list instead of typed.
    ''' </summary>
    Friend WithEvents idf_imp As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents RefprodDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibelleprodDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantiteenstockDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "Declaration"
    ''' <summary>
    ''' Dim at class scope makes this field Private, so only this class, in any of its partial
    ''' files, can read or change it.
    ''' </summary>
    Dim pdoc As String
    ''' <summary>
    ''' This flag starts False for every new form instance, and any code that tests it before
    ''' setting it sees False.
    ''' </summary>
    Dim ok_combo As Boolean = False

#End Region
End Class
