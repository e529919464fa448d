' Designer-side half of a Windows Forms form. It declares the form's data components (typed table
' adapters, adapter managers and BindingSource objects from three datasets) and its search,
' layout, navigation and grid-column controls, all as fields that the rest of the partial class
' reaches by name. The constructor builds them through InitializeComponent. Dispose releases the
' component container before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Inventaire_Demarrage_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent should stay the first call, because the control fields are Nothing until
    ''' it assigns them and any earlier use would fail.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing a component throws, so the base
        ' form still releases its own resources.
        Try
            ' The container is disposed only on an explicit Dispose call (disposing True), not
            ' during finalization. The Nothing check covers a form whose container was never
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with a Handles clause attach to these components' events.
    ''' </summary>
    Friend WithEvents Mouvement_toatl_busTableAdapter As DataSet_tiersTableAdapters.Mouvement_toatl_busTableAdapter
    Friend WithEvents TableAdapterManager1 As DataSet_tiersTableAdapters.TableAdapterManager
    Friend WithEvents SplitContainer8 As System.Windows.Forms.SplitContainer
    Friend WithEvents Rech As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Un_utilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Un_utilisateurTableAdapter As DataSet_tiersTableAdapters.un_utilisateurTableAdapter
    Friend WithEvents UnitemesureBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Unite_mesureTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.unite_mesureTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A combo-box column makes its cells offer a list of choices rather than free text.
    ''' DataGridViewTextBoxColumn7 further down is also a combo column despite its name.
    ''' </summary>
    Friend WithEvents idf_um As DataGridViewComboBoxColumn
    Friend WithEvents ExerciceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExerciceTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.ExerciceTableAdapter
    Friend WithEvents DataSet_Divers As DataSet_Divers
    Friend WithEvents MVT_INVBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MVT_INVTableAdapter As DataSet_DiversTableAdapters.MVT_INVTableAdapter
    Friend WithEvents TableAdapterManager2 As DataSet_DiversTableAdapters.TableAdapterManager
    Friend WithEvents PreferencesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PreferencesTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter
    Friend WithEvents RechTextBox2 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents BindingNavigator2 As BindingNavigator
    Friend WithEvents BindingNavigatorCountItem1 As ToolStripLabel
    Friend WithEvents ToolStripLabel2 As ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem1 As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As ToolStripSeparator
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents sous_total As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Private per-form state shared by the rest of the partial class. ok_combo starts explicitly
    ''' as False.
    ''' </summary>
    Private pos_produit As Integer
    Private pdoc As String
    Private ok_combo As Boolean = False
End Class
