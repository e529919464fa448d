Partial Class Avoir_client_Form
    Inherits System.Windows.Forms.Form


    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.Choix_BL_Boutton = New System.Windows.Forms.Button()
        Me.MouvementsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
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
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Un_clientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_tiers = New IxroRa.DataSet_tiers()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.total_ventetextbox = New System.Windows.Forms.TextBox()
        Me.Mouvement_toatl_busBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.remise_produitTextBox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.remise_bontextbox = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Nouveau_Button = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Imp_RC = New System.Windows.Forms.Button()
        Me.Valider_Button = New System.Windows.Forms.Button()
        Me.Modifier_Button = New System.Windows.Forms.Button()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RechTextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer()
        Me.ProduitDataGridView = New System.Windows.Forms.DataGridView()
        Me.Etat_Stock_PFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button_Inserer = New System.Windows.Forms.Button()
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer()
        Me.Mouvements_DetailDataGridView = New System.Windows.Forms.DataGridView()
        Me.ProduitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Mouvements_DetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.MagasinsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FamilleProduitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MouvementsTableAdapter = New IxroRa.DataSet_DiversTableAdapters.MouvementsTableAdapter()
        Me.TableAdapterManager = New IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager()
        Me.Famille_produitTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.famille_produitTableAdapter()
        Me.MagasinsTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.magasinsTableAdapter()
        Me.Mouvements_DetailTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.Mouvements_DetailTableAdapter()
        Me.Un_clientTableAdapter = New IxroRa.DataSet_tiersTableAdapters.Un_clientTableAdapter()
        Me.TableAdapterManager1 = New IxroRa.DataSet_tiersTableAdapters.TableAdapterManager()
        Me.Etat_Stock_PFTableAdapter = New IxroRa.DataSet_tiersTableAdapters.Etat_Stock_PFTableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Dernier_bonBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dernier_bonTableAdapter = New IxroRa.DataSet_tiersTableAdapters.dernier_bonTableAdapter()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.SplitContainer8 = New System.Windows.Forms.SplitContainer()
        Me.MouvementsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.idf_client = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.ClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Total_Bon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RechDateMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.RechNBonTextBox = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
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
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ClientTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.clientTableAdapter()
        Me.DataSet_Divers = New IxroRa.DataSet_Divers()
        Me.Detail_BLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Detail_BLTableAdapter = New IxroRa.DataSet_DiversTableAdapters.Detail_BLTableAdapter()
        Me.TableAdapterManager2 = New IxroRa.DataSet_DiversTableAdapters.TableAdapterManager()
        Me.Mouvement_toatl_busTableAdapter = New IxroRa.DataSet_tiersTableAdapters.Mouvement_toatl_busTableAdapter()
        Me.Un_utilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Un_utilisateurTableAdapter = New IxroRa.DataSet_tiersTableAdapters.un_utilisateurTableAdapter()
        Me.ProduitTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.produitTableAdapter()
        Me.ExerciceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExerciceTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.ExerciceTableAdapter()
        Me.idf_prod = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RefprodDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibelleprodDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantiteenstockDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.montant_ht = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.MouvementsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator2.SuspendLayout()
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Un_clientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.Mouvement_toatl_busBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.ProduitDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_Stock_PFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        CType(Me.Mouvements_DetailDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProduitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mouvements_DetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.MagasinsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilleProduitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dernier_bonBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.SplitContainer8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer8.Panel1.SuspendLayout()
        Me.SplitContainer8.Panel2.SuspendLayout()
        Me.SplitContainer8.SuspendLayout()
        CType(Me.MouvementsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataSet_Divers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Detail_BLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Un_utilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExerciceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 3)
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
        Me.SplitContainer1.TabIndex = 1
        '
        'SplitContainer4
        '
        Me.SplitContainer4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.IsSplitterFixed = True
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.AutoScroll = True
        Me.SplitContainer4.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer4.Panel1.Controls.Add(Me.Choix_BL_Boutton)
        Me.SplitContainer4.Panel1.Controls.Add(Me.PictureBox1)
        Me.SplitContainer4.Panel1.Controls.Add(Me.BindingNavigator2)
        Me.SplitContainer4.Panel1.Controls.Add(Me.TextBox2)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Label8)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Date_BonMaskedTextBox1)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Num_BonTextBox)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Label4)
        Me.SplitContainer4.Panel1.Controls.Add(Me.Label3)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.SplitContainer5)
        Me.SplitContainer4.Size = New System.Drawing.Size(1340, 160)
        Me.SplitContainer4.SplitterDistance = 404
        Me.SplitContainer4.TabIndex = 0
        '
        'Choix_BL_Boutton
        '
        Me.Choix_BL_Boutton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Choix_BL_Boutton.Location = New System.Drawing.Point(87, 71)
        Me.Choix_BL_Boutton.Name = "Choix_BL_Boutton"
        Me.Choix_BL_Boutton.Size = New System.Drawing.Size(131, 23)
        Me.Choix_BL_Boutton.TabIndex = 12
        Me.Choix_BL_Boutton.Text = "Choisir un BL"
        Me.Choix_BL_Boutton.UseVisualStyleBackColor = True
        '
        'MouvementsBindingSource
        '
        Me.MouvementsBindingSource.DataMember = "Mouvements"
        Me.MouvementsBindingSource.DataSource = Me.DataSet_Divers
        '
        'Renvora2017DataSet
        '
        Me.Renvora2017DataSet.DataSetName = "Renvora2017DataSet"
        Me.Renvora2017DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(368, 34)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(29, 22)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Modifier la date du Bon")
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.AddNewItem = Nothing
        Me.BindingNavigator2.BindingSource = Me.MouvementsBindingSource
        Me.BindingNavigator2.CountItem = Me.BindingNavigatorCountItem1
        Me.BindingNavigator2.DeleteItem = Nothing
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1})
        Me.BindingNavigator2.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator2.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigator2.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigator2.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.BindingNavigator2.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.PositionItem = Me.BindingNavigatorPositionItem1
        Me.BindingNavigator2.Size = New System.Drawing.Size(400, 25)
        Me.BindingNavigator2.TabIndex = 3
        Me.BindingNavigator2.Text = "BindingNavigator2"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(37, 22)
        Me.BindingNavigatorCountItem1.Text = "de {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "Nombre total d'éléments"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(88, 22)
        Me.ToolStripLabel2.Text = "                           "
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem1.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem1.Text = "Déplacer vers le haut"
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
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem1.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem1.Text = "Placer en dernier"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MouvementsBindingSource, "Observation", True))
        Me.TextBox2.Location = New System.Drawing.Point(13, 118)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(384, 32)
        Me.TextBox2.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 98)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 17)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Observation"
        '
        'Date_BonMaskedTextBox1
        '
        Me.Date_BonMaskedTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MouvementsBindingSource, "date_bon", True))
        Me.Date_BonMaskedTextBox1.Location = New System.Drawing.Point(266, 36)
        Me.Date_BonMaskedTextBox1.Mask = "00/00/0000"
        Me.Date_BonMaskedTextBox1.Name = "Date_BonMaskedTextBox1"
        Me.Date_BonMaskedTextBox1.ReadOnly = True
        Me.Date_BonMaskedTextBox1.Size = New System.Drawing.Size(84, 20)
        Me.Date_BonMaskedTextBox1.TabIndex = 0
        Me.Date_BonMaskedTextBox1.ValidatingType = GetType(Date)
        '
        'Num_BonTextBox
        '
        Me.Num_BonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MouvementsBindingSource, "num_Bon", True))
        Me.Num_BonTextBox.Location = New System.Drawing.Point(87, 36)
        Me.Num_BonTextBox.Name = "Num_BonTextBox"
        Me.Num_BonTextBox.ReadOnly = True
        Me.Num_BonTextBox.Size = New System.Drawing.Size(108, 20)
        Me.Num_BonTextBox.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "N° Bon :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(202, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Date Bon :"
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
        Me.SplitContainer5.Panel1.AutoScroll = True
        Me.SplitContainer5.Panel1.BackColor = System.Drawing.Color.Khaki
        Me.SplitContainer5.Panel1.Controls.Add(Me.PictureBox2)
        Me.SplitContainer5.Panel1.Controls.Add(Me.TextBox4)
        Me.SplitContainer5.Panel1.Controls.Add(Me.TextBox3)
        Me.SplitContainer5.Panel1.Controls.Add(Me.TextBox1)
        Me.SplitContainer5.Panel1.Controls.Add(Me.Label9)
        Me.SplitContainer5.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer5.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer5.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.SplitContainer5.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer5.Size = New System.Drawing.Size(932, 160)
        Me.SplitContainer5.SplitterDistance = 280
        Me.SplitContainer5.TabIndex = 0
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(244, 33)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(29, 22)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 9
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "Modifier le Client")
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Un_clientBindingSource, "tel_client", True))
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(18, 127)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(255, 20)
        Me.TextBox4.TabIndex = 5
        '
        'Un_clientBindingSource
        '
        Me.Un_clientBindingSource.DataMember = "Un_client"
        Me.Un_clientBindingSource.DataSource = Me.DataSet_tiers
        '
        'DataSet_tiers
        '
        Me.DataSet_tiers.DataSetName = "DataSet_tiers"
        Me.DataSet_tiers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Un_clientBindingSource, "adresse_client", True))
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(18, 80)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(255, 20)
        Me.TextBox3.TabIndex = 4
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Un_clientBindingSource, "nom_client", True))
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(21, 33)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(217, 20)
        Me.TextBox1.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(18, 107)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(28, 17)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Tél."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(18, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Adresse"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(18, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Client"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoScroll = True
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.InsetDouble
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.59871!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 64.40129!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.total_ventetextbox, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.remise_produitTextBox, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label13, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox7, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Button5, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.remise_bontextbox, 1, 2)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.60241!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 49.39759!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(448, 156)
        Me.TableLayoutPanel2.TabIndex = 13
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(6, 3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 34)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Total HT"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(6, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 33)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Total TVA"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(6, 117)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 36)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Total TTC"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'total_ventetextbox
        '
        Me.total_ventetextbox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.total_ventetextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mouvement_toatl_busBindingSource, "tot_vente", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.total_ventetextbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.total_ventetextbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total_ventetextbox.ForeColor = System.Drawing.Color.Navy
        Me.total_ventetextbox.Location = New System.Drawing.Point(135, 6)
        Me.total_ventetextbox.Multiline = True
        Me.total_ventetextbox.Name = "total_ventetextbox"
        Me.total_ventetextbox.Size = New System.Drawing.Size(222, 28)
        Me.total_ventetextbox.TabIndex = 1
        Me.total_ventetextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Mouvement_toatl_busBindingSource
        '
        Me.Mouvement_toatl_busBindingSource.DataMember = "Mouvement_toatl_bus"
        Me.Mouvement_toatl_busBindingSource.DataSource = Me.DataSet_tiers
        '
        'remise_produitTextBox
        '
        Me.remise_produitTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.remise_produitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mouvement_toatl_busBindingSource, "total_tva_vente", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.remise_produitTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.remise_produitTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.remise_produitTextBox.ForeColor = System.Drawing.Color.Navy
        Me.remise_produitTextBox.Location = New System.Drawing.Point(135, 43)
        Me.remise_produitTextBox.Multiline = True
        Me.remise_produitTextBox.Name = "remise_produitTextBox"
        Me.remise_produitTextBox.Size = New System.Drawing.Size(222, 27)
        Me.remise_produitTextBox.TabIndex = 3
        Me.remise_produitTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Calisto MT", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(6, 76)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 38)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Remise"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.White
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mouvement_toatl_busBindingSource, "net_vente", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.TextBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox7.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox7.ForeColor = System.Drawing.Color.Red
        Me.TextBox7.Location = New System.Drawing.Point(135, 120)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(222, 30)
        Me.TextBox7.TabIndex = 10
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button5
        '
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Red
        Me.Button5.Location = New System.Drawing.Point(366, 79)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(76, 32)
        Me.Button5.TabIndex = 11
        Me.Button5.Text = "Remise"
        Me.Button5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = True
        '
        'remise_bontextbox
        '
        Me.remise_bontextbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.remise_bontextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mouvement_toatl_busBindingSource, "montant_remise", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.remise_bontextbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.remise_bontextbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.remise_bontextbox.Location = New System.Drawing.Point(366, 120)
        Me.remise_bontextbox.Multiline = True
        Me.remise_bontextbox.Name = "remise_bontextbox"
        Me.remise_bontextbox.Size = New System.Drawing.Size(222, 32)
        Me.remise_bontextbox.TabIndex = 12
        Me.remise_bontextbox.Visible = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.InsetDouble
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Button4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Nouveau_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Imp_RC, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Valider_Button, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Modifier_Button, 1, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(448, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.63291!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 49.36709!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(196, 156)
        Me.TableLayoutPanel1.TabIndex = 6
        '
        'Button4
        '
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(6, 121)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(87, 29)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "     Fiche Cli."
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Nouveau_Button
        '
        Me.Nouveau_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Nouveau_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nouveau_Button.Location = New System.Drawing.Point(102, 6)
        Me.Nouveau_Button.Name = "Nouveau_Button"
        Me.Nouveau_Button.Size = New System.Drawing.Size(88, 28)
        Me.Nouveau_Button.TabIndex = 0
        Me.Nouveau_Button.Text = "Nouveau"
        Me.Nouveau_Button.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(102, 121)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 29)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Supprimer"
        Me.ToolTip1.SetToolTip(Me.Button2, "Supprimer le Bon")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Imp_RC
        '
        Me.Imp_RC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Imp_RC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Imp_RC.Location = New System.Drawing.Point(6, 6)
        Me.Imp_RC.Name = "Imp_RC"
        Me.Imp_RC.Size = New System.Drawing.Size(87, 28)
        Me.Imp_RC.TabIndex = 3
        Me.Imp_RC.Text = "  &Imprimer"
        Me.ToolTip1.SetToolTip(Me.Imp_RC, "Imprimer le Bon de Retour")
        Me.Imp_RC.UseVisualStyleBackColor = True
        '
        'Valider_Button
        '
        Me.Valider_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Valider_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Valider_Button.Location = New System.Drawing.Point(102, 43)
        Me.Valider_Button.Name = "Valider_Button"
        Me.Valider_Button.Size = New System.Drawing.Size(88, 28)
        Me.Valider_Button.TabIndex = 1
        Me.Valider_Button.Text = "Valider"
        Me.Valider_Button.UseVisualStyleBackColor = True
        '
        'Modifier_Button
        '
        Me.Modifier_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Modifier_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Modifier_Button.Location = New System.Drawing.Point(102, 80)
        Me.Modifier_Button.Name = "Modifier_Button"
        Me.Modifier_Button.Size = New System.Drawing.Size(88, 32)
        Me.Modifier_Button.TabIndex = 2
        Me.Modifier_Button.Text = "Modifier"
        Me.Modifier_Button.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.IsSplitterFixed = True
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
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.BackColor = System.Drawing.Color.Khaki
        Me.SplitContainer3.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer3.Panel1.Controls.Add(Me.RechTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Label5)
        Me.SplitContainer3.Panel1.Controls.Add(Me.PictureBox3)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.AutoScroll = True
        Me.SplitContainer3.Panel2.Controls.Add(Me.SplitContainer6)
        Me.SplitContainer3.Size = New System.Drawing.Size(403, 462)
        Me.SplitContainer3.SplitterDistance = 71
        Me.SplitContainer3.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(233, 37)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(150, 23)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "   Consulter Fichier Produit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RechTextBox
        '
        Me.RechTextBox.Location = New System.Drawing.Point(86, 11)
        Me.RechTextBox.Name = "RechTextBox"
        Me.RechTextBox.Size = New System.Drawing.Size(297, 20)
        Me.RechTextBox.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(14, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Rech/Prod. :"
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(14, 37)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(29, 22)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 11
        Me.PictureBox3.TabStop = False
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
        Me.SplitContainer6.Panel1.Controls.Add(Me.DataGridView1)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer6.Panel2.Controls.Add(Me.Button_Inserer)
        Me.SplitContainer6.Size = New System.Drawing.Size(403, 387)
        Me.SplitContainer6.SplitterDistance = 332
        Me.SplitContainer6.TabIndex = 1
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.Khaki
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.DataSource = Me.Detail_BLBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DataGridView1.Location = New System.Drawing.Point(0, 178)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(399, 150)
        Me.DataGridView1.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.DataGridView1, "Lignes du BL choisi : double Click pour reprendre l'article")
        '
        'ProduitDataGridView
        '
        Me.ProduitDataGridView.AllowUserToAddRows = False
        Me.ProduitDataGridView.AllowUserToDeleteRows = False
        Me.ProduitDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle51.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle51.ForeColor = System.Drawing.Color.Black
        Me.ProduitDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle51
        Me.ProduitDataGridView.AutoGenerateColumns = False
        Me.ProduitDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ProduitDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ProduitDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RefprodDataGridViewTextBoxColumn, Me.LibelleprodDataGridViewTextBoxColumn, Me.UMDataGridViewTextBoxColumn, Me.QuantiteenstockDataGridViewTextBoxColumn})
        Me.ProduitDataGridView.DataSource = Me.Etat_Stock_PFBindingSource
        Me.ProduitDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProduitDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ProduitDataGridView.Name = "ProduitDataGridView"
        Me.ProduitDataGridView.ReadOnly = True
        Me.ProduitDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ProduitDataGridView.Size = New System.Drawing.Size(399, 328)
        Me.ProduitDataGridView.TabIndex = 0
        '
        'Etat_Stock_PFBindingSource
        '
        Me.Etat_Stock_PFBindingSource.DataMember = "Etat_Stock_PF"
        Me.Etat_Stock_PFBindingSource.DataSource = Me.DataSet_tiers
        '
        'Button_Inserer
        '
        Me.Button_Inserer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Inserer.Location = New System.Drawing.Point(279, 8)
        Me.Button_Inserer.Name = "Button_Inserer"
        Me.Button_Inserer.Size = New System.Drawing.Size(93, 30)
        Me.Button_Inserer.TabIndex = 0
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
        Me.SplitContainer7.TabIndex = 1
        '
        'Mouvements_DetailDataGridView
        '
        Me.Mouvements_DetailDataGridView.AllowUserToAddRows = False
        Me.Mouvements_DetailDataGridView.AllowUserToDeleteRows = False
        Me.Mouvements_DetailDataGridView.AllowUserToOrderColumns = True
        Me.Mouvements_DetailDataGridView.AutoGenerateColumns = False
        Me.Mouvements_DetailDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Mouvements_DetailDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Mouvements_DetailDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.idf_prod, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn11, Me.montant_ht, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn13})
        Me.Mouvements_DetailDataGridView.DataSource = Me.Mouvements_DetailBindingSource
        Me.Mouvements_DetailDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Mouvements_DetailDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Mouvements_DetailDataGridView.Name = "Mouvements_DetailDataGridView"
        Me.Mouvements_DetailDataGridView.Size = New System.Drawing.Size(929, 403)
        Me.Mouvements_DetailDataGridView.TabIndex = 0
        '
        'ProduitBindingSource
        '
        Me.ProduitBindingSource.DataMember = "produit"
        Me.ProduitBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Mouvements_DetailBindingSource
        '
        Me.Mouvements_DetailBindingSource.DataMember = "Mouvements_Detail"
        Me.Mouvements_DetailBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.Mouvements_DetailBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripLabel1, Me.ToolStripSeparator1, Me.sauv_lignes_Button, Me.ToolStripSeparator2, Me.supp_lignes_Button, Me.ToolStripSeparator5})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(929, 47)
        Me.BindingNavigator1.TabIndex = 0
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 44)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 44)
        Me.BindingNavigatorMoveFirstItem.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 44)
        Me.BindingNavigatorMovePreviousItem.Text = "Déplacer vers le haut"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 47)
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
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 47)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 44)
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 44)
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 47)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(139, 44)
        Me.ToolStripLabel1.Text = "                                            "
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 47)
        '
        'sauv_lignes_Button
        '
        Me.sauv_lignes_Button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.sauv_lignes_Button.Name = "sauv_lignes_Button"
        Me.sauv_lignes_Button.Size = New System.Drawing.Size(83, 44)
        Me.sauv_lignes_Button.Text = "Enregistrer"
        Me.sauv_lignes_Button.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 47)
        Me.ToolStripSeparator2.Visible = False
        '
        'supp_lignes_Button
        '
        Me.supp_lignes_Button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.supp_lignes_Button.Name = "supp_lignes_Button"
        Me.supp_lignes_Button.Size = New System.Drawing.Size(114, 44)
        Me.supp_lignes_Button.Text = "Supprimer Ligne"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 47)
        '
        'MagasinsBindingSource
        '
        Me.MagasinsBindingSource.DataMember = "magasins"
        Me.MagasinsBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'FamilleProduitBindingSource
        '
        Me.FamilleProduitBindingSource.DataMember = "Famille_Produit"
        Me.FamilleProduitBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'MouvementsTableAdapter
        '
        Me.MouvementsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.caisses_entrepriseTableAdapter = Nothing
        Me.TableAdapterManager.categorie_clientTableAdapter = Nothing
        Me.TableAdapterManager.chargesTableAdapter = Nothing
        Me.TableAdapterManager.chauffeurTableAdapter = Nothing
        Me.TableAdapterManager.clientTableAdapter = Nothing
        Me.TableAdapterManager.credit_init_clientTableAdapter = Nothing
        Me.TableAdapterManager.credit_init_fourTableAdapter = Nothing
        Me.TableAdapterManager.EntrepriseTableAdapter = Nothing
        Me.TableAdapterManager.ExerciceTableAdapter = Nothing
        Me.TableAdapterManager.famille_produitTableAdapter = Me.Famille_produitTableAdapter
        Me.TableAdapterManager.fournisseurTableAdapter = Nothing
        Me.TableAdapterManager.ImputationTableAdapter = Nothing
        Me.TableAdapterManager.magasinsTableAdapter = Me.MagasinsTableAdapter
        Me.TableAdapterManager.Mode_facturationTableAdapter = Nothing
        Me.TableAdapterManager.mode_pmtTableAdapter = Nothing
        Me.TableAdapterManager.Mouvements_DetailTableAdapter = Me.Mouvements_DetailTableAdapter
        Me.TableAdapterManager.Mouvements_TotalTableAdapter = Nothing
        Me.TableAdapterManager.Mouvements_TousTableAdapter = Nothing
        Me.TableAdapterManager.MouvementsTableAdapter = Nothing
        Me.TableAdapterManager.nature_chargesTableAdapter = Nothing
        Me.TableAdapterManager.nature_produitTableAdapter = Nothing
        Me.TableAdapterManager.Pied_BLTableAdapter = Nothing
        Me.TableAdapterManager.preferencesTableAdapter = Nothing
        Me.TableAdapterManager.produitTableAdapter = Nothing
        Me.TableAdapterManager.Recette_detail_MPTableAdapter = Nothing
        Me.TableAdapterManager.recette_produitTableAdapter = Nothing
        Me.TableAdapterManager.reglement_clTableAdapter = Nothing
        Me.TableAdapterManager.reglement_frTableAdapter = Nothing
        Me.TableAdapterManager.unite_mesureTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.utilisateurTableAdapter = Nothing
        Me.TableAdapterManager.wilayaTableAdapter = Nothing
        Me.TableAdapterManager.ZoneTableAdapter = Nothing
        '
        'Famille_produitTableAdapter
        '
        Me.Famille_produitTableAdapter.ClearBeforeFill = True
        '
        'MagasinsTableAdapter
        '
        Me.MagasinsTableAdapter.ClearBeforeFill = True
        '
        'Mouvements_DetailTableAdapter
        '
        Me.Mouvements_DetailTableAdapter.ClearBeforeFill = True
        '
        'Un_clientTableAdapter
        '
        Me.Un_clientTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.Liste_fournisseursTableAdapter = Nothing
        Me.TableAdapterManager1.MouvementsTableAdapter = Nothing
        Me.TableAdapterManager1.Un_clientTableAdapter = Me.Un_clientTableAdapter
        Me.TableAdapterManager1.un_fournisseurTableAdapter = Nothing
        Me.TableAdapterManager1.UN_produitTableAdapter = Nothing
        Me.TableAdapterManager1.un_utilisateurTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = IxroRa.DataSet_tiersTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Etat_Stock_PFTableAdapter
        '
        Me.Etat_Stock_PFTableAdapter.ClearBeforeFill = True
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
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1354, 661)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SplitContainer8)
        Me.TabPage1.Controls.Add(Me.BindingNavigator3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1346, 632)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "       Vue Liste       "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'SplitContainer8
        '
        Me.SplitContainer8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer8.Location = New System.Drawing.Point(3, 28)
        Me.SplitContainer8.Name = "SplitContainer8"
        Me.SplitContainer8.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer8.Panel1
        '
        Me.SplitContainer8.Panel1.Controls.Add(Me.MouvementsDataGridView)
        '
        'SplitContainer8.Panel2
        '
        Me.SplitContainer8.Panel2.Controls.Add(Me.RechDateMaskedTextBox)
        Me.SplitContainer8.Panel2.Controls.Add(Me.RechNBonTextBox)
        Me.SplitContainer8.Panel2.Controls.Add(Me.Label15)
        Me.SplitContainer8.Panel2.Controls.Add(Me.Label14)
        Me.SplitContainer8.Size = New System.Drawing.Size(1340, 601)
        Me.SplitContainer8.SplitterDistance = 547
        Me.SplitContainer8.TabIndex = 5
        '
        'MouvementsDataGridView
        '
        Me.MouvementsDataGridView.AllowUserToAddRows = False
        Me.MouvementsDataGridView.AllowUserToDeleteRows = False
        Me.MouvementsDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MouvementsDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle52
        Me.MouvementsDataGridView.AutoGenerateColumns = False
        Me.MouvementsDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.MouvementsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MouvementsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.idf_client, Me.DataGridViewTextBoxColumn12, Me.Total_Bon, Me.DataGridViewTextBoxColumn24})
        Me.MouvementsDataGridView.DataSource = Me.MouvementsBindingSource
        Me.MouvementsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MouvementsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.MouvementsDataGridView.Name = "MouvementsDataGridView"
        Me.MouvementsDataGridView.ReadOnly = True
        Me.MouvementsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MouvementsDataGridView.Size = New System.Drawing.Size(1336, 543)
        Me.MouvementsDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "num_Bon"
        Me.DataGridViewTextBoxColumn3.HeaderText = "N° Bon"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 63
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "date_bon"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Date Bon"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 87
        '
        'idf_client
        '
        Me.idf_client.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.idf_client.DataPropertyName = "idf_client"
        Me.idf_client.DataSource = Me.ClientBindingSource
        Me.idf_client.DisplayMember = "nom_client"
        Me.idf_client.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.idf_client.HeaderText = "Nom ou Raison Sociale"
        Me.idf_client.Name = "idf_client"
        Me.idf_client.ReadOnly = True
        Me.idf_client.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.idf_client.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.idf_client.ValueMember = "idf_client"
        '
        'ClientBindingSource
        '
        Me.ClientBindingSource.DataMember = "client"
        Me.ClientBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "montant_remise"
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle.Format = "n2"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Remise"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'Total_Bon
        '
        Me.Total_Bon.DataPropertyName = "Total_Bon"
        DataGridViewCellStyle55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle55.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle55.Format = "n2"
        Me.Total_Bon.DefaultCellStyle = DataGridViewCellStyle55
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
        'RechDateMaskedTextBox
        '
        Me.RechDateMaskedTextBox.Location = New System.Drawing.Point(481, 15)
        Me.RechDateMaskedTextBox.Mask = "00/00/0000"
        Me.RechDateMaskedTextBox.Name = "RechDateMaskedTextBox"
        Me.RechDateMaskedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RechDateMaskedTextBox.TabIndex = 3
        Me.RechDateMaskedTextBox.ValidatingType = GetType(Date)
        '
        'RechNBonTextBox
        '
        Me.RechNBonTextBox.Location = New System.Drawing.Point(138, 15)
        Me.RechNBonTextBox.Name = "RechNBonTextBox"
        Me.RechNBonTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RechNBonTextBox.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(379, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(78, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Rech/Date :"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(32, 18)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(91, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Rech/N° Bon :"
        '
        'BindingNavigator3
        '
        Me.BindingNavigator3.AddNewItem = Nothing
        Me.BindingNavigator3.BindingSource = Me.MouvementsBindingSource
        Me.BindingNavigator3.CountItem = Me.ToolStripLabel3
        Me.BindingNavigator3.DeleteItem = Nothing
        Me.BindingNavigator3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel4, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator3, Me.ToolStripTextBox1, Me.ToolStripLabel3, Me.ToolStripSeparator4, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripLabel5, Me.ToolStripSeparator9, Me.ToolStripButton6, Me.ToolStripSeparator8, Me.ToolStripLabel6, Me.ToolStripSeparator6, Me.ToolStripButton5, Me.ToolStripSeparator7})
        Me.BindingNavigator3.Location = New System.Drawing.Point(3, 3)
        Me.BindingNavigator3.MoveFirstItem = Me.ToolStripButton1
        Me.BindingNavigator3.MoveLastItem = Me.ToolStripButton4
        Me.BindingNavigator3.MoveNextItem = Me.ToolStripButton3
        Me.BindingNavigator3.MovePreviousItem = Me.ToolStripButton2
        Me.BindingNavigator3.Name = "BindingNavigator3"
        Me.BindingNavigator3.PositionItem = Me.ToolStripTextBox1
        Me.BindingNavigator3.Size = New System.Drawing.Size(1340, 25)
        Me.BindingNavigator3.TabIndex = 4
        Me.BindingNavigator3.Text = "BindingNavigator3"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(37, 22)
        Me.ToolStripLabel3.Text = "de {0}"
        Me.ToolStripLabel3.ToolTipText = "Nombre total d'éléments"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(88, 22)
        Me.ToolStripLabel4.Text = "                           "
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Placer en premier"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Déplacer vers le haut"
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
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Déplacer vers le bas"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Placer en dernier"
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.AutoSize = False
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(140, 22)
        Me.ToolStripLabel5.Text = "                     "
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripButton6.Text = "Supprimer"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Size = New System.Drawing.Size(34, 22)
        Me.ToolStripLabel6.Text = "         "
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(76, 22)
        Me.ToolStripButton5.Text = "Imprimer"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.SplitContainer1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1346, 632)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "    Ajouter/Modifier    "
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ClientTableAdapter
        '
        Me.ClientTableAdapter.ClearBeforeFill = True
        '
        'DataSet_Divers
        '
        Me.DataSet_Divers.DataSetName = "DataSet_Divers"
        Me.DataSet_Divers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Detail_BLBindingSource
        '
        Me.Detail_BLBindingSource.DataMember = "Detail_BL"
        Me.Detail_BLBindingSource.DataSource = Me.DataSet_Divers
        '
        'Detail_BLTableAdapter
        '
        Me.Detail_BLTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.code_docTableAdapter = Nothing
        Me.TableAdapterManager2.Connection = Nothing
        Me.TableAdapterManager2.Liste_FacturesTableAdapter = Nothing
        Me.TableAdapterManager2.MouvementsTableAdapter = Me.MouvementsTableAdapter
        Me.TableAdapterManager2.MVT_INVTableAdapter = Nothing
        Me.TableAdapterManager2.MVTTableAdapter = Nothing
        Me.TableAdapterManager2.UpdateOrder = IxroRa.DataSet_DiversTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Mouvement_toatl_busTableAdapter
        '
        Me.Mouvement_toatl_busTableAdapter.ClearBeforeFill = True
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
        'idf_prod
        '
        Me.idf_prod.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.idf_prod.DataPropertyName = "idf_prod"
        Me.idf_prod.DataSource = Me.ProduitBindingSource
        Me.idf_prod.DisplayMember = "ref_prod"
        Me.idf_prod.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.idf_prod.HeaderText = "Réf. Prod."
        Me.idf_prod.Name = "idf_prod"
        Me.idf_prod.ReadOnly = True
        Me.idf_prod.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.idf_prod.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.idf_prod.ValueMember = "idf_prod"
        Me.idf_prod.Width = 80
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "libelle_prod"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Désignation"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "nbr_carton"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle57.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle57
        Me.DataGridViewTextBoxColumn4.HeaderText = "Quantité"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "prix_vente"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle58.Format = "n2"
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle58
        Me.DataGridViewTextBoxColumn11.HeaderText = "Prix Vente"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'montant_ht
        '
        Me.montant_ht.DataPropertyName = "montant_ht"
        Me.montant_ht.DefaultCellStyle.Format = "n2"
        Me.montant_ht.HeaderText = "Montant HT"
        Me.montant_ht.Name = "montant_ht"
        Me.montant_ht.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "taux_remise"
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle59.Format = "n0"
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle59
        Me.DataGridViewTextBoxColumn8.HeaderText = "Remise (%)"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 84
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "taux_tva"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle60
        Me.DataGridViewTextBoxColumn9.HeaderText = "TVA (%)"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "sous_total"
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle61.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle61.Format = "n2"
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle61
        Me.DataGridViewTextBoxColumn13.HeaderText = "Montant TTC"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'RefprodDataGridViewTextBoxColumn
        '
        Me.RefprodDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RefprodDataGridViewTextBoxColumn.DataPropertyName = "ref_prod"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefprodDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle38
        Me.RefprodDataGridViewTextBoxColumn.HeaderText = "Réf."
        Me.RefprodDataGridViewTextBoxColumn.Name = "RefprodDataGridViewTextBoxColumn"
        Me.RefprodDataGridViewTextBoxColumn.ReadOnly = True
        Me.RefprodDataGridViewTextBoxColumn.Width = 52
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
        Me.UMDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.UMDataGridViewTextBoxColumn.DataPropertyName = "UM"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UMDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle39
        Me.UMDataGridViewTextBoxColumn.HeaderText = "UM"
        Me.UMDataGridViewTextBoxColumn.Name = "UMDataGridViewTextBoxColumn"
        Me.UMDataGridViewTextBoxColumn.ReadOnly = True
        Me.UMDataGridViewTextBoxColumn.Width = 49
        '
        'QuantiteenstockDataGridViewTextBoxColumn
        '
        Me.QuantiteenstockDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.QuantiteenstockDataGridViewTextBoxColumn.DataPropertyName = "Quantite_en_stock"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.Color.Black
        Me.QuantiteenstockDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle40
        Me.QuantiteenstockDataGridViewTextBoxColumn.HeaderText = "Stock"
        Me.QuantiteenstockDataGridViewTextBoxColumn.Name = "QuantiteenstockDataGridViewTextBoxColumn"
        Me.QuantiteenstockDataGridViewTextBoxColumn.ReadOnly = True
        Me.QuantiteenstockDataGridViewTextBoxColumn.Width = 60
        '
        'Avoir_client_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1354, 661)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Avoir_client_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bon de Retour Client"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel1.PerformLayout()
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.MouvementsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel1.PerformLayout()
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer5.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Un_clientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.Mouvement_toatl_busBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer6.ResumeLayout(False)
        CType(Me.ProduitDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_Stock_PFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.Panel2.ResumeLayout(False)
        Me.SplitContainer7.Panel2.PerformLayout()
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer7.ResumeLayout(False)
        CType(Me.Mouvements_DetailDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProduitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mouvements_DetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.MagasinsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilleProduitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dernier_bonBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.SplitContainer8.Panel1.ResumeLayout(False)
        Me.SplitContainer8.Panel2.ResumeLayout(False)
        Me.SplitContainer8.Panel2.PerformLayout()
        CType(Me.SplitContainer8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer8.ResumeLayout(False)
        CType(Me.MouvementsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator3.ResumeLayout(False)
        Me.BindingNavigator3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataSet_Divers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Detail_BLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Un_utilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExerciceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
