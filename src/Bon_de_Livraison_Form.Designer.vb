Partial Class Bon_de_Livraison_Form
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Etat_Stock_PFTableAdapter = New DataSet_tiersTableAdapters.Etat_Stock_PFTableAdapter()
        Me.Mouvements_DetailDataGridView = New System.Windows.Forms.DataGridView()
        Me.Famille_produitTableAdapter = New Renvora2017DataSetTableAdapters.famille_produitTableAdapter()
        Me.FamilleProduitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MagasinsTableAdapter = New Renvora2017DataSetTableAdapters.magasinsTableAdapter()
        Me.MagasinsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.remise_bontextbox = New System.Windows.Forms.TextBox()
        Me.total_ventetextbox = New System.Windows.Forms.TextBox()
        Me.remise_produitTextBox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Dernier_bonBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dernier_bonTableAdapter = New DataSet_tiersTableAdapters.dernier_bonTableAdapter()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.BindingNavigator3 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.SplitContainer8 = New System.Windows.Forms.SplitContainer()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RechNBonTextBox = New System.Windows.Forms.TextBox()
        Me.ClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClientTableAdapter = New Renvora2017DataSetTableAdapters.clientTableAdapter()
        Me.DataSet_Divers = New IxroRa.DataSet_Divers()
        Me.MouvementsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MouvementsTableAdapter = New IxroRa.DataSet_DiversTableAdapters.MouvementsTableAdapter()
        Me.TableAdapterManager2 = New IxroRa.DataSet_DiversTableAdapters.TableAdapterManager()
        Me.Reglmt_cli_Button = New System.Windows.Forms.Button()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.Tresorerie_DataSet = New IxroRa.Tresorerie_DataSet()
        Me.TableAdapterManager3 = New IxroRa.Tresorerie_DataSetTableAdapters.TableAdapterManager()
        Me.choix_cc_Button = New System.Windows.Forms.Button()
        Me.Detail_BLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Detail_BLTableAdapter = New IxroRa.DataSet_DiversTableAdapters.Detail_BLTableAdapter()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Commandes_depasseesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Commandes_depasseesTableAdapter = New IxroRa.DataSet_DiversTableAdapters.commandes_depasseesTableAdapter()
        Me.Un_utilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Un_utilisateurTableAdapter = New IxroRa.DataSet_tiersTableAdapters.un_utilisateurTableAdapter()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmd2 = New System.Windows.Forms.MaskedTextBox()
        Me.cmd1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.Date_BonMaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.Num_BonTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Imp_BL = New System.Windows.Forms.Button()
        Me.Modifier_Button = New System.Windows.Forms.Button()
        Me.Valider_Button = New System.Windows.Forms.Button()
        Me.Nouveau_Button = New System.Windows.Forms.Button()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RechTextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer()
        Me.ProduitDataGridView = New System.Windows.Forms.DataGridView()
        Me.Button_Inserer = New System.Windows.Forms.Button()
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.sauv_lignes_Button = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.supp_lignes_Button = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
        Me.TableAdapterManager = New IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager()
        Me.Mouvements_DetailTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.Mouvements_DetailTableAdapter()
        Me.Mouvements_DetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_tiers = New IxroRa.DataSet_tiers()
        Me.Un_clientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Un_clientTableAdapter = New IxroRa.DataSet_tiersTableAdapters.Un_clientTableAdapter()
        Me.TableAdapterManager1 = New IxroRa.DataSet_tiersTableAdapters.TableAdapterManager()
        Me.Mouvement_toatl_busBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Mouvement_toatl_busTableAdapter = New IxroRa.DataSet_tiersTableAdapters.Mouvement_toatl_busTableAdapter()
        Me.Etat_Stock_PFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel7 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.Rech_textBox2 = New System.Windows.Forms.TextBox()
        Me.Liste_BL_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Liste_BL_1TableAdapter = New IxroRa.DataSet_DiversTableAdapters.liste_BL_1TableAdapter()
        Me.MouvementsDataGridView = New System.Windows.Forms.DataGridView()
        Me.ToolStripLabel8 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel9 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.actualiser = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.testCheckBox = New System.Windows.Forms.CheckBox()
        Me.MouvementsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MouvementsTableAdapter1 = New IxroRa.DataSet_tiersTableAdapters.MouvementsTableAdapter()
        Me.identif_chauffeur = New System.Windows.Forms.PictureBox()
        Me.PreferencesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PreferencesTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ProduitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProduitTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.produitTableAdapter()
        Me.Etat_des_creancesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Etat_des_creancesTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.Etat_des_creancesTableAdapter()
        Me.ExerciceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExerciceTableAdapter = New Renvora2017DataSetTableAdapters.ExerciceTableAdapter()
        Me.ToolStripLabel10 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel11 = New System.Windows.Forms.ToolStripLabel()
        Me.Rech_1 = New System.Windows.Forms.ToolStripTextBox()
        Me.NumBonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatebonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomclientDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalventeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotregDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResteareglerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RefprodDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibelleprodDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantiteenstockDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.idf_prod = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.montant_ht = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Mouvements_DetailDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilleProduitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MagasinsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dernier_bonBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.BindingNavigator3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.SplitContainer8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer8.Panel1.SuspendLayout()
        Me.SplitContainer8.Panel2.SuspendLayout()
        Me.SplitContainer8.SuspendLayout()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Divers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MouvementsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Detail_BLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Commandes_depasseesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Un_utilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        CType(Me.ProduitDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mouvements_DetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Un_clientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mouvement_toatl_busBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_Stock_PFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Liste_BL_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MouvementsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MouvementsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.identif_chauffeur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PreferencesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProduitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_des_creancesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExerciceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1354, 661)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1346, 632)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "       Vue Liste       "
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.TabPage1.Controls.Add(Me.SplitContainer8)
        Me.TabPage1.Controls.Add(Me.BindingNavigator3)
        '
        'BindingNavigator3
        '
        Me.BindingNavigator3.AddNewItem = Nothing
        Me.BindingNavigator3.BindingSource = Me.Liste_BL_1BindingSource
        Me.BindingNavigator3.CountItem = Me.ToolStripLabel3
        Me.BindingNavigator3.CountItemFormat = "/ {0}"
        Me.BindingNavigator3.DeleteItem = Nothing
        Me.BindingNavigator3.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigator3.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator3.MoveFirstItem = Me.ToolStripButton1
        Me.BindingNavigator3.MoveLastItem = Me.ToolStripButton4
        Me.BindingNavigator3.MoveNextItem = Me.ToolStripButton3
        Me.BindingNavigator3.MovePreviousItem = Me.ToolStripButton2
        Me.BindingNavigator3.Name = "BindingNavigator3"
        Me.BindingNavigator3.PositionItem = Me.ToolStripTextBox1
        Me.BindingNavigator3.Size = New System.Drawing.Size(400, 25)
        Me.BindingNavigator3.TabIndex = 0
        Me.BindingNavigator3.Text = "BindingNavigator3"
        Me.BindingNavigator3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel4, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator3, Me.ToolStripTextBox1, Me.ToolStripLabel3, Me.ToolStripSeparator4, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripLabel5, Me.ToolStripSeparator6, Me.ToolStripButton5, Me.ToolStripSeparator7, Me.ToolStripButton6, Me.ToolStripSeparator8, Me.ToolStripButton7, Me.ToolStripSeparator9, Me.ToolStripLabel6, Me.ToolStripSeparator10, Me.actualiser, Me.ToolStripSeparator11, Me.ToolStripLabel7, Me.ToolStripLabel8, Me.ToolStripSeparator12, Me.ToolStripLabel9, Me.ToolStripSeparator13})
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Text = "<<"
        Me.ToolStripButton1.ToolTipText = "Placer en premier"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Text = "<"
        Me.ToolStripButton2.ToolTipText = "Déplacer vers le haut"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(40, 23)
        Me.ToolStripTextBox1.Text = "0"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(30, 22)
        Me.ToolStripLabel3.Text = "/ {0}"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Text = ">"
        Me.ToolStripButton3.ToolTipText = "Déplacer vers le bas"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Text = ">>"
        Me.ToolStripButton4.ToolTipText = "Placer en dernier"
        '
        'SplitContainer8
        '
        Me.SplitContainer8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer8.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer8.Name = "SplitContainer8"
        Me.SplitContainer8.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer8.Panel1
        '
        Me.SplitContainer8.Panel1.Controls.Add(Me.MouvementsDataGridView)
        '
        'SplitContainer8.Panel2
        '
        Me.SplitContainer8.Panel2.Controls.Add(Me.Label14)
        Me.SplitContainer8.Panel2.Controls.Add(Me.RechNBonTextBox)
        Me.SplitContainer8.Panel2.Controls.Add(Me.Label15)
        Me.SplitContainer8.Panel2.Controls.Add(Me.Rech_textBox2)
        Me.SplitContainer8.Panel2.Controls.Add(Me.testCheckBox)
        Me.SplitContainer8.Size = New System.Drawing.Size(1340, 601)
        Me.SplitContainer8.SplitterDistance = 540
        Me.SplitContainer8.TabIndex = 0
        '
        'MouvementsDataGridView
        '
        Me.MouvementsDataGridView.AllowUserToAddRows = False
        Me.MouvementsDataGridView.AllowUserToDeleteRows = False
        Me.MouvementsDataGridView.AutoGenerateColumns = False
        Me.MouvementsDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.MouvementsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MouvementsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumBonDataGridViewTextBoxColumn, Me.DatebonDataGridViewTextBoxColumn, Me.NomclientDataGridViewTextBoxColumn, Me.TotalventeDataGridViewTextBoxColumn, Me.TotregDataGridViewTextBoxColumn, Me.ResteareglerDataGridViewTextBoxColumn})
        Me.MouvementsDataGridView.DataSource = Me.Liste_BL_1BindingSource
        Me.MouvementsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MouvementsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.MouvementsDataGridView.Name = "MouvementsDataGridView"
        Me.MouvementsDataGridView.ReadOnly = True
        Me.MouvementsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MouvementsDataGridView.Size = New System.Drawing.Size(400, 300)
        Me.MouvementsDataGridView.TabIndex = 0
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MouvementsDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1346, 632)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "    Ajouter/Modifier    "
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.TabPage2.Controls.Add(Me.SplitContainer1)
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer4)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1340, 626)
        Me.SplitContainer1.SplitterDistance = 160
        Me.SplitContainer1.TabIndex = 0
        '
        'SplitContainer4
        '
        Me.SplitContainer4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.IsSplitterFixed = True
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.BindingNavigator2)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Label4)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Num_BonTextBox)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Date_BonMaskedTextBox1)
        Me.SplitContainer4.Panel1.Controls.Add(Me.PictureBox1)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Label8)
        Me.SplitContainer4.Panel1.Controls.Add(Me.cmd1)
        Me.SplitContainer4.Panel1.Controls.Add(Me.cmd2)
        Me.SplitContainer4.Panel1.Controls.Add(Me.choix_cc_Button)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Label17)
        Me.SplitContainer4.Panel1.Controls.Add(Me.TextBox2)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Label16)
        Me.SplitContainer4.Panel1.Controls.Add(Me.identif_chauffeur)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.SplitContainer5)
        Me.SplitContainer4.Size = New System.Drawing.Size(1340, 160)
        Me.SplitContainer4.SplitterDistance = 404
        Me.SplitContainer4.TabIndex = 0
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.AddNewItem = Nothing
        Me.BindingNavigator2.BindingSource = Me.MouvementsBindingSource
        Me.BindingNavigator2.CountItem = Me.BindingNavigatorCountItem1
        Me.BindingNavigator2.CountItemFormat = "/ {0}"
        Me.BindingNavigator2.DeleteItem = Nothing
        Me.BindingNavigator2.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigator2.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator2.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigator2.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigator2.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.BindingNavigator2.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.PositionItem = Me.BindingNavigatorPositionItem1
        Me.BindingNavigator2.Size = New System.Drawing.Size(400, 25)
        Me.BindingNavigator2.TabIndex = 0
        Me.BindingNavigator2.Text = "BindingNavigator2"
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1})
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.Text = "<<"
        Me.BindingNavigatorMoveFirstItem1.ToolTipText = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.Text = "<"
        Me.BindingNavigatorMovePreviousItem1.ToolTipText = "Déplacer vers le haut"
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(40, 23)
        Me.BindingNavigatorPositionItem1.Text = "0"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(30, 22)
        Me.BindingNavigatorCountItem1.Text = "/ {0}"
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.Text = ">"
        Me.BindingNavigatorMoveNextItem1.ToolTipText = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.Text = ">>"
        Me.BindingNavigatorMoveLastItem1.ToolTipText = "Placer en dernier"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Text = "Bon :"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "N° Bon :"
        '
        'Num_BonTextBox
        '
        Me.Num_BonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MouvementsBindingSource, "num_Bon", True))
        Me.Num_BonTextBox.Location = New System.Drawing.Point(90, 35)
        Me.Num_BonTextBox.Name = "Num_BonTextBox"
        Me.Num_BonTextBox.ReadOnly = True
        Me.Num_BonTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(200, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Date :"
        '
        'Date_BonMaskedTextBox1
        '
        Me.Date_BonMaskedTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MouvementsBindingSource, "date_bon", True))
        Me.Date_BonMaskedTextBox1.Location = New System.Drawing.Point(245, 35)
        Me.Date_BonMaskedTextBox1.Mask = "00/00/0000"
        Me.Date_BonMaskedTextBox1.Name = "Date_BonMaskedTextBox1"
        Me.Date_BonMaskedTextBox1.Size = New System.Drawing.Size(80, 20)
        Me.Date_BonMaskedTextBox1.ValidatingType = GetType(Date)
        '
        'SplitContainer5
        '
        Me.SplitContainer5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.IsSplitterFixed = True
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        Me.SplitContainer5.Panel1.BackColor = System.Drawing.Color.Khaki
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer5.Panel1.Controls.Add(Me.TextBox1)
        Me.SplitContainer5.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer5.Panel1.Controls.Add(Me.TextBox3)
        Me.SplitContainer5.Panel1.Controls.Add(Me.Label9)
        Me.SplitContainer5.Panel1.Controls.Add(Me.TextBox4)
        Me.SplitContainer5.Panel1.Controls.Add(Me.PictureBox2)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.SplitContainer5.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer5.Size = New System.Drawing.Size(932, 160)
        Me.SplitContainer5.SplitterDistance = 280
        Me.SplitContainer5.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Client"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Un_clientBindingSource, "nom_client", True))
        Me.TextBox1.Location = New System.Drawing.Point(70, 9)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(180, 20)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Adresse"
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Un_clientBindingSource, "adresse_client", True))
        Me.TextBox3.Location = New System.Drawing.Point(70, 39)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(200, 20)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Tél."
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Un_clientBindingSource, "tel_client", True))
        Me.TextBox4.Location = New System.Drawing.Point(70, 69)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(200, 20)
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Khaki
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Location = New System.Drawing.Point(254, 9)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(22, 20)
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "Changer le Client")
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(300, 150)
        Me.TableLayoutPanel2.TabIndex = 0
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.total_ventetextbox, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.remise_produitTextBox, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label13, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.remise_bontextbox, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Button5, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox7, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Reglmt_cli_Button, 2, 3)
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(260, 150)
        Me.TableLayoutPanel1.TabIndex = 0
        Me.TableLayoutPanel1.Controls.Add(Me.Imp_BL, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Nouveau_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Valider_Button, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button6, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Modifier_Button, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 1, 3)
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Total HT"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Rem. Produit"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Rem.  Bon"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Total TTC"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'total_ventetextbox
        '
        Me.total_ventetextbox.BackColor = System.Drawing.Color.White
        Me.total_ventetextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mouvement_toatl_busBindingSource, "tot_vente", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.total_ventetextbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.total_ventetextbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total_ventetextbox.Name = "total_ventetextbox"
        Me.total_ventetextbox.ReadOnly = True
        Me.total_ventetextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'remise_produitTextBox
        '
        Me.remise_produitTextBox.BackColor = System.Drawing.Color.White
        Me.remise_produitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mouvement_toatl_busBindingSource, "total_remise_vente", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.remise_produitTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.remise_produitTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.remise_produitTextBox.Name = "remise_produitTextBox"
        Me.remise_produitTextBox.ReadOnly = True
        Me.remise_produitTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'remise_bontextbox
        '
        Me.remise_bontextbox.BackColor = System.Drawing.Color.White
        Me.remise_bontextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mouvement_toatl_busBindingSource, "montant_remise", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.remise_bontextbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.remise_bontextbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.remise_bontextbox.Name = "remise_bontextbox"
        Me.remise_bontextbox.ReadOnly = True
        Me.remise_bontextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.White
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mouvement_toatl_busBindingSource, "net_vente", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.TextBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Nouveau_Button
        '
        Me.Nouveau_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Nouveau_Button.Name = "Nouveau_Button"
        Me.Nouveau_Button.Text = "Nouveau"
        Me.Nouveau_Button.UseVisualStyleBackColor = True
        '
        'Valider_Button
        '
        Me.Valider_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Valider_Button.Name = "Valider_Button"
        Me.Valider_Button.Text = "Valider"
        Me.Valider_Button.UseVisualStyleBackColor = True
        '
        'Modifier_Button
        '
        Me.Modifier_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Modifier_Button.Name = "Modifier_Button"
        Me.Modifier_Button.Text = "Modifier"
        Me.Modifier_Button.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "Supprimer"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button5.Name = "Button5"
        Me.Button5.Text = "Remise"
        Me.ToolTip1.SetToolTip(Me.Button5, "Remise sur le Bon")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer7)
        Me.SplitContainer2.Size = New System.Drawing.Size(1340, 462)
        Me.SplitContainer2.SplitterDistance = 403
        Me.SplitContainer2.TabIndex = 0
        '
        'SplitContainer3
        '
        Me.SplitContainer3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.IsSplitterFixed = True
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.Label5)
        Me.SplitContainer3.Panel1.Controls.Add(Me.RechTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Button1)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.SplitContainer6)
        Me.SplitContainer3.Size = New System.Drawing.Size(403, 462)
        Me.SplitContainer3.SplitterDistance = 71
        Me.SplitContainer3.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Rech/Prod. :"
        '
        'RechTextBox
        '
        Me.RechTextBox.Location = New System.Drawing.Point(95, 9)
        Me.RechTextBox.Name = "RechTextBox"
        Me.RechTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(95, 35)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(200, 28)
        Me.Button1.Text = "Consulter Fichier Produit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'SplitContainer6
        '
        Me.SplitContainer6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.IsSplitterFixed = True
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Name = "SplitContainer6"
        Me.SplitContainer6.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.ProduitDataGridView)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.PictureBox3)
        Me.SplitContainer6.Panel2.Controls.Add(Me.Button_Inserer)
        Me.SplitContainer6.Size = New System.Drawing.Size(403, 387)
        Me.SplitContainer6.SplitterDistance = 332
        Me.SplitContainer6.TabIndex = 0
        '
        'ProduitDataGridView
        '
        Me.ProduitDataGridView.AllowUserToAddRows = False
        Me.ProduitDataGridView.AllowUserToDeleteRows = False
        Me.ProduitDataGridView.AutoGenerateColumns = False
        Me.ProduitDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ProduitDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ProduitDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RefprodDataGridViewTextBoxColumn, Me.LibelleprodDataGridViewTextBoxColumn, Me.QuantiteenstockDataGridViewTextBoxColumn})
        Me.ProduitDataGridView.DataSource = Me.Etat_Stock_PFBindingSource
        Me.ProduitDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProduitDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ProduitDataGridView.Name = "ProduitDataGridView"
        Me.ProduitDataGridView.ReadOnly = True
        Me.ProduitDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ProduitDataGridView.Size = New System.Drawing.Size(400, 300)
        Me.ProduitDataGridView.TabIndex = 0
        Me.ProduitDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        '
        'RefprodDataGridViewTextBoxColumn
        '
        Me.RefprodDataGridViewTextBoxColumn.DataPropertyName = "ref_prod"
        Me.RefprodDataGridViewTextBoxColumn.HeaderText = "Réf."
        Me.RefprodDataGridViewTextBoxColumn.Name = "RefprodDataGridViewTextBoxColumn"
        Me.RefprodDataGridViewTextBoxColumn.ReadOnly = True
        Me.RefprodDataGridViewTextBoxColumn.Width = 70
        '
        'LibelleprodDataGridViewTextBoxColumn
        '
        Me.LibelleprodDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.LibelleprodDataGridViewTextBoxColumn.DataPropertyName = "libelle_prod"
        Me.LibelleprodDataGridViewTextBoxColumn.HeaderText = "Désignation"
        Me.LibelleprodDataGridViewTextBoxColumn.Name = "LibelleprodDataGridViewTextBoxColumn"
        Me.LibelleprodDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QuantiteenstockDataGridViewTextBoxColumn
        '
        Me.QuantiteenstockDataGridViewTextBoxColumn.DataPropertyName = "Quantite_en_stock"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "n2"
        Me.QuantiteenstockDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.QuantiteenstockDataGridViewTextBoxColumn.HeaderText = "Stock"
        Me.QuantiteenstockDataGridViewTextBoxColumn.Name = "QuantiteenstockDataGridViewTextBoxColumn"
        Me.QuantiteenstockDataGridViewTextBoxColumn.ReadOnly = True
        Me.QuantiteenstockDataGridViewTextBoxColumn.Width = 60
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Silver
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Location = New System.Drawing.Point(10, 12)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(22, 20)
        Me.PictureBox3.TabStop = False
        '
        'Button_Inserer
        '
        Me.Button_Inserer.Location = New System.Drawing.Point(279, 8)
        Me.Button_Inserer.Name = "Button_Inserer"
        Me.Button_Inserer.Size = New System.Drawing.Size(93, 30)
        Me.Button_Inserer.Text = "Insérer"
        Me.ToolTip1.SetToolTip(Me.Button_Inserer, "ou bien avec double Click")
        Me.Button_Inserer.UseVisualStyleBackColor = True
        '
        'SplitContainer7
        '
        Me.SplitContainer7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.IsSplitterFixed = True
        Me.SplitContainer7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer7.Name = "SplitContainer7"
        Me.SplitContainer7.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer7.Panel1
        '
        Me.SplitContainer7.Panel1.Controls.Add(Me.Mouvements_DetailDataGridView)
        '
        'SplitContainer7.Panel2
        '
        Me.SplitContainer7.Panel2.Controls.Add(Me.BindingNavigator1)
        Me.SplitContainer7.Size = New System.Drawing.Size(933, 462)
        Me.SplitContainer7.SplitterDistance = 407
        Me.SplitContainer7.TabIndex = 0
        '
        'Mouvements_DetailDataGridView
        '
        Me.Mouvements_DetailDataGridView.AllowUserToAddRows = False
        Me.Mouvements_DetailDataGridView.AllowUserToDeleteRows = False
        Me.Mouvements_DetailDataGridView.AutoGenerateColumns = False
        Me.Mouvements_DetailDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Mouvements_DetailDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Mouvements_DetailDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.idf_prod, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn11, Me.montant_ht, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn13})
        Me.Mouvements_DetailDataGridView.DataSource = Me.Mouvements_DetailBindingSource
        Me.Mouvements_DetailDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Mouvements_DetailDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Mouvements_DetailDataGridView.Name = "Mouvements_DetailDataGridView"
        Me.Mouvements_DetailDataGridView.Size = New System.Drawing.Size(400, 300)
        Me.Mouvements_DetailDataGridView.TabIndex = 0
        '
        'idf_prod
        '
        Me.idf_prod.DataPropertyName = "idf_prod"
        Me.idf_prod.DataSource = Me.ProduitBindingSource
        Me.idf_prod.DisplayMember = "ref_prod"
        Me.idf_prod.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.idf_prod.HeaderText = "Réf. Prod"
        Me.idf_prod.Name = "idf_prod"
        Me.idf_prod.ReadOnly = True
        Me.idf_prod.ValueMember = "idf_prod"
        Me.idf_prod.Width = 77
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "libelle_prod"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Désignation du produit"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "nbr_carton"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Quantité"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 72
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "prix_vente"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "n2"
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn11.HeaderText = "Prix Vente"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 80
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "taux_remise"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Remise (%)"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 84
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "taux_tva"
        Me.DataGridViewTextBoxColumn9.HeaderText = "TVA (%)"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 70
        '
        'montant_ht
        '
        Me.montant_ht.DataPropertyName = "montant_ht"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "n2"
        Me.montant_ht.DefaultCellStyle = DataGridViewCellStyle4
        Me.montant_ht.HeaderText = "Montant HT"
        Me.montant_ht.Name = "montant_ht"
        Me.montant_ht.ReadOnly = True
        Me.montant_ht.Width = 95
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "sous_total"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "n2"
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn13.HeaderText = "Montant TTC"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 95
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.Mouvements_DetailBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.CountItemFormat = "/ {0}"
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(400, 25)
        Me.BindingNavigator1.TabIndex = 0
        Me.BindingNavigator1.Text = "BindingNavigator1"
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripLabel1, Me.ToolStripSeparator1, Me.sauv_lignes_Button, Me.ToolStripSeparator2, Me.supp_lignes_Button, Me.ToolStripSeparator5, Me.ToolStripLabel10, Me.ToolStripLabel11, Me.Rech_1})
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "<<"
        Me.BindingNavigatorMoveFirstItem.ToolTipText = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "<"
        Me.BindingNavigatorMovePreviousItem.ToolTipText = "Déplacer vers le haut"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(40, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(30, 22)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = ">"
        Me.BindingNavigatorMoveNextItem.ToolTipText = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = ">>"
        Me.BindingNavigatorMoveLastItem.ToolTipText = "Placer en dernier"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "Lignes"
        '
        'sauv_lignes_Button
        '
        Me.sauv_lignes_Button.Name = "sauv_lignes_Button"
        Me.sauv_lignes_Button.Text = "Enregistrer"
        Me.sauv_lignes_Button.ToolTipText = "Enregistrer les lignes"
        '
        'supp_lignes_Button
        '
        Me.supp_lignes_Button.Name = "supp_lignes_Button"
        Me.supp_lignes_Button.Text = "Supprimer Ligne"
        Me.supp_lignes_Button.ToolTipText = "Supprimer la ligne"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Text = "Imprimer"
        Me.ToolStripButton5.ToolTipText = "Imprimer le Bon"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Text = "Supprimer"
        Me.ToolStripButton6.ToolTipText = "Supprimer le Bon"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Text = "Liste :"
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Text = "          "
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Text = "          "
        '
        'Etat_Stock_PFTableAdapter
        '
        Me.Etat_Stock_PFTableAdapter.ClearBeforeFill = True
        '
        'Famille_produitTableAdapter
        '
        Me.Famille_produitTableAdapter.ClearBeforeFill = True
        '
        'MagasinsTableAdapter
        '
        Me.MagasinsTableAdapter.ClearBeforeFill = True
        '
        'Dernier_bonTableAdapter
        '
        Me.Dernier_bonTableAdapter.ClearBeforeFill = True
        '
        'ClientTableAdapter
        '
        Me.ClientTableAdapter.ClearBeforeFill = True
        '
        'DataSet_Divers
        '
        Me.DataSet_Divers.DataSetName = "DataSet_Divers"
        '
        'MouvementsTableAdapter
        '
        Me.MouvementsTableAdapter.ClearBeforeFill = True
        '
        'Tresorerie_DataSet
        '
        Me.Tresorerie_DataSet.DataSetName = "Tresorerie_DataSet"
        '
        'Detail_BLTableAdapter
        '
        Me.Detail_BLTableAdapter.ClearBeforeFill = True
        '
        'Commandes_depasseesTableAdapter
        '
        Me.Commandes_depasseesTableAdapter.ClearBeforeFill = True
        '
        'Un_utilisateurTableAdapter
        '
        Me.Un_utilisateurTableAdapter.ClearBeforeFill = True
        '
        'Renvora2017DataSet
        '
        Me.Renvora2017DataSet.DataSetName = "Renvora2017DataSet"
        '
        'Mouvements_DetailTableAdapter
        '
        Me.Mouvements_DetailTableAdapter.ClearBeforeFill = True
        '
        'DataSet_tiers
        '
        Me.DataSet_tiers.DataSetName = "DataSet_tiers"
        '
        'Un_clientTableAdapter
        '
        Me.Un_clientTableAdapter.ClearBeforeFill = True
        '
        'Mouvement_toatl_busTableAdapter
        '
        Me.Mouvement_toatl_busTableAdapter.ClearBeforeFill = True
        '
        'Liste_BL_1TableAdapter
        '
        Me.Liste_BL_1TableAdapter.ClearBeforeFill = True
        '
        'MouvementsTableAdapter1
        '
        Me.MouvementsTableAdapter1.ClearBeforeFill = True
        '
        'PreferencesTableAdapter
        '
        Me.PreferencesTableAdapter.ClearBeforeFill = True
        '
        'ProduitTableAdapter
        '
        Me.ProduitTableAdapter.ClearBeforeFill = True
        '
        'Etat_des_creancesTableAdapter
        '
        Me.Etat_des_creancesTableAdapter.ClearBeforeFill = True
        '
        'ExerciceTableAdapter
        '
        Me.ExerciceTableAdapter.ClearBeforeFill = True
        '
        'NumBonDataGridViewTextBoxColumn
        '
        Me.NumBonDataGridViewTextBoxColumn.DataPropertyName = "num_Bon"
        Me.NumBonDataGridViewTextBoxColumn.HeaderText = "N° Bon"
        Me.NumBonDataGridViewTextBoxColumn.Name = "NumBonDataGridViewTextBoxColumn"
        Me.NumBonDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumBonDataGridViewTextBoxColumn.Width = 70
        '
        'DatebonDataGridViewTextBoxColumn
        '
        Me.DatebonDataGridViewTextBoxColumn.DataPropertyName = "date_bon"
        Me.DatebonDataGridViewTextBoxColumn.HeaderText = "Date Bon"
        Me.DatebonDataGridViewTextBoxColumn.Name = "DatebonDataGridViewTextBoxColumn"
        Me.DatebonDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatebonDataGridViewTextBoxColumn.Width = 80
        '
        'NomclientDataGridViewTextBoxColumn
        '
        Me.NomclientDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NomclientDataGridViewTextBoxColumn.DataPropertyName = "nom_client"
        Me.NomclientDataGridViewTextBoxColumn.HeaderText = "Nom ou Raison Sociale"
        Me.NomclientDataGridViewTextBoxColumn.Name = "NomclientDataGridViewTextBoxColumn"
        Me.NomclientDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TotalventeDataGridViewTextBoxColumn
        '
        Me.TotalventeDataGridViewTextBoxColumn.DataPropertyName = "total_vente"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "n2"
        Me.TotalventeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.TotalventeDataGridViewTextBoxColumn.HeaderText = "Total Bon"
        Me.TotalventeDataGridViewTextBoxColumn.Name = "TotalventeDataGridViewTextBoxColumn"
        Me.TotalventeDataGridViewTextBoxColumn.ReadOnly = True
        Me.TotalventeDataGridViewTextBoxColumn.Width = 100
        '
        'TotregDataGridViewTextBoxColumn
        '
        Me.TotregDataGridViewTextBoxColumn.DataPropertyName = "tot_reg"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "n2"
        Me.TotregDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.TotregDataGridViewTextBoxColumn.HeaderText = "Total Réglé"
        Me.TotregDataGridViewTextBoxColumn.Name = "TotregDataGridViewTextBoxColumn"
        Me.TotregDataGridViewTextBoxColumn.ReadOnly = True
        Me.TotregDataGridViewTextBoxColumn.Width = 100
        '
        'ResteareglerDataGridViewTextBoxColumn
        '
        Me.ResteareglerDataGridViewTextBoxColumn.DataPropertyName = "reste_a_regler"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "n2"
        Me.ResteareglerDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.ResteareglerDataGridViewTextBoxColumn.HeaderText = "Reste à Régler"
        Me.ResteareglerDataGridViewTextBoxColumn.Name = "ResteareglerDataGridViewTextBoxColumn"
        Me.ResteareglerDataGridViewTextBoxColumn.ReadOnly = True
        Me.ResteareglerDataGridViewTextBoxColumn.Width = 100
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Silver
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(330, 35)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(22, 20)
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Modifier la date (Gérant)")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 68)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "N° Cmd :"
        '
        'cmd1
        '
        Me.cmd1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MouvementsBindingSource, "Num_Bon_cmd", True))
        Me.cmd1.Location = New System.Drawing.Point(90, 65)
        Me.cmd1.Name = "cmd1"
        Me.cmd1.Size = New System.Drawing.Size(80, 20)
        '
        'cmd2
        '
        Me.cmd2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MouvementsBindingSource, "Date_Bon_cmd", True))
        Me.cmd2.Location = New System.Drawing.Point(175, 65)
        Me.cmd2.Mask = "00/00/0000"
        Me.cmd2.Name = "cmd2"
        Me.cmd2.Size = New System.Drawing.Size(80, 20)
        Me.cmd2.ValidatingType = GetType(Date)
        '
        'choix_cc_Button
        '
        Me.choix_cc_Button.Location = New System.Drawing.Point(260, 63)
        Me.choix_cc_Button.Name = "choix_cc_Button"
        Me.choix_cc_Button.Size = New System.Drawing.Size(95, 24)
        Me.choix_cc_Button.Text = "Commandes"
        Me.ToolTip1.SetToolTip(Me.choix_cc_Button, "Choisir les Commandes du Client")
        Me.choix_cc_Button.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(10, 98)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Observation"
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MouvementsBindingSource, "Observation", True))
        Me.TextBox2.Location = New System.Drawing.Point(90, 95)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(260, 20)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(10, 128)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Chauffeur :"
        '
        'identif_chauffeur
        '
        Me.identif_chauffeur.BackColor = System.Drawing.Color.SteelBlue
        Me.identif_chauffeur.Cursor = System.Windows.Forms.Cursors.Hand
        Me.identif_chauffeur.Location = New System.Drawing.Point(90, 125)
        Me.identif_chauffeur.Name = "identif_chauffeur"
        Me.identif_chauffeur.Size = New System.Drawing.Size(22, 20)
        Me.identif_chauffeur.TabStop = False
        Me.ToolTip1.SetToolTip(Me.identif_chauffeur, "Identifier le Chauffeur (Livraison)")
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(32, 18)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Rech/N° Bon :"
        '
        'RechNBonTextBox
        '
        Me.RechNBonTextBox.Location = New System.Drawing.Point(138, 15)
        Me.RechNBonTextBox.Name = "RechNBonTextBox"
        Me.RechNBonTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(300, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Rech/Client :"
        '
        'Rech_textBox2
        '
        Me.Rech_textBox2.Location = New System.Drawing.Point(400, 15)
        Me.Rech_textBox2.Name = "Rech_textBox2"
        Me.Rech_textBox2.Size = New System.Drawing.Size(180, 20)
        '
        'testCheckBox
        '
        Me.testCheckBox.AutoSize = True
        Me.testCheckBox.Checked = True
        Me.testCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.testCheckBox.Location = New System.Drawing.Point(620, 17)
        Me.testCheckBox.Name = "testCheckBox"
        Me.testCheckBox.Text = "Afficher Tous les Bons"
        Me.testCheckBox.UseVisualStyleBackColor = True
        '
        'Imp_BL
        '
        Me.Imp_BL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Imp_BL.Name = "Imp_BL"
        Me.Imp_BL.Text = "Imprimer"
        Me.Imp_BL.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.Name = "Button3"
        Me.Button3.Text = "F. Provisoire"
        Me.ToolTip1.SetToolTip(Me.Button3, "Facture Provisoire de ce Bon")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button6.Name = "Button6"
        Me.Button6.Text = "Nouv. Client"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button4.Name = "Button4"
        Me.Button4.Text = "Fiche Cli."
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Reglmt_cli_Button
        '
        Me.Reglmt_cli_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Reglmt_cli_Button.Name = "Reglmt_cli_Button"
        Me.Reglmt_cli_Button.Text = "Règlement"
        Me.ToolTip1.SetToolTip(Me.Reglmt_cli_Button, "Versement du Client")
        Me.Reglmt_cli_Button.UseVisualStyleBackColor = True
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Text = "Versement"
        Me.ToolStripButton7.ToolTipText = "Versement sur le Bon sélectionné"
        '
        'actualiser
        '
        Me.actualiser.Name = "actualiser"
        Me.actualiser.Text = "Actualiser"
        Me.actualiser.ToolTipText = "Actualiser la liste"
        '
        'ToolStripLabel7
        '
        Me.ToolStripLabel7.Name = "ToolStripLabel7"
        Me.ToolStripLabel7.Text = "  "
        '
        'ToolStripLabel8
        '
        Me.ToolStripLabel8.Name = "ToolStripLabel8"
        Me.ToolStripLabel8.Text = "  "
        '
        'ToolStripLabel9
        '
        Me.ToolStripLabel9.Name = "ToolStripLabel9"
        Me.ToolStripLabel9.Text = "  "
        '
        'ToolStripLabel10
        '
        Me.ToolStripLabel10.Name = "ToolStripLabel10"
        Me.ToolStripLabel10.Text = "      "
        '
        'ToolStripLabel11
        '
        Me.ToolStripLabel11.Name = "ToolStripLabel11"
        Me.ToolStripLabel11.Text = "Rech. :"
        '
        'Rech_1
        '
        Me.Rech_1.Name = "Rech_1"
        Me.Rech_1.Size = New System.Drawing.Size(120, 25)
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 25)
        '
        'MouvementsBindingSource
        '
        Me.MouvementsBindingSource.DataMember = "Mouvements"
        Me.MouvementsBindingSource.DataSource = Me.DataSet_Divers
        '
        'MouvementsBindingSource1
        '
        Me.MouvementsBindingSource1.DataMember = "Mouvements"
        Me.MouvementsBindingSource1.DataSource = Me.DataSet_tiers
        '
        'Mouvements_DetailBindingSource
        '
        Me.Mouvements_DetailBindingSource.DataMember = "Mouvements_Detail"
        Me.Mouvements_DetailBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'ProduitBindingSource
        '
        Me.ProduitBindingSource.DataMember = "produit"
        Me.ProduitBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Etat_Stock_PFBindingSource
        '
        Me.Etat_Stock_PFBindingSource.DataMember = "Etat_Stock_PF"
        Me.Etat_Stock_PFBindingSource.DataSource = Me.DataSet_tiers
        '
        'Un_clientBindingSource
        '
        Me.Un_clientBindingSource.DataMember = "Un_client"
        Me.Un_clientBindingSource.DataSource = Me.DataSet_tiers
        '
        'Mouvement_toatl_busBindingSource
        '
        Me.Mouvement_toatl_busBindingSource.DataMember = "Mouvement_toatl_bus"
        Me.Mouvement_toatl_busBindingSource.DataSource = Me.DataSet_tiers
        '
        'Dernier_bonBindingSource
        '
        Me.Dernier_bonBindingSource.DataMember = "dernier_bon"
        Me.Dernier_bonBindingSource.DataSource = Me.DataSet_tiers
        '
        'Un_utilisateurBindingSource
        '
        Me.Un_utilisateurBindingSource.DataMember = "un_utilisateur"
        Me.Un_utilisateurBindingSource.DataSource = Me.DataSet_tiers
        '
        'ClientBindingSource
        '
        Me.ClientBindingSource.DataMember = "client"
        Me.ClientBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'FamilleProduitBindingSource
        '
        Me.FamilleProduitBindingSource.DataMember = "famille_produit"
        Me.FamilleProduitBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'MagasinsBindingSource
        '
        Me.MagasinsBindingSource.DataMember = "magasins"
        Me.MagasinsBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'PreferencesBindingSource
        '
        Me.PreferencesBindingSource.DataMember = "preferences"
        Me.PreferencesBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'ExerciceBindingSource
        '
        Me.ExerciceBindingSource.DataMember = "Exercice"
        Me.ExerciceBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Etat_des_creancesBindingSource
        '
        Me.Etat_des_creancesBindingSource.DataMember = "Etat_des_creances"
        Me.Etat_des_creancesBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Liste_BL_1BindingSource
        '
        Me.Liste_BL_1BindingSource.DataMember = "liste_BL_1"
        Me.Liste_BL_1BindingSource.DataSource = Me.DataSet_Divers
        '
        'Detail_BLBindingSource
        '
        Me.Detail_BLBindingSource.DataMember = "Detail_BL"
        Me.Detail_BLBindingSource.DataSource = Me.DataSet_Divers
        '
        'Commandes_depasseesBindingSource
        '
        Me.Commandes_depasseesBindingSource.DataMember = "commandes_depassees"
        Me.Commandes_depasseesBindingSource.DataSource = Me.DataSet_Divers
        '
        'Bon_de_Livraison_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1354, 661)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Bon_de_Livraison_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bon de Livraison"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Mouvements_DetailDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilleProduitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MagasinsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dernier_bonBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabControl1.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.BindingNavigator3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator3.ResumeLayout(False)
        Me.BindingNavigator3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.SplitContainer8.Panel1.ResumeLayout(False)
        Me.SplitContainer8.Panel1.PerformLayout()
        Me.SplitContainer8.Panel2.ResumeLayout(False)
        Me.SplitContainer8.Panel2.PerformLayout()
        CType(Me.SplitContainer8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer8.ResumeLayout(False)
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Divers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MouvementsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Detail_BLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Commandes_depasseesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Un_utilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel1.PerformLayout()
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.Panel2.PerformLayout()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.ResumeLayout(False)
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel1.PerformLayout()
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        Me.SplitContainer5.Panel2.PerformLayout()
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer5.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.Panel2.PerformLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel1.PerformLayout()
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        Me.SplitContainer6.Panel2.PerformLayout()
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer6.ResumeLayout(False)
        CType(Me.ProduitDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.Panel1.PerformLayout()
        Me.SplitContainer7.Panel2.ResumeLayout(False)
        Me.SplitContainer7.Panel2.PerformLayout()
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer7.ResumeLayout(False)
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mouvements_DetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Un_clientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mouvement_toatl_busBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_Stock_PFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Liste_BL_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MouvementsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MouvementsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.identif_chauffeur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PreferencesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProduitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_des_creancesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExerciceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents Date_BonMaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Num_BonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer5 As System.Windows.Forms.SplitContainer
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Imp_BL As System.Windows.Forms.Button
    Friend WithEvents Modifier_Button As System.Windows.Forms.Button
    Friend WithEvents Valider_Button As System.Windows.Forms.Button
    Friend WithEvents Nouveau_Button As System.Windows.Forms.Button
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RechTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer6 As System.Windows.Forms.SplitContainer
    Friend WithEvents ProduitDataGridView As System.Windows.Forms.DataGridView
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
    Friend WithEvents supp_lignes_Button As System.Windows.Forms.ToolStripButton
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
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Renvora2017DataSet As IxroRa.Renvora2017DataSet
    Friend WithEvents TableAdapterManager As IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Mouvements_DetailTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.Mouvements_DetailTableAdapter
    Friend WithEvents Mouvements_DetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_tiers As IxroRa.DataSet_tiers
    Friend WithEvents Un_clientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Un_clientTableAdapter As IxroRa.DataSet_tiersTableAdapters.Un_clientTableAdapter
    Friend WithEvents TableAdapterManager1 As IxroRa.DataSet_tiersTableAdapters.TableAdapterManager
    Friend WithEvents Mouvement_toatl_busBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mouvement_toatl_busTableAdapter As IxroRa.DataSet_tiersTableAdapters.Mouvement_toatl_busTableAdapter
    Friend WithEvents Etat_Stock_PFBindingSource As System.Windows.Forms.BindingSource
End Class
