' Declares the controls, data components and state fields of one part of a partial Windows Forms
' class, which other parts of the class wire up and drive. Data reaches the form through typed
' table adapters drawn from four dataset namespaces, each set beside a BindingSource or a grid
' that shows its rows. Option Explicit On makes every variable in the file need a declaration, so
' a misspelt field name fails to compile instead of creating a new variable.
Option Explicit On
Imports IxroRa.Renvora2017DataSet
Imports IxroRa.Renvora2017DataSetTableAdapters
Imports IxroRa.DataSet_Divers
Imports IxroRa.DataSet_DiversTableAdapters
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Bon_de_Livraison_Form
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets handlers in other parts of this partial class attach through Handles
    ''' clauses, and lets other code in the same assembly reach the control.
    ''' </summary>
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel7 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Rech_textBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Liste_BL_1BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' This adapter comes from the DataSet_Divers adapters namespace, which is imported above, yet
    ''' it is still named in full, as the designer does.
    ''' </summary>
    Friend WithEvents Liste_BL_1TableAdapter As IxroRa.DataSet_DiversTableAdapters.liste_BL_1TableAdapter
    Friend WithEvents MouvementsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripLabel8 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel9 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents actualiser As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents testCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MouvementsBindingSource1 As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' DataSet_tiersTableAdapters is not among the imports, so this type must stay fully qualified
    ''' or the declaration will not resolve.
    ''' </summary>
    Friend WithEvents MouvementsTableAdapter1 As IxroRa.DataSet_tiersTableAdapters.MouvementsTableAdapter
    Friend WithEvents identif_chauffeur As System.Windows.Forms.PictureBox
    Friend WithEvents PreferencesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PreferencesTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ProduitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProduitTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.produitTableAdapter
    Friend WithEvents Etat_des_creancesBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Tresorerie_DataSetTableAdapters is likewise not imported, so renaming or moving that dataset
    ''' breaks this line unless the qualified name changes with it.
    ''' </summary>
    Friend WithEvents Etat_des_creancesTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.Etat_des_creancesTableAdapter
    Friend WithEvents ExerciceBindingSource As BindingSource
    Friend WithEvents ExerciceTableAdapter As Renvora2017DataSetTableAdapters.ExerciceTableAdapter
    Friend WithEvents ToolStripLabel10 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel11 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Rech_1 As System.Windows.Forms.ToolStripTextBox
    ''' <summary>
    ''' These typed columns are held as fields so code can refer to a column directly instead of
    ''' looking it up by name or index.
    ''' </summary>
    Friend WithEvents NumBonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatebonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomclientDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalventeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotregDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResteareglerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RefprodDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibelleprodDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantiteenstockDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A combo box column lets a cell hold only a value picked from its list, unlike the text box
    ''' columns around it.
    ''' </summary>
    Friend WithEvents idf_prod As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents montant_ht As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' These fields are not designer controls; Boolean fields start as False and the Integer starts
    ''' at 0 until code sets them.
    ''' </summary>
    Private pdoc As String
    Private ok_combo As Boolean
    ''' <summary>
    ''' Only test is Public, so code outside the form can read or set it, while the other flags stay
    ''' private to this class.
    ''' </summary>
    Public test As Boolean
    ''' <summary>
    ''' Dim at class level declares a Private field, the same access as the fields declared with
    ''' Private.
    ''' </summary>
    Dim var As Boolean
    Private leger As Boolean
    Dim pos_produit As Integer 'memoire pour reaffichage onglet produit apres ajout produit
    Private youba As Boolean

End Class
