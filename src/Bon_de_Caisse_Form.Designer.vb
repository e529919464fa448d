Partial Class Bon_de_Caisse_Form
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
        Me.supp_lignes_Button = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Renvora2017DataSet = New Global.IxroRa.Renvora2017DataSet()
        Me.Mouvements_DetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Mouvements_DetailTableAdapter = New Global.IxroRa.Renvora2017DataSetTableAdapters.Mouvements_DetailTableAdapter()
        Me.TableAdapterManager = New Global.IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager()
        Me.DataSet_tiers = New Global.IxroRa.DataSet_tiers()
        Me.Etat_Stock_PFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Etat_Stock_PFTableAdapter = New Global.IxroRa.DataSet_tiersTableAdapters.Etat_Stock_PFTableAdapter()
        Me.TableAdapterManager1 = New Global.IxroRa.DataSet_tiersTableAdapters.TableAdapterManager()
        Me.Mouvement_toatl_busBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Mouvement_toatl_busTableAdapter = New Global.IxroRa.DataSet_tiersTableAdapters.Mouvement_toatl_busTableAdapter()
        Me.Dernier_bonBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dernier_bonTableAdapter = New Global.IxroRa.DataSet_tiersTableAdapters.dernier_bonTableAdapter()
        Me.ProduitDataGridView = New System.Windows.Forms.DataGridView()
        Me.Mouvements_DetailDataGridView = New System.Windows.Forms.DataGridView()
        Me.FamilleProduitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Famille_produitTableAdapter = New Global.IxroRa.Renvora2017DataSetTableAdapters.famille_produitTableAdapter()
        Me.MagasinsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MagasinsTableAdapter = New Global.IxroRa.Renvora2017DataSetTableAdapters.magasinsTableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SplitContainer8 = New System.Windows.Forms.SplitContainer()
        Me.MouvementsDataGridView = New System.Windows.Forms.DataGridView()
        Me.RechDateMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.RechNBonTextBox = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Mouvements_TotalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Mouvements_TotalTableAdapter = New Global.IxroRa.Renvora2017DataSetTableAdapters.Mouvements_TotalTableAdapter()
        Me.Mouvements_TousBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Mouvements_TousTableAdapter = New Global.IxroRa.Renvora2017DataSetTableAdapters.Mouvements_TousTableAdapter()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataSet_Divers = New Global.IxroRa.DataSet_Divers()
        Me.MouvementsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MouvementsTableAdapter = New Global.IxroRa.DataSet_DiversTableAdapters.MouvementsTableAdapter()
        Me.TableAdapterManager2 = New Global.IxroRa.DataSet_DiversTableAdapters.TableAdapterManager()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Total_Bon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.Un_utilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Un_utilisateurTableAdapter = New Global.IxroRa.DataSet_tiersTableAdapters.un_utilisateurTableAdapter()
        Me.ProduitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProduitTableAdapter = New Global.IxroRa.Renvora2017DataSetTableAdapters.produitTableAdapter()
        Me.testCheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ExerciceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExerciceTableAdapter = New Global.IxroRa.Renvora2017DataSetTableAdapters.ExerciceTableAdapter()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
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
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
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
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Date_BonMaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.Num_BonTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.remise_bontextbox = New System.Windows.Forms.TextBox()
        Me.total_ventetextbox = New System.Windows.Forms.TextBox()
        Me.remise_produitTextBox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Nouveau_Button = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Imp_BC = New System.Windows.Forms.Button()
        Me.Valider_Button = New System.Windows.Forms.Button()
        Me.Modifier_Button = New System.Windows.Forms.Button()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RechTextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer()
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
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.PreferencesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PreferencesTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Detail_BLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Detail_BLTableAdapter = New IxroRa.DataSet_DiversTableAdapters.Detail_BLTableAdapter()
        Me.RefprodDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibelleprodDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantiteenstockDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.idf_prod = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.montant_ht = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mouvements_DetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_Stock_PFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mouvement_toatl_busBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dernier_bonBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProduitDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mouvements_DetailDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilleProduitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MagasinsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer8.Panel1.SuspendLayout()
        Me.SplitContainer8.Panel2.SuspendLayout()
        Me.SplitContainer8.SuspendLayout()
        CType(Me.MouvementsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mouvements_TotalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mouvements_TousBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Divers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MouvementsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Un_utilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProduitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExerciceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.BindingNavigator3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator2.SuspendLayout()
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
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
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.PreferencesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Detail_BLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BindingNavigator3.BindingSource = Me.MouvementsBindingSource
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
        Me.BindingNavigator3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel4, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator3, Me.ToolStripTextBox1, Me.ToolStripLabel3, Me.ToolStripSeparator4, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripLabel5, Me.ToolStripSeparator6, Me.ToolStripButton5, Me.ToolStripSeparator7, Me.ToolStripButton6, Me.ToolStripSeparator8, Me.ToolStripLabel6, Me.ToolStripSeparator9})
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
        Me.SplitContainer8.Panel1.Controls.Add(Me.DataGridView2)
        Me.SplitContainer8.Panel1.Controls.Add(Me.MouvementsDataGridView)
        Me.SplitContainer8.Panel1.Controls.Add(Me.DataGridView1)
        '
        'SplitContainer8.Panel2
        '
        Me.SplitContainer8.Panel2.Controls.Add(Me.Label16)
        Me.SplitContainer8.Panel2.Controls.Add(Me.RechNBonTextBox)
        Me.SplitContainer8.Panel2.Controls.Add(Me.Label17)
        Me.SplitContainer8.Panel2.Controls.Add(Me.RechDateMaskedTextBox)
        Me.SplitContainer8.Panel2.Controls.Add(Me.testCheckBox)
        Me.SplitContainer8.Size = New System.Drawing.Size(1340, 601)
        Me.SplitContainer8.SplitterDistance = 540
        Me.SplitContainer8.TabIndex = 0
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.Total_Bon, Me.DataGridViewTextBoxColumn24})
        Me.DataGridView2.DataSource = Me.MouvementsBindingSource
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(400, 300)
        Me.DataGridView2.TabIndex = 0
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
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
        Me.SplitContainer4.Panel1.Controls.Add(Me.TextBox2)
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
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.PictureBox2)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.SplitContainer5.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer5.Size = New System.Drawing.Size(932, 160)
        Me.SplitContainer5.SplitterDistance = 120
        Me.SplitContainer5.TabIndex = 0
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
        Me.TableLayoutPanel1.Controls.Add(Me.Imp_BC, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Nouveau_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Valider_Button, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button4, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Modifier_Button, 1, 2)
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
        Me.Mouvements_DetailDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.idf_prod, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn8, Me.montant_ht})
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
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripLabel1, Me.ToolStripSeparator1, Me.sauv_lignes_Button, Me.ToolStripSeparator2, Me.supp_lignes_Button, Me.ToolStripSeparator5, Me.ToolStripButton7})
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
        'Etat_Stock_PFTableAdapter
        '
        Me.Etat_Stock_PFTableAdapter.ClearBeforeFill = True
        '
        'Mouvement_toatl_busTableAdapter
        '
        Me.Mouvement_toatl_busTableAdapter.ClearBeforeFill = True
        '
        'Dernier_bonTableAdapter
        '
        Me.Dernier_bonTableAdapter.ClearBeforeFill = True
        '
        'Famille_produitTableAdapter
        '
        Me.Famille_produitTableAdapter.ClearBeforeFill = True
        '
        'MagasinsTableAdapter
        '
        Me.MagasinsTableAdapter.ClearBeforeFill = True
        '
        'Mouvements_TotalTableAdapter
        '
        Me.Mouvements_TotalTableAdapter.ClearBeforeFill = True
        '
        'Mouvements_TousTableAdapter
        '
        Me.Mouvements_TousTableAdapter.ClearBeforeFill = True
        '
        'DataSet_Divers
        '
        Me.DataSet_Divers.DataSetName = "DataSet_Divers"
        '
        'MouvementsTableAdapter
        '
        Me.MouvementsTableAdapter.ClearBeforeFill = True
        '
        'Un_utilisateurTableAdapter
        '
        Me.Un_utilisateurTableAdapter.ClearBeforeFill = True
        '
        'ProduitTableAdapter
        '
        Me.ProduitTableAdapter.ClearBeforeFill = True
        '
        'ExerciceTableAdapter
        '
        Me.ExerciceTableAdapter.ClearBeforeFill = True
        '
        'PreferencesTableAdapter
        '
        Me.PreferencesTableAdapter.ClearBeforeFill = True
        '
        'Detail_BLTableAdapter
        '
        Me.Detail_BLTableAdapter.ClearBeforeFill = True
        '
        'MouvementsDataGridView
        '
        Me.MouvementsDataGridView.AllowUserToAddRows = False
        Me.MouvementsDataGridView.AllowUserToDeleteRows = False
        Me.MouvementsDataGridView.AutoGenerateColumns = False
        Me.MouvementsDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.MouvementsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MouvementsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MouvementsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.MouvementsDataGridView.Name = "MouvementsDataGridView"
        Me.MouvementsDataGridView.ReadOnly = True
        Me.MouvementsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MouvementsDataGridView.Size = New System.Drawing.Size(400, 300)
        Me.MouvementsDataGridView.TabIndex = 0
        Me.MouvementsDataGridView.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(400, 300)
        Me.DataGridView1.TabIndex = 0
        Me.DataGridView1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Location = New System.Drawing.Point(10, 10)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(22, 20)
        Me.PictureBox2.TabStop = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "num_Bon"
        Me.DataGridViewTextBoxColumn3.HeaderText = "N° Bon"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 70
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "date_bon"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Date Bon"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'Total_Bon
        '
        Me.Total_Bon.DataPropertyName = "Total_Bon"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "n2"
        Me.Total_Bon.DefaultCellStyle = DataGridViewCellStyle5
        Me.Total_Bon.HeaderText = "Total Bon"
        Me.Total_Bon.Name = "Total_Bon"
        Me.Total_Bon.ReadOnly = True
        Me.Total_Bon.Width = 110
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Observation"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Observation"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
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
        Me.Label8.Text = "Observation"
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MouvementsBindingSource, "Observation", True))
        Me.TextBox2.Location = New System.Drawing.Point(90, 65)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(260, 20)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(32, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Rech/N° Bon :"
        '
        'RechNBonTextBox
        '
        Me.RechNBonTextBox.Location = New System.Drawing.Point(138, 15)
        Me.RechNBonTextBox.Name = "RechNBonTextBox"
        Me.RechNBonTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(300, 18)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Rech/Date :"
        '
        'RechDateMaskedTextBox
        '
        Me.RechDateMaskedTextBox.Location = New System.Drawing.Point(390, 15)
        Me.RechDateMaskedTextBox.Mask = "00/00/0000"
        Me.RechDateMaskedTextBox.Name = "RechDateMaskedTextBox"
        Me.RechDateMaskedTextBox.Size = New System.Drawing.Size(80, 20)
        Me.RechDateMaskedTextBox.ValidatingType = GetType(Date)
        '
        'testCheckBox
        '
        Me.testCheckBox.AutoSize = True
        Me.testCheckBox.Checked = True
        Me.testCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.testCheckBox.Location = New System.Drawing.Point(520, 17)
        Me.testCheckBox.Name = "testCheckBox"
        Me.testCheckBox.Text = "Afficher Tous les Bons"
        Me.testCheckBox.UseVisualStyleBackColor = True
        '
        'Imp_BC
        '
        Me.Imp_BC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Imp_BC.Name = "Imp_BC"
        Me.Imp_BC.Text = "Ticket"
        Me.ToolTip1.SetToolTip(Me.Imp_BC, "Ticket de Caisse")
        Me.Imp_BC.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.Name = "Button3"
        Me.Button3.Text = "Ticket 2"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button4.Name = "Button4"
        Me.Button4.Text = "Bon A5"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Text = "Actualiser"
        Me.ToolStripButton7.ToolTipText = "Actualiser le Stock"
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
        'MouvementsBindingSource
        '
        Me.MouvementsBindingSource.DataMember = "Mouvements"
        Me.MouvementsBindingSource.DataSource = Me.DataSet_Divers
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
        'Mouvements_TotalBindingSource
        '
        Me.Mouvements_TotalBindingSource.DataMember = "Mouvements_Total"
        Me.Mouvements_TotalBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Mouvements_TousBindingSource
        '
        Me.Mouvements_TousBindingSource.DataMember = "Mouvements_Tous"
        Me.Mouvements_TousBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Detail_BLBindingSource
        '
        Me.Detail_BLBindingSource.DataMember = "Detail_BL"
        Me.Detail_BLBindingSource.DataSource = Me.DataSet_Divers
        '
        'Bon_de_Caisse_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1354, 661)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Bon_de_Caisse_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vente au Comptoir"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mouvements_DetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_Stock_PFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mouvement_toatl_busBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dernier_bonBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProduitDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mouvements_DetailDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilleProduitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MagasinsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer8.Panel1.ResumeLayout(False)
        Me.SplitContainer8.Panel1.PerformLayout()
        Me.SplitContainer8.Panel2.ResumeLayout(False)
        Me.SplitContainer8.Panel2.PerformLayout()
        CType(Me.SplitContainer8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer8.ResumeLayout(False)
        CType(Me.MouvementsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mouvements_TotalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mouvements_TousBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Divers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MouvementsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Un_utilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProduitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExerciceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabControl1.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.BindingNavigator3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator3.ResumeLayout(False)
        Me.BindingNavigator3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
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
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel1.PerformLayout()
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        Me.SplitContainer5.Panel2.PerformLayout()
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer5.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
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
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.Panel1.PerformLayout()
        Me.SplitContainer7.Panel2.ResumeLayout(False)
        Me.SplitContainer7.Panel2.PerformLayout()
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer7.ResumeLayout(False)
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.PreferencesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Detail_BLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents supp_lignes_Button As ToolStripButton
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents Renvora2017DataSet As Global.IxroRa.Renvora2017DataSet
    Friend WithEvents Mouvements_DetailBindingSource As BindingSource
    Friend WithEvents Mouvements_DetailTableAdapter As Global.IxroRa.Renvora2017DataSetTableAdapters.Mouvements_DetailTableAdapter
    Friend WithEvents TableAdapterManager As Global.IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager
    Friend WithEvents DataSet_tiers As Global.IxroRa.DataSet_tiers
    Friend WithEvents Etat_Stock_PFBindingSource As BindingSource
    Friend WithEvents Etat_Stock_PFTableAdapter As Global.IxroRa.DataSet_tiersTableAdapters.Etat_Stock_PFTableAdapter
    Friend WithEvents TableAdapterManager1 As Global.IxroRa.DataSet_tiersTableAdapters.TableAdapterManager
    Friend WithEvents Mouvement_toatl_busBindingSource As BindingSource
    Friend WithEvents Mouvement_toatl_busTableAdapter As Global.IxroRa.DataSet_tiersTableAdapters.Mouvement_toatl_busTableAdapter
    Friend WithEvents Dernier_bonBindingSource As BindingSource
    Friend WithEvents Dernier_bonTableAdapter As Global.IxroRa.DataSet_tiersTableAdapters.dernier_bonTableAdapter
    Friend WithEvents ProduitDataGridView As DataGridView
    Friend WithEvents Mouvements_DetailDataGridView As DataGridView
    Friend WithEvents FamilleProduitBindingSource As BindingSource
    Friend WithEvents Famille_produitTableAdapter As Global.IxroRa.Renvora2017DataSetTableAdapters.famille_produitTableAdapter
    Friend WithEvents MagasinsBindingSource As BindingSource
    Friend WithEvents MagasinsTableAdapter As Global.IxroRa.Renvora2017DataSetTableAdapters.magasinsTableAdapter
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents SplitContainer8 As SplitContainer
    Friend WithEvents MouvementsDataGridView As DataGridView
    Friend WithEvents RechDateMaskedTextBox As MaskedTextBox
    Friend WithEvents RechNBonTextBox As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Mouvements_TotalBindingSource As BindingSource
    Friend WithEvents Mouvements_TotalTableAdapter As Global.IxroRa.Renvora2017DataSetTableAdapters.Mouvements_TotalTableAdapter
    Friend WithEvents Mouvements_TousBindingSource As BindingSource
    Friend WithEvents Mouvements_TousTableAdapter As Global.IxroRa.Renvora2017DataSetTableAdapters.Mouvements_TousTableAdapter
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents DataSet_Divers As Global.IxroRa.DataSet_Divers
    Friend WithEvents MouvementsBindingSource As BindingSource
    Friend WithEvents MouvementsTableAdapter As Global.IxroRa.DataSet_DiversTableAdapters.MouvementsTableAdapter
    Friend WithEvents TableAdapterManager2 As Global.IxroRa.DataSet_DiversTableAdapters.TableAdapterManager
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents ToolStripLabel5 As ToolStripLabel
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents ToolStripButton5 As ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents Total_Bon As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As DataGridViewTextBoxColumn
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents ToolStripButton6 As ToolStripButton
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents ToolStripLabel6 As ToolStripLabel
    Friend WithEvents Un_utilisateurBindingSource As BindingSource
    Friend WithEvents Un_utilisateurTableAdapter As Global.IxroRa.DataSet_tiersTableAdapters.un_utilisateurTableAdapter
    Friend WithEvents ProduitBindingSource As BindingSource
    Friend WithEvents ProduitTableAdapter As Global.IxroRa.Renvora2017DataSetTableAdapters.produitTableAdapter
    Friend WithEvents testCheckBox As CheckBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents ExerciceBindingSource As BindingSource
    Friend WithEvents ExerciceTableAdapter As Global.IxroRa.Renvora2017DataSetTableAdapters.ExerciceTableAdapter
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Button3 As Button
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
End Class
