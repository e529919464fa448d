<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Utilisateur_Form
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Renvora2017DataSet As Renvora2017DataSet
    Friend WithEvents UtilisateurBindingSource As BindingSource
    Friend WithEvents UtilisateurTableAdapter As Renvora2017DataSetTableAdapters.utilisateurTableAdapter
    Friend WithEvents TableAdapterManager As Renvora2017DataSetTableAdapters.TableAdapterManager
    Friend WithEvents ClientBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents Nouveau_btn As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents supprimer_btn As ToolStripButton
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents enregistrer_btn As ToolStripButton
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents Label1 As Label
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents SplitContainer3 As SplitContainer
    Friend WithEvents GerantCheckBox As CheckBox
    Friend WithEvents MpTextBox As TextBox
    Friend WithEvents Nom_userTextBox As TextBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents barre_outils As TabPage
    Friend WithEvents Ventes As TabPage
    Friend WithEvents achats As TabPage
    Friend WithEvents stock As TabPage
    Friend WithEvents tresorerie As TabPage
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents cancel_Button As Button
    Friend WithEvents ok_Button As Button
    Friend WithEvents RechTextBox As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Tab_bordCheckBox As CheckBox
    Friend WithEvents Bt12CheckBox As CheckBox
    Friend WithEvents Bt9CheckBox As CheckBox
    Friend WithEvents Bt8CheckBox As CheckBox
    Friend WithEvents Bt6CheckBox As CheckBox
    Friend WithEvents Bt5CheckBox As CheckBox
    Friend WithEvents Bt4CheckBox As CheckBox
    Friend WithEvents Bt3CheckBox As CheckBox
    Friend WithEvents Bt2CheckBox As CheckBox
    Friend WithEvents Bt1CheckBox As CheckBox
    Friend WithEvents Bt7CheckBox As CheckBox
    Friend WithEvents Fichier As TabPage
    Friend WithEvents F4CheckBox As CheckBox
    Friend WithEvents F3CheckBox As CheckBox
    Friend WithEvents F2CheckBox As CheckBox
    Friend WithEvents F1CheckBox As CheckBox
    Friend WithEvents f6CheckBox As CheckBox
    Friend WithEvents f5CheckBox As CheckBox
    Friend WithEvents V12CheckBox As CheckBox
    Friend WithEvents V11CheckBox As CheckBox
    Friend WithEvents V10CheckBox As CheckBox
    Friend WithEvents V9CheckBox As CheckBox
    Friend WithEvents V8CheckBox As CheckBox
    Friend WithEvents V7CheckBox As CheckBox
    Friend WithEvents V6CheckBox As CheckBox
    Friend WithEvents V5CheckBox As CheckBox
    Friend WithEvents V4CheckBox As CheckBox
    Friend WithEvents V3CheckBox As CheckBox
    Friend WithEvents V2CheckBox As CheckBox
    Friend WithEvents V1CheckBox As CheckBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents A6CheckBox As CheckBox
    Friend WithEvents A5CheckBox As CheckBox
    Friend WithEvents A4CheckBox As CheckBox
    Friend WithEvents A3CheckBox As CheckBox
    Friend WithEvents A2CheckBox As CheckBox
    Friend WithEvents A1CheckBox As CheckBox
    Friend WithEvents E6CheckBox As CheckBox
    Friend WithEvents E5CheckBox As CheckBox
    Friend WithEvents E3CheckBox As CheckBox
    Friend WithEvents E2CheckBox As CheckBox
    Friend WithEvents E1CheckBox As CheckBox
    Friend WithEvents T8CheckBox As CheckBox
    Friend WithEvents T7CheckBox As CheckBox
    Friend WithEvents T6CheckBox As CheckBox
    Friend WithEvents T5CheckBox As CheckBox
    Friend WithEvents T4CheckBox As CheckBox
    Friend WithEvents T3CheckBox As CheckBox
    Friend WithEvents T2CheckBox As CheckBox
    Friend WithEvents T1CheckBox As CheckBox
    Friend WithEvents donnee As TabPage
    Friend WithEvents D13CheckBox As CheckBox
    Friend WithEvents D12CheckBox As CheckBox
    Friend WithEvents D11CheckBox As CheckBox
    Friend WithEvents D9CheckBox As CheckBox
    Friend WithEvents D8CheckBox As CheckBox
    Friend WithEvents D7CheckBox As CheckBox
    Friend WithEvents D6CheckBox As CheckBox
    Friend WithEvents D5CheckBox As CheckBox
    Friend WithEvents D4CheckBox As CheckBox
    Friend WithEvents D3CheckBox As CheckBox
    Friend WithEvents D1CheckBox As CheckBox
    Friend WithEvents statistiques As TabPage
    Friend WithEvents ST7CheckBox As CheckBox
    Friend WithEvents ST6CheckBox As CheckBox
    Friend WithEvents ST5CheckBox As CheckBox
    Friend WithEvents ST4CheckBox As CheckBox
    Friend WithEvents ST3CheckBox As CheckBox
    Friend WithEvents ST2CheckBox As CheckBox
    Friend WithEvents ST1CheckBox As CheckBox
    Friend WithEvents modifier_bonCheckBox As CheckBox
    Friend WithEvents Supprimer_BonCheckBox As CheckBox
    Friend WithEvents A7CheckBox As CheckBox
    Friend WithEvents CheckBox7 As CheckBox
    Friend WithEvents v14 As CheckBox
    Friend WithEvents f7CheckBox As CheckBox
    Friend WithEvents st10checkbox As CheckBox
    Friend WithEvents st9checkbox As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents A8 As CheckBox
    Friend WithEvents aff_mp_CheckBox As CheckBox
    Friend WithEvents st8CheckBox As CheckBox
    Friend WithEvents st11checkbox As CheckBox
    Friend WithEvents DataSet_tiers As DataSet_tiers
    Friend WithEvents TableAdapterManager1 As DataSet_tiersTableAdapters.TableAdapterManager
    Friend WithEvents aaa As CheckBox
    Friend WithEvents bbb As CheckBox
    Friend WithEvents ccc As CheckBox
End Class
