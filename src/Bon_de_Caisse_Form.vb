' Holds the designer-managed half of Bon_de_Caisse_Form: the control fields it lays out, its
' disposal and its constructor. The controls include a tab control with two pages, nested split
' containers, three binding navigators, text boxes for the voucher number and for discount and
' total amounts, a masked date field, and grid columns for product rows. Two binding sources pair
' with typed table adapters, one for the preferences table and one for Detail_BL, so bound
' controls can reach those rows. The constructor must run InitializeComponent before anything
' touches the controls, and Dispose releases the components container before the base form cleans
' up.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Bon_de_Caisse_Form
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure base disposal still runs even if disposing the component
        ' container throws.
        Try
            ' Components are released only on an explicit Dispose call, where disposing is True,
            ' and not during finalization. The null check covers a form whose designer code never
            ' created the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing the same flag lets Form do its own cleanup on both the explicit path and the
            ' finalizer path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in this class bind to these controls. Assigning a
    ''' new object to one of these fields moves the attached handlers to that new object.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents BindingNavigator3 As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' Each navigator has its own count label, position box and move buttons, so moving one does
    ''' not move the others unless they share a binding source.
    ''' </summary>
    Friend WithEvents BindingNavigator2 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' A MaskedTextBox limits typed input to its mask. Its Text can still contain literal and
    ''' prompt characters, depending on the mask format settings, so any code that parses the date
    ''' has to allow for that.
    ''' </summary>
    Friend WithEvents Date_BonMaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Num_BonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer5 As System.Windows.Forms.SplitContainer
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' remise_bontextbox, total_ventetextbox and remise_produitTextBox are plain TextBoxes, so
    ''' amounts read from them arrive as strings and must be parsed before any arithmetic.
    ''' </summary>
    Friend WithEvents remise_bontextbox As System.Windows.Forms.TextBox
    Friend WithEvents total_ventetextbox As System.Windows.Forms.TextBox
    Friend WithEvents remise_produitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Nouveau_Button As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Imp_BC As System.Windows.Forms.Button
    Friend WithEvents Valider_Button As System.Windows.Forms.Button
    Friend WithEvents Modifier_Button As System.Windows.Forms.Button
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RechTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer6 As System.Windows.Forms.SplitContainer
    Friend WithEvents Button_Inserer As System.Windows.Forms.Button
    Friend WithEvents SplitContainer7 As System.Windows.Forms.SplitContainer
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents sauv_lignes_Button As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PreferencesBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' PreferencesBindingSource and PreferencesTableAdapter work as a pair. The adapter moves rows
    ''' between the database and the typed Renvora2017DataSet, and the binding source exposes those
    ''' rows, with a current position, to bound controls.
    ''' </summary>
    Friend WithEvents PreferencesTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Detail_BLBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Detail_BLTableAdapter comes from the separate DataSet_Divers typed dataset, so its rows live
    ''' in a different dataset from the preferences rows.
    ''' </summary>
    Friend WithEvents Detail_BLTableAdapter As IxroRa.DataSet_DiversTableAdapters.Detail_BLTableAdapter
    Friend WithEvents RefprodDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibelleprodDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantiteenstockDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' idf_prod is a combo column. Each cell offers choices from the column's own data source and
    ''' stores the selected value in the row it is bound to.
    ''' </summary>
    Friend WithEvents idf_prod As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents montant_ht As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' pdoc starts as Nothing and pos_produit starts at 0 until code in this class assigns them.
    ''' </summary>
    Dim pdoc As String
    ''' <summary>
    ''' ok_combo starts False, so any check against it fails until code in this class sets it.
    ''' </summary>
    Dim ok_combo As Boolean = False
    Dim pos_produit As Integer
    ''' <summary>
    ''' test is Public and starts False, so code holding a reference to this form can read or set it
    ''' from outside.
    ''' </summary>
    Public test As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run first. Until it does, the control fields above are still
    ''' Nothing, and any access to them would throw a NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
