Partial Class Avoir_Fournisseur_Form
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.SplitContainer8 = New System.Windows.Forms.SplitContainer()
        Me.MouvementsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.idf_four = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Total_Bon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.RechNBonTextBox = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.RechDateMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.BindingNavigator3 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Num_BonTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Date_BonMaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.total_ventetextbox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.remise_produitTextBox = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.remise_bontextbox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Imp_feuille_invButton = New System.Windows.Forms.Button()
        Me.Nouveau_Button = New System.Windows.Forms.Button()
        Me.Valider_Button = New System.Windows.Forms.Button()
        Me.Modifier_Button = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RechTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer()
        Me.ProduitDataGridView = New System.Windows.Forms.DataGridView()
        Me.RefprodDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibelleprodDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantiteenstockDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button_Inserer = New System.Windows.Forms.Button()
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer()
        Me.MVT_detailDataGridView = New System.Windows.Forms.DataGridView()
        Me.idf_prod = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.montant_ht = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Mouvements_DetailDataGridView = New System.Windows.Forms.DataGridView()
        Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
        Me.DataSet_tiers = New IxroRa.DataSet_tiers()
        Me.MouvementsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MouvementsTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.MouvementsTableAdapter()
        Me.TableAdapterManager = New IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager()
        Me.Mouvements_DetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Mouvements_DetailTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.Mouvements_DetailTableAdapter()
        Me.Un_fournisseurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Un_fournisseurTableAdapter = New IxroRa.DataSet_tiersTableAdapters.un_fournisseurTableAdapter()
        Me.TableAdapterManager1 = New IxroRa.DataSet_tiersTableAdapters.TableAdapterManager()
        Me.Mouvement_toatl_busBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Mouvement_toatl_busTableAdapter = New IxroRa.DataSet_tiersTableAdapters.Mouvement_toatl_busTableAdapter()
        Me.Dernier_bonBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dernier_bonTableAdapter = New IxroRa.DataSet_tiersTableAdapters.dernier_bonTableAdapter()
        Me.Un_utilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Un_utilisateurTableAdapter = New IxroRa.DataSet_tiersTableAdapters.un_utilisateurTableAdapter()
        Me.Etat_Stock_MFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Etat_Stock_MFTableAdapter = New IxroRa.DataSet_tiersTableAdapters.Etat_Stock_MFTableAdapter()
        Me.FamilleProduitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Famille_produitTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.famille_produitTableAdapter()
        Me.MagasinsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MagasinsTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.magasinsTableAdapter()
        Me.FournisseurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FournisseurTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.fournisseurTableAdapter()
        Me.ProduitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProduitTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.produitTableAdapter()
        Me.ExerciceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExerciceTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.ExerciceTableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.SplitContainer8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer8.Panel1.SuspendLayout()
        Me.SplitContainer8.Panel2.SuspendLayout()
        Me.SplitContainer8.SuspendLayout()
        CType(Me.MouvementsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator3.SuspendLayout()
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
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        CType(Me.ProduitDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        CType(Me.MVT_detailDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.Mouvements_DetailDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MouvementsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mouvements_DetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Un_fournisseurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mouvement_toatl_busBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dernier_bonBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Un_utilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_Stock_MFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilleProduitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MagasinsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FournisseurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProduitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExerciceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1346, 632)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "       Vue Détail       "
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.TabPage2.Controls.Add(Me.SplitContainer1)
        '
        'SplitContainer8
        '
        Me.SplitContainer8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer8.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer8.Name = "SplitContainer8"
        Me.SplitContainer8.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer8.Size = New System.Drawing.Size(1340, 601)
        Me.SplitContainer8.SplitterDistance = 520
        '
        'SplitContainer8.Panel1
        '
        Me.SplitContainer8.Panel1.Controls.Add(Me.MouvementsDataGridView)
        '
        'SplitContainer8.Panel2
        '
        Me.SplitContainer8.Panel2.Controls.Add(Me.Label17)
        Me.SplitContainer8.Panel2.Controls.Add(Me.RechNBonTextBox)
        Me.SplitContainer8.Panel2.Controls.Add(Me.Label16)
        Me.SplitContainer8.Panel2.Controls.Add(Me.RechDateMaskedTextBox)
        '
        'MouvementsDataGridView
        '
        Me.MouvementsDataGridView.AllowUserToAddRows = False
        Me.MouvementsDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MouvementsDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.MouvementsDataGridView.AutoGenerateColumns = False
        Me.MouvementsDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.MouvementsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MouvementsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.idf_four, Me.Total_Bon, Me.DataGridViewTextBoxColumn24})
        Me.MouvementsDataGridView.DataSource = Me.MouvementsBindingSource
        Me.MouvementsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MouvementsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.MouvementsDataGridView.Name = "MouvementsDataGridView"
        Me.MouvementsDataGridView.ReadOnly = True
        Me.MouvementsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MouvementsDataGridView.Size = New System.Drawing.Size(600, 300)
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "num_Bon"
        Me.DataGridViewTextBoxColumn3.HeaderText = "N° Bon"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "date_bon"
        DataGridViewCellStyle2.Format = "d"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn5.HeaderText = "Date Bon"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'idf_four
        '
        Me.idf_four.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.idf_four.DataPropertyName = "idf_four"
        Me.idf_four.DataSource = Me.FournisseurBindingSource
        Me.idf_four.DisplayMember = "nom_four"
        Me.idf_four.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.idf_four.HeaderText = "Fournisseur"
        Me.idf_four.Name = "idf_four"
        Me.idf_four.ReadOnly = True
        Me.idf_four.ValueMember = "idf_four"
        '
        'Total_Bon
        '
        Me.Total_Bon.DataPropertyName = "Total_Bon"
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Total_Bon.DefaultCellStyle = DataGridViewCellStyle3
        Me.Total_Bon.HeaderText = "Total TTC"
        Me.Total_Bon.Name = "Total_Bon"
        Me.Total_Bon.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Observation"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Observation"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(20, 18)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Rech. / N° Bon :"
        '
        'RechNBonTextBox
        '
        Me.RechNBonTextBox.Location = New System.Drawing.Point(140, 15)
        Me.RechNBonTextBox.Name = "RechNBonTextBox"
        Me.RechNBonTextBox.Size = New System.Drawing.Size(150, 20)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(330, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Rech. / Date :"
        '
        'RechDateMaskedTextBox
        '
        Me.RechDateMaskedTextBox.Location = New System.Drawing.Point(430, 15)
        Me.RechDateMaskedTextBox.Mask = "00/00/0000"
        Me.RechDateMaskedTextBox.Name = "RechDateMaskedTextBox"
        Me.RechDateMaskedTextBox.Size = New System.Drawing.Size(80, 20)
        Me.RechDateMaskedTextBox.ValidatingType = GetType(Date)
        '
        'BindingNavigator3
        '
        Me.BindingNavigator3.AddNewItem = Nothing
        Me.BindingNavigator3.BindingSource = Me.MouvementsBindingSource
        Me.BindingNavigator3.CountItem = Me.ToolStripLabel3
        Me.BindingNavigator3.CountItemFormat = "de {0}"
        Me.BindingNavigator3.DeleteItem = Nothing
        Me.BindingNavigator3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel4, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator3, Me.ToolStripTextBox1, Me.ToolStripLabel3, Me.ToolStripSeparator4, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripLabel5, Me.ToolStripSeparator6, Me.ToolStripButton5, Me.ToolStripSeparator7, Me.ToolStripButton6, Me.ToolStripSeparator8, Me.ToolStripLabel6})
        Me.BindingNavigator3.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator3.MoveFirstItem = Me.ToolStripButton1
        Me.BindingNavigator3.MoveLastItem = Me.ToolStripButton4
        Me.BindingNavigator3.MoveNextItem = Me.ToolStripButton3
        Me.BindingNavigator3.MovePreviousItem = Me.ToolStripButton2
        Me.BindingNavigator3.Name = "BindingNavigator3"
        Me.BindingNavigator3.PositionItem = Me.ToolStripTextBox1
        Me.BindingNavigator3.Text = "BindingNavigator3"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Text = "     "
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Text = "de {0}"
        Me.ToolStripLabel3.ToolTipText = "Nombre total d'éléments"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Text = "|<"
        Me.ToolStripButton1.ToolTipText = "Placer en premier"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Text = "<"
        Me.ToolStripButton2.ToolTipText = "Déplacer vers le haut"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Position actuelle"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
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
        Me.ToolStripButton4.Text = ">|"
        Me.ToolStripButton4.ToolTipText = "Placer en dernier"
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Text = "     "
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Text = "Imprimer"
        Me.ToolStripButton5.ToolTipText = "Imprimer le Bon de Retour Fournisseur"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Text = "Supprimer"
        Me.ToolStripButton6.ToolTipText = "Supprimer le Bon sélectionné"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Text = "     "
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer1.Size = New System.Drawing.Size(1340, 626)
        Me.SplitContainer1.SplitterDistance = 200
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer4)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer4
        '
        Me.SplitContainer4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Size = New System.Drawing.Size(1336, 196)
        Me.SplitContainer4.SplitterDistance = 470
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.BackColor = System.Drawing.Color.Khaki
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
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.AddNewItem = Nothing
        Me.BindingNavigator2.BindingSource = Me.MouvementsBindingSource
        Me.BindingNavigator2.CountItem = Me.BindingNavigatorCountItem1
        Me.BindingNavigator2.CountItemFormat = "de {0}"
        Me.BindingNavigator2.DeleteItem = Nothing
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1})
        Me.BindingNavigator2.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator2.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigator2.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigator2.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.BindingNavigator2.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.PositionItem = Me.BindingNavigatorPositionItem1
        Me.BindingNavigator2.Text = "BindingNavigator2"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Text = "de {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "Nombre total d'éléments"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Text = "     "
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.Text = "|<"
        Me.BindingNavigatorMoveFirstItem1.ToolTipText = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.Text = "<"
        Me.BindingNavigatorMovePreviousItem1.ToolTipText = "Déplacer vers le haut"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "Position actuelle"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 25)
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
        Me.BindingNavigatorMoveLastItem1.Text = ">|"
        Me.BindingNavigatorMoveLastItem1.ToolTipText = "Placer en dernier"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "N° Bon :"
        '
        'Num_BonTextBox
        '
        Me.Num_BonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MouvementsBindingSource, "num_Bon", True))
        Me.Num_BonTextBox.Location = New System.Drawing.Point(90, 37)
        Me.Num_BonTextBox.Name = "Num_BonTextBox"
        Me.Num_BonTextBox.ReadOnly = True
        Me.Num_BonTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(210, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Date Bon :"
        '
        'Date_BonMaskedTextBox1
        '
        Me.Date_BonMaskedTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MouvementsBindingSource, "date_bon", True))
        Me.Date_BonMaskedTextBox1.Location = New System.Drawing.Point(280, 37)
        Me.Date_BonMaskedTextBox1.Mask = "00/00/0000"
        Me.Date_BonMaskedTextBox1.Name = "Date_BonMaskedTextBox1"
        Me.Date_BonMaskedTextBox1.Size = New System.Drawing.Size(80, 20)
        Me.Date_BonMaskedTextBox1.ValidatingType = GetType(Date)
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(400, 35)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox1.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 68)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Observation :"
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MouvementsBindingSource, "Observation", True))
        Me.TextBox2.Location = New System.Drawing.Point(90, 65)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(290, 20)
        '
        'SplitContainer5
        '
        Me.SplitContainer5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        Me.SplitContainer5.Size = New System.Drawing.Size(858, 192)
        Me.SplitContainer5.SplitterDistance = 560
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.AutoScroll = True
        Me.SplitContainer5.Panel1.BackColor = System.Drawing.Color.Khaki
        Me.SplitContainer5.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer5.Panel1.Controls.Add(Me.TextBox1)
        Me.SplitContainer5.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer5.Panel1.Controls.Add(Me.TextBox3)
        Me.SplitContainer5.Panel1.Controls.Add(Me.Label9)
        Me.SplitContainer5.Panel1.Controls.Add(Me.TextBox4)
        Me.SplitContainer5.Panel1.Controls.Add(Me.PictureBox2)
        Me.SplitContainer5.Panel1.Controls.Add(Me.Button5)
        Me.SplitContainer5.Panel1.Controls.Add(Me.TableLayoutPanel2)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer5.Panel2.Controls.Add(Me.TableLayoutPanel1)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Fournisseur :"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Un_fournisseurBindingSource, "nom_four", True))
        Me.TextBox1.Location = New System.Drawing.Point(100, 10)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(170, 20)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Adresse :"
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Un_fournisseurBindingSource, "adresse_four", True))
        Me.TextBox3.Location = New System.Drawing.Point(100, 38)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(170, 20)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 69)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Tél. :"
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Un_fournisseurBindingSource, "tel_four", True))
        Me.TextBox4.Location = New System.Drawing.Point(100, 66)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(170, 20)
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(10, 100)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox2.TabStop = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(100, 100)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(100, 27)
        Me.Button5.Text = "Remise"
        Me.ToolTip1.SetToolTip(Me.Button5, "Remise sur le Bon")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.total_ventetextbox, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.remise_produitTextBox, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.remise_bontextbox, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label13, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox7, 1, 3)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(285, 10)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(215, 120)
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label10.AutoSize = True
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Total HT :"
        '
        'total_ventetextbox
        '
        Me.total_ventetextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mouvement_toatl_busBindingSource, "Tot_achat", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.total_ventetextbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.total_ventetextbox.Name = "total_ventetextbox"
        Me.total_ventetextbox.ReadOnly = True
        Me.total_ventetextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label11.AutoSize = True
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Remise Produits :"
        '
        'remise_produitTextBox
        '
        Me.remise_produitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mouvement_toatl_busBindingSource, "total_remise_achat", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.remise_produitTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.remise_produitTextBox.Name = "remise_produitTextBox"
        Me.remise_produitTextBox.ReadOnly = True
        Me.remise_produitTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label12.AutoSize = True
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Remise :"
        '
        'remise_bontextbox
        '
        Me.remise_bontextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mouvement_toatl_busBindingSource, "montant_remise", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.remise_bontextbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.remise_bontextbox.Name = "remise_bontextbox"
        Me.remise_bontextbox.ReadOnly = True
        Me.remise_bontextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label13.AutoSize = True
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Net à Payer :"
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mouvement_toatl_busBindingSource, "net_achat", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.TextBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.InsetDouble
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Imp_feuille_invButton, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Nouveau_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Valider_Button, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Modifier_Button, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Button4, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(280, 150)
        '
        'Imp_feuille_invButton
        '
        Me.Imp_feuille_invButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Imp_feuille_invButton.Name = "Imp_feuille_invButton"
        Me.Imp_feuille_invButton.Text = "&Imprimer"
        Me.ToolTip1.SetToolTip(Me.Imp_feuille_invButton, "Imprimer le Bon de Retour Fournisseur")
        Me.Imp_feuille_invButton.UseVisualStyleBackColor = True
        '
        'Nouveau_Button
        '
        Me.Nouveau_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Nouveau_Button.Name = "Nouveau_Button"
        Me.Nouveau_Button.Text = "Nouveau"
        Me.ToolTip1.SetToolTip(Me.Nouveau_Button, "Nouveau Bon de Retour Fournisseur")
        Me.Nouveau_Button.UseVisualStyleBackColor = True
        '
        'Valider_Button
        '
        Me.Valider_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Valider_Button.Name = "Valider_Button"
        Me.Valider_Button.Text = "Valider"
        Me.ToolTip1.SetToolTip(Me.Valider_Button, "Valider le Bon")
        Me.Valider_Button.UseVisualStyleBackColor = True
        '
        'Modifier_Button
        '
        Me.Modifier_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Modifier_Button.Name = "Modifier_Button"
        Me.Modifier_Button.Text = "Modifier"
        Me.ToolTip1.SetToolTip(Me.Modifier_Button, "Modifier le Bon")
        Me.Modifier_Button.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "Supprimer"
        Me.ToolTip1.SetToolTip(Me.Button2, "Supprimer le Bon")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button4.Name = "Button4"
        Me.Button4.Text = "Fiche Four."
        Me.ToolTip1.SetToolTip(Me.Button4, "Fiche de crédit du Fournisseur")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Size = New System.Drawing.Size(1336, 418)
        Me.SplitContainer2.SplitterDistance = 420
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer7)
        '
        'SplitContainer3
        '
        Me.SplitContainer3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer3.Size = New System.Drawing.Size(416, 414)
        Me.SplitContainer3.SplitterDistance = 45
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.Label5)
        Me.SplitContainer3.Panel1.Controls.Add(Me.RechTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer3.Panel1.Controls.Add(Me.PictureBox3)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.SplitContainer6)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Rech. :"
        '
        'RechTextBox
        '
        Me.RechTextBox.Location = New System.Drawing.Point(55, 10)
        Me.RechTextBox.Name = "RechTextBox"
        Me.RechTextBox.Size = New System.Drawing.Size(160, 20)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(220, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(60, 24)
        Me.Button1.Text = "Fiche"
        Me.ToolTip1.SetToolTip(Me.Button1, "Fiche de l'Article")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(395, 36)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(1, 1)
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'SplitContainer6
        '
        Me.SplitContainer6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Name = "SplitContainer6"
        Me.SplitContainer6.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer6.Size = New System.Drawing.Size(412, 336)
        Me.SplitContainer6.SplitterDistance = 280
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.ProduitDataGridView)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.Button_Inserer)
        '
        'ProduitDataGridView
        '
        Me.ProduitDataGridView.AllowUserToAddRows = False
        Me.ProduitDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ProduitDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.ProduitDataGridView.AutoGenerateColumns = False
        Me.ProduitDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ProduitDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ProduitDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RefprodDataGridViewTextBoxColumn, Me.LibelleprodDataGridViewTextBoxColumn, Me.UMDataGridViewTextBoxColumn, Me.QuantiteenstockDataGridViewTextBoxColumn})
        Me.ProduitDataGridView.DataSource = Me.Etat_Stock_MFBindingSource
        Me.ProduitDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProduitDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ProduitDataGridView.Name = "ProduitDataGridView"
        Me.ProduitDataGridView.ReadOnly = True
        Me.ProduitDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ProduitDataGridView.Size = New System.Drawing.Size(600, 300)
        '
        'RefprodDataGridViewTextBoxColumn
        '
        Me.RefprodDataGridViewTextBoxColumn.DataPropertyName = "ref_prod"
        Me.RefprodDataGridViewTextBoxColumn.HeaderText = "Réf."
        Me.RefprodDataGridViewTextBoxColumn.Name = "RefprodDataGridViewTextBoxColumn"
        Me.RefprodDataGridViewTextBoxColumn.ReadOnly = True
        Me.RefprodDataGridViewTextBoxColumn.Width = 80
        '
        'LibelleprodDataGridViewTextBoxColumn
        '
        Me.LibelleprodDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.LibelleprodDataGridViewTextBoxColumn.DataPropertyName = "libelle_prod"
        Me.LibelleprodDataGridViewTextBoxColumn.HeaderText = "Désignation"
        Me.LibelleprodDataGridViewTextBoxColumn.Name = "LibelleprodDataGridViewTextBoxColumn"
        Me.LibelleprodDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UMDataGridViewTextBoxColumn
        '
        Me.UMDataGridViewTextBoxColumn.DataPropertyName = "UM"
        Me.UMDataGridViewTextBoxColumn.HeaderText = "UM"
        Me.UMDataGridViewTextBoxColumn.Name = "UMDataGridViewTextBoxColumn"
        Me.UMDataGridViewTextBoxColumn.ReadOnly = True
        Me.UMDataGridViewTextBoxColumn.Width = 50
        '
        'QuantiteenstockDataGridViewTextBoxColumn
        '
        Me.QuantiteenstockDataGridViewTextBoxColumn.DataPropertyName = "Quantite_en_stock"
        Me.QuantiteenstockDataGridViewTextBoxColumn.HeaderText = "Qté Stock"
        Me.QuantiteenstockDataGridViewTextBoxColumn.Name = "QuantiteenstockDataGridViewTextBoxColumn"
        Me.QuantiteenstockDataGridViewTextBoxColumn.ReadOnly = True
        Me.QuantiteenstockDataGridViewTextBoxColumn.Width = 70
        '
        'Button_Inserer
        '
        Me.Button_Inserer.Location = New System.Drawing.Point(10, 8)
        Me.Button_Inserer.Name = "Button_Inserer"
        Me.Button_Inserer.Size = New System.Drawing.Size(120, 27)
        Me.Button_Inserer.Text = "Insérer >>"
        Me.ToolTip1.SetToolTip(Me.Button_Inserer, "Insérer l'Article dans le Bon")
        Me.Button_Inserer.UseVisualStyleBackColor = True
        '
        'SplitContainer7
        '
        Me.SplitContainer7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer7.Name = "SplitContainer7"
        Me.SplitContainer7.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer7.Size = New System.Drawing.Size(908, 410)
        Me.SplitContainer7.SplitterDistance = 340
        '
        'SplitContainer7.Panel1
        '
        Me.SplitContainer7.Panel1.Controls.Add(Me.MVT_detailDataGridView)
        Me.SplitContainer7.Panel1.Controls.Add(Me.BindingNavigator1)
        '
        'MVT_detailDataGridView
        '
        Me.MVT_detailDataGridView.AllowUserToAddRows = False
        Me.MVT_detailDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MVT_detailDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.MVT_detailDataGridView.AutoGenerateColumns = False
        Me.MVT_detailDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.MVT_detailDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MVT_detailDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.idf_prod, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn11, Me.montant_ht, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn13})
        Me.MVT_detailDataGridView.DataSource = Me.Mouvements_DetailBindingSource
        Me.MVT_detailDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MVT_detailDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.MVT_detailDataGridView.Name = "MVT_detailDataGridView"
        Me.MVT_detailDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.MVT_detailDataGridView.Size = New System.Drawing.Size(600, 300)
        '
        'idf_prod
        '
        Me.idf_prod.DataPropertyName = "idf_prod"
        Me.idf_prod.DataSource = Me.ProduitBindingSource
        Me.idf_prod.DisplayMember = "ref_prod"
        Me.idf_prod.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.idf_prod.HeaderText = "Réf."
        Me.idf_prod.Name = "idf_prod"
        Me.idf_prod.ReadOnly = True
        Me.idf_prod.ValueMember = "idf_prod"
        Me.idf_prod.Width = 80
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "libelle_prod"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Désignation"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "nbr_carton"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Quantité"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 70
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "prix_achat"
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn11.HeaderText = "Prix Achat"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 90
        '
        'montant_ht
        '
        Me.montant_ht.DataPropertyName = "montant_ht"
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.montant_ht.DefaultCellStyle = DataGridViewCellStyle7
        Me.montant_ht.HeaderText = "Montant HT"
        Me.montant_ht.Name = "montant_ht"
        Me.montant_ht.ReadOnly = True
        Me.montant_ht.Width = 90
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "taux_tva"
        Me.DataGridViewTextBoxColumn8.HeaderText = "TVA (%)"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 60
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "taux_remise"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Remise (%)"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 70
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "sous_total"
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn13.HeaderText = "Montant TTC"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 100
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.Mouvements_DetailBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.CountItemFormat = "de {0}"
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripLabel1, Me.ToolStripSeparator1, Me.sauv_lignes_Button, Me.ToolStripSeparator2, Me.supp_lignes_Button, Me.ToolStripSeparator5})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "|<"
        Me.BindingNavigatorMoveFirstItem.ToolTipText = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "<"
        Me.BindingNavigatorMovePreviousItem.ToolTipText = "Déplacer vers le haut"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Position actuelle"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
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
        Me.BindingNavigatorMoveLastItem.Text = ">|"
        Me.BindingNavigatorMoveLastItem.ToolTipText = "Placer en dernier"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "     "
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'sauv_lignes_Button
        '
        Me.sauv_lignes_Button.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.sauv_lignes_Button.Name = "sauv_lignes_Button"
        Me.sauv_lignes_Button.Text = "Enregistrer"
        Me.sauv_lignes_Button.ToolTipText = "Enregistrer les lignes"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'supp_lignes_Button
        '
        Me.supp_lignes_Button.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.supp_lignes_Button.Name = "supp_lignes_Button"
        Me.supp_lignes_Button.Text = "Supprimer"
        Me.supp_lignes_Button.ToolTipText = "Supprimer la ligne"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'Mouvements_DetailDataGridView
        '
        Me.Mouvements_DetailDataGridView.Name = "Mouvements_DetailDataGridView"
        Me.Mouvements_DetailDataGridView.Visible = False
        '
        'Renvora2017DataSet
        '
        Me.Renvora2017DataSet.DataSetName = "Renvora2017DataSet"
        Me.Renvora2017DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataSet_tiers
        '
        Me.DataSet_tiers.DataSetName = "DataSet_tiers"
        Me.DataSet_tiers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MouvementsBindingSource
        '
        Me.MouvementsBindingSource.DataMember = "Mouvements"
        Me.MouvementsBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'MouvementsTableAdapter
        '
        Me.MouvementsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        '
        'Mouvements_DetailBindingSource
        '
        Me.Mouvements_DetailBindingSource.DataMember = "Mouvements_Detail"
        Me.Mouvements_DetailBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Mouvements_DetailTableAdapter
        '
        Me.Mouvements_DetailTableAdapter.ClearBeforeFill = True
        '
        'Un_fournisseurBindingSource
        '
        Me.Un_fournisseurBindingSource.DataMember = "un_fournisseur"
        Me.Un_fournisseurBindingSource.DataSource = Me.DataSet_tiers
        '
        'Un_fournisseurTableAdapter
        '
        Me.Un_fournisseurTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        '
        'Mouvement_toatl_busBindingSource
        '
        Me.Mouvement_toatl_busBindingSource.DataMember = "Mouvement_toatl_bus"
        Me.Mouvement_toatl_busBindingSource.DataSource = Me.DataSet_tiers
        '
        'Mouvement_toatl_busTableAdapter
        '
        Me.Mouvement_toatl_busTableAdapter.ClearBeforeFill = True
        '
        'Dernier_bonBindingSource
        '
        Me.Dernier_bonBindingSource.DataMember = "dernier_bon"
        Me.Dernier_bonBindingSource.DataSource = Me.DataSet_tiers
        '
        'Dernier_bonTableAdapter
        '
        Me.Dernier_bonTableAdapter.ClearBeforeFill = True
        '
        'Un_utilisateurBindingSource
        '
        Me.Un_utilisateurBindingSource.DataMember = "un_utilisateur"
        Me.Un_utilisateurBindingSource.DataSource = Me.DataSet_tiers
        '
        'Un_utilisateurTableAdapter
        '
        Me.Un_utilisateurTableAdapter.ClearBeforeFill = True
        '
        'Etat_Stock_MFBindingSource
        '
        Me.Etat_Stock_MFBindingSource.DataMember = "Etat_Stock_MF"
        Me.Etat_Stock_MFBindingSource.DataSource = Me.DataSet_tiers
        '
        'Etat_Stock_MFTableAdapter
        '
        Me.Etat_Stock_MFTableAdapter.ClearBeforeFill = True
        '
        'FamilleProduitBindingSource
        '
        Me.FamilleProduitBindingSource.DataMember = "famille_produit"
        Me.FamilleProduitBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Famille_produitTableAdapter
        '
        Me.Famille_produitTableAdapter.ClearBeforeFill = True
        '
        'MagasinsBindingSource
        '
        Me.MagasinsBindingSource.DataMember = "magasins"
        Me.MagasinsBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'MagasinsTableAdapter
        '
        Me.MagasinsTableAdapter.ClearBeforeFill = True
        '
        'FournisseurBindingSource
        '
        Me.FournisseurBindingSource.DataMember = "fournisseur"
        Me.FournisseurBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'FournisseurTableAdapter
        '
        Me.FournisseurTableAdapter.ClearBeforeFill = True
        '
        'ProduitBindingSource
        '
        Me.ProduitBindingSource.DataMember = "produit"
        Me.ProduitBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'ProduitTableAdapter
        '
        Me.ProduitTableAdapter.ClearBeforeFill = True
        '
        'ExerciceBindingSource
        '
        Me.ExerciceBindingSource.DataMember = "Exercice"
        Me.ExerciceBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'ExerciceTableAdapter
        '
        Me.ExerciceTableAdapter.ClearBeforeFill = True
        '
        'ToolTip1
        '
        '
        'Avoir_Fournisseur_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1354, 661)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Avoir_Fournisseur_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bon de Retour Fournisseur"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ExerciceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProduitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FournisseurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MagasinsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilleProduitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_Stock_MFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Un_utilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dernier_bonBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mouvement_toatl_busBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Un_fournisseurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mouvements_DetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MouvementsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mouvements_DetailDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MVT_detailDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer7.ResumeLayout(False)
        Me.SplitContainer7.Panel2.ResumeLayout(False)
        Me.SplitContainer7.Panel2.PerformLayout()
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.Panel1.PerformLayout()
        CType(Me.ProduitDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer6.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        Me.SplitContainer6.Panel2.PerformLayout()
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.Panel2.PerformLayout()
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer5.ResumeLayout(False)
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        Me.SplitContainer5.Panel2.PerformLayout()
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.Panel2.PerformLayout()
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel1.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.BindingNavigator3.ResumeLayout(False)
        Me.BindingNavigator3.PerformLayout()
        CType(Me.BindingNavigator3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MouvementsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainer8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer8.ResumeLayout(False)
        Me.SplitContainer8.Panel2.ResumeLayout(False)
        Me.SplitContainer8.Panel2.PerformLayout()
        Me.SplitContainer8.Panel1.ResumeLayout(False)
        Me.SplitContainer8.Panel1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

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
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Renvora2017DataSet As IxroRa.Renvora2017DataSet
    Friend WithEvents MouvementsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MouvementsTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.MouvementsTableAdapter
    Friend WithEvents TableAdapterManager As IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Mouvements_DetailTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.Mouvements_DetailTableAdapter
    Friend WithEvents Mouvements_DetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_tiers As IxroRa.DataSet_tiers
    Friend WithEvents Un_fournisseurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Un_fournisseurTableAdapter As IxroRa.DataSet_tiersTableAdapters.un_fournisseurTableAdapter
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
    Friend WithEvents SplitContainer8 As System.Windows.Forms.SplitContainer
    Friend WithEvents MouvementsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RechDateMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents RechNBonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents FournisseurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FournisseurTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.fournisseurTableAdapter
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel6 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Un_utilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Un_utilisateurTableAdapter As IxroRa.DataSet_tiersTableAdapters.un_utilisateurTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents idf_four As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Total_Bon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProduitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProduitTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.produitTableAdapter
    Friend WithEvents ExerciceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExerciceTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.ExerciceTableAdapter
End Class
