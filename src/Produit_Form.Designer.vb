<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Produit_Form
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Ref_prodLabel As System.Windows.Forms.Label
        Dim Ref_piece_fourLabel As System.Windows.Forms.Label
        Dim Libelle_prodLabel As System.Windows.Forms.Label
        Dim ColisageLabel As System.Windows.Forms.Label
        Dim Taux_tvaLabel As System.Windows.Forms.Label
        Dim Pu_achatLabel As System.Windows.Forms.Label
        Dim Pu_ht_grosLabel As System.Windows.Forms.Label
        Dim Pu_ht_detailLabel As System.Windows.Forms.Label
        Dim Pu_ht_dmgrosLabel As System.Windows.Forms.Label
        Dim Pu_ht_rvdLabel As System.Windows.Forms.Label
        Dim Stock_minLabel As System.Windows.Forms.Label
        Dim Stock_maxLabel As System.Windows.Forms.Label
        Dim Idf_famLabel As System.Windows.Forms.Label
        Dim Idf_umLabel As System.Windows.Forms.Label
        Dim Mag_idfLabel As System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.vue_liste = New System.Windows.Forms.TabPage()
        Me.fiche = New System.Windows.Forms.TabPage()
        Me.ProduitDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RechTextBox = New System.Windows.Forms.TextBox()
        Me.Ref_prodTextBox = New System.Windows.Forms.TextBox()
        Me.Ref_piece_fourTextBox = New System.Windows.Forms.TextBox()
        Me.Libelle_prodTextBox = New System.Windows.Forms.TextBox()
        Me.ColisageTextBox = New System.Windows.Forms.TextBox()
        Me.Taux_tvaTextBox = New System.Windows.Forms.TextBox()
        Me.Pu_achatTextBox = New System.Windows.Forms.TextBox()
        Me.Pu_ht_grosTextBox = New System.Windows.Forms.TextBox()
        Me.Marge_gTextBox = New System.Windows.Forms.TextBox()
        Me.Pu_ht_detailTextBox = New System.Windows.Forms.TextBox()
        Me.Marge_dTextBox = New System.Windows.Forms.TextBox()
        Me.Pu_ht_dmgrosTextBox = New System.Windows.Forms.TextBox()
        Me.Marge_dmgrosTextBox = New System.Windows.Forms.TextBox()
        Me.Pu_ht_rvdTextBox = New System.Windows.Forms.TextBox()
        Me.Marge_rvdTextBox = New System.Windows.Forms.TextBox()
        Me.Stock_minTextBox = New System.Windows.Forms.TextBox()
        Me.Stock_maxTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Famille_Button = New System.Windows.Forms.Button()
        Me.Unite_Button = New System.Windows.Forms.Button()
        Me.Magasin_Button = New System.Windows.Forms.Button()
        Me.BlocageCheckBox = New System.Windows.Forms.CheckBox()
        Me.PerissableCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ok_Button = New System.Windows.Forms.Button()
        Me.cancel_Button = New System.Windows.Forms.Button()
        Me.ProduitBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Nouveau_btn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.supprimer_btn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.enregistrer_btn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.imp_listing_button = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.fermer_btn = New System.Windows.Forms.ToolStripButton()
        Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
        Me.ProduitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FamilleProduitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitemesureBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MagasinsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PreferencesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProduitTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.produitTableAdapter()
        Me.Famille_produitTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.famille_produitTableAdapter()
        Me.Unite_mesureTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.unite_mesureTableAdapter()
        Me.MagasinsTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.magasinsTableAdapter()
        Me.PreferencesTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Ref_prodLabel = New System.Windows.Forms.Label()
        Ref_piece_fourLabel = New System.Windows.Forms.Label()
        Libelle_prodLabel = New System.Windows.Forms.Label()
        ColisageLabel = New System.Windows.Forms.Label()
        Taux_tvaLabel = New System.Windows.Forms.Label()
        Pu_achatLabel = New System.Windows.Forms.Label()
        Pu_ht_grosLabel = New System.Windows.Forms.Label()
        Pu_ht_detailLabel = New System.Windows.Forms.Label()
        Pu_ht_dmgrosLabel = New System.Windows.Forms.Label()
        Pu_ht_rvdLabel = New System.Windows.Forms.Label()
        Stock_minLabel = New System.Windows.Forms.Label()
        Stock_maxLabel = New System.Windows.Forms.Label()
        Idf_famLabel = New System.Windows.Forms.Label()
        Idf_umLabel = New System.Windows.Forms.Label()
        Mag_idfLabel = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.vue_liste.SuspendLayout()
        Me.fiche.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ProduitDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProduitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilleProduitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitemesureBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MagasinsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PreferencesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProduitBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProduitBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Ref_prodLabel
        '
        Ref_prodLabel.AutoSize = True
        Ref_prodLabel.Location = New System.Drawing.Point(20, 20)
        Ref_prodLabel.Name = "Ref_prodLabel"
        Ref_prodLabel.Size = New System.Drawing.Size(77, 13)
        Ref_prodLabel.Text = "Référence :"
        '
        'Ref_piece_fourLabel
        '
        Ref_piece_fourLabel.AutoSize = True
        Ref_piece_fourLabel.Location = New System.Drawing.Point(420, 20)
        Ref_piece_fourLabel.Name = "Ref_piece_fourLabel"
        Ref_piece_fourLabel.Size = New System.Drawing.Size(126, 13)
        Ref_piece_fourLabel.Text = "Réf. Fournisseur :"
        '
        'Libelle_prodLabel
        '
        Libelle_prodLabel.AutoSize = True
        Libelle_prodLabel.Location = New System.Drawing.Point(20, 55)
        Libelle_prodLabel.Name = "Libelle_prodLabel"
        Libelle_prodLabel.Size = New System.Drawing.Size(91, 13)
        Libelle_prodLabel.Text = "Désignation :"
        '
        'ColisageLabel
        '
        ColisageLabel.AutoSize = True
        ColisageLabel.Location = New System.Drawing.Point(420, 125)
        ColisageLabel.Name = "ColisageLabel"
        ColisageLabel.Size = New System.Drawing.Size(70, 13)
        ColisageLabel.Text = "Colisage :"
        '
        'Taux_tvaLabel
        '
        Taux_tvaLabel.AutoSize = True
        Taux_tvaLabel.Location = New System.Drawing.Point(20, 160)
        Taux_tvaLabel.Name = "Taux_tvaLabel"
        Taux_tvaLabel.Size = New System.Drawing.Size(98, 13)
        Taux_tvaLabel.Text = "Taux TVA (%) :"
        '
        'Pu_achatLabel
        '
        Pu_achatLabel.AutoSize = True
        Pu_achatLabel.Location = New System.Drawing.Point(420, 160)
        Pu_achatLabel.Name = "Pu_achatLabel"
        Pu_achatLabel.Size = New System.Drawing.Size(119, 13)
        Pu_achatLabel.Text = "Prix d'achat HT :"
        '
        'Pu_ht_grosLabel
        '
        Pu_ht_grosLabel.AutoSize = True
        Pu_ht_grosLabel.Location = New System.Drawing.Point(20, 225)
        Pu_ht_grosLabel.Name = "Pu_ht_grosLabel"
        Pu_ht_grosLabel.Size = New System.Drawing.Size(42, 13)
        Pu_ht_grosLabel.Text = "Gros :"
        '
        'Pu_ht_detailLabel
        '
        Pu_ht_detailLabel.AutoSize = True
        Pu_ht_detailLabel.Location = New System.Drawing.Point(20, 260)
        Pu_ht_detailLabel.Name = "Pu_ht_detailLabel"
        Pu_ht_detailLabel.Size = New System.Drawing.Size(56, 13)
        Pu_ht_detailLabel.Text = "Détail :"
        '
        'Pu_ht_dmgrosLabel
        '
        Pu_ht_dmgrosLabel.AutoSize = True
        Pu_ht_dmgrosLabel.Location = New System.Drawing.Point(20, 295)
        Pu_ht_dmgrosLabel.Name = "Pu_ht_dmgrosLabel"
        Pu_ht_dmgrosLabel.Size = New System.Drawing.Size(77, 13)
        Pu_ht_dmgrosLabel.Text = "Demi-gros :"
        '
        'Pu_ht_rvdLabel
        '
        Pu_ht_rvdLabel.AutoSize = True
        Pu_ht_rvdLabel.Location = New System.Drawing.Point(20, 330)
        Pu_ht_rvdLabel.Name = "Pu_ht_rvdLabel"
        Pu_ht_rvdLabel.Size = New System.Drawing.Size(77, 13)
        Pu_ht_rvdLabel.Text = "Revendeur :"
        '
        'Stock_minLabel
        '
        Stock_minLabel.AutoSize = True
        Stock_minLabel.Location = New System.Drawing.Point(420, 225)
        Stock_minLabel.Name = "Stock_minLabel"
        Stock_minLabel.Size = New System.Drawing.Size(105, 13)
        Stock_minLabel.Text = "Stock Minimum :"
        '
        'Stock_maxLabel
        '
        Stock_maxLabel.AutoSize = True
        Stock_maxLabel.Location = New System.Drawing.Point(420, 260)
        Stock_maxLabel.Name = "Stock_maxLabel"
        Stock_maxLabel.Size = New System.Drawing.Size(105, 13)
        Stock_maxLabel.Text = "Stock Maximum :"
        '
        'Idf_famLabel
        '
        Idf_famLabel.AutoSize = True
        Idf_famLabel.Location = New System.Drawing.Point(20, 90)
        Idf_famLabel.Name = "Idf_famLabel"
        Idf_famLabel.Size = New System.Drawing.Size(63, 13)
        Idf_famLabel.Text = "Famille :"
        '
        'Idf_umLabel
        '
        Idf_umLabel.AutoSize = True
        Idf_umLabel.Location = New System.Drawing.Point(420, 90)
        Idf_umLabel.Name = "Idf_umLabel"
        Idf_umLabel.Size = New System.Drawing.Size(119, 13)
        Idf_umLabel.Text = "Unité de mesure :"
        '
        'Mag_idfLabel
        '
        Mag_idfLabel.AutoSize = True
        Mag_idfLabel.Location = New System.Drawing.Point(20, 125)
        Mag_idfLabel.Name = "Mag_idfLabel"
        Mag_idfLabel.Size = New System.Drawing.Size(63, 13)
        Mag_idfLabel.Text = "Magasin :"
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.vue_liste)
        Me.TabControl1.Controls.Add(Me.fiche)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 25)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(800, 475)
        Me.TabControl1.TabIndex = 0
        '
        'vue_liste
        '
        Me.vue_liste.Controls.Add(Me.ProduitDataGridView)
        Me.vue_liste.Controls.Add(Me.Panel1)
        Me.vue_liste.Location = New System.Drawing.Point(4, 25)
        Me.vue_liste.Name = "vue_liste"
        Me.vue_liste.Padding = New System.Windows.Forms.Padding(3)
        Me.vue_liste.Size = New System.Drawing.Size(792, 446)
        Me.vue_liste.TabIndex = 0
        Me.vue_liste.Text = "    Vue Liste    "
        Me.vue_liste.UseVisualStyleBackColor = True
        '
        'ProduitDataGridView
        '
        Me.ProduitDataGridView.AllowUserToAddRows = False
        Me.ProduitDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ProduitDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ProduitDataGridView.AutoGenerateColumns = False
        Me.ProduitDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ProduitDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ProduitDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.ProduitDataGridView.DataSource = Me.ProduitBindingSource
        Me.ProduitDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProduitDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.ProduitDataGridView.Name = "ProduitDataGridView"
        Me.ProduitDataGridView.ReadOnly = True
        Me.ProduitDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ProduitDataGridView.Size = New System.Drawing.Size(786, 400)
        Me.ProduitDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ref_prod"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Référence"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 90
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "libelle_prod"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Désignation"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "pu_achat"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn3.HeaderText = "Prix Achat"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 90
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "pu_ht_gros"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn4.HeaderText = "Prix Gros"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 90
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "pu_ht_detail"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn5.HeaderText = "Prix Détail"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 90
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "stock_min"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Stock Min"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 70
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "stock_max"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Stock Max"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 70
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RechTextBox)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(3, 403)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(786, 40)
        Me.Panel1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Rechercher :"
        '
        'RechTextBox
        '
        Me.RechTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RechTextBox.Location = New System.Drawing.Point(150, 9)
        Me.RechTextBox.Name = "RechTextBox"
        Me.RechTextBox.Size = New System.Drawing.Size(500, 21)
        Me.RechTextBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.RechTextBox, "Rechercher par désignation ou référence")
        '
        'fiche
        '
        Me.fiche.Controls.Add(Ref_prodLabel)
        Me.fiche.Controls.Add(Ref_piece_fourLabel)
        Me.fiche.Controls.Add(Libelle_prodLabel)
        Me.fiche.Controls.Add(ColisageLabel)
        Me.fiche.Controls.Add(Taux_tvaLabel)
        Me.fiche.Controls.Add(Pu_achatLabel)
        Me.fiche.Controls.Add(Pu_ht_grosLabel)
        Me.fiche.Controls.Add(Pu_ht_detailLabel)
        Me.fiche.Controls.Add(Pu_ht_dmgrosLabel)
        Me.fiche.Controls.Add(Pu_ht_rvdLabel)
        Me.fiche.Controls.Add(Stock_minLabel)
        Me.fiche.Controls.Add(Stock_maxLabel)
        Me.fiche.Controls.Add(Idf_famLabel)
        Me.fiche.Controls.Add(Idf_umLabel)
        Me.fiche.Controls.Add(Mag_idfLabel)
        Me.fiche.Controls.Add(Me.Ref_prodTextBox)
        Me.fiche.Controls.Add(Me.Ref_piece_fourTextBox)
        Me.fiche.Controls.Add(Me.Libelle_prodTextBox)
        Me.fiche.Controls.Add(Me.ColisageTextBox)
        Me.fiche.Controls.Add(Me.Taux_tvaTextBox)
        Me.fiche.Controls.Add(Me.Pu_achatTextBox)
        Me.fiche.Controls.Add(Me.Pu_ht_grosTextBox)
        Me.fiche.Controls.Add(Me.Marge_gTextBox)
        Me.fiche.Controls.Add(Me.Pu_ht_detailTextBox)
        Me.fiche.Controls.Add(Me.Marge_dTextBox)
        Me.fiche.Controls.Add(Me.Pu_ht_dmgrosTextBox)
        Me.fiche.Controls.Add(Me.Marge_dmgrosTextBox)
        Me.fiche.Controls.Add(Me.Pu_ht_rvdTextBox)
        Me.fiche.Controls.Add(Me.Marge_rvdTextBox)
        Me.fiche.Controls.Add(Me.Stock_minTextBox)
        Me.fiche.Controls.Add(Me.Stock_maxTextBox)
        Me.fiche.Controls.Add(Me.ComboBox1)
        Me.fiche.Controls.Add(Me.ComboBox2)
        Me.fiche.Controls.Add(Me.ComboBox3)
        Me.fiche.Controls.Add(Me.Famille_Button)
        Me.fiche.Controls.Add(Me.Unite_Button)
        Me.fiche.Controls.Add(Me.Magasin_Button)
        Me.fiche.Controls.Add(Me.BlocageCheckBox)
        Me.fiche.Controls.Add(Me.PerissableCheckBox)
        Me.fiche.Controls.Add(Me.Label2)
        Me.fiche.Controls.Add(Me.Label3)
        Me.fiche.Controls.Add(Me.ok_Button)
        Me.fiche.Controls.Add(Me.cancel_Button)
        Me.fiche.Location = New System.Drawing.Point(4, 25)
        Me.fiche.Name = "fiche"
        Me.fiche.Padding = New System.Windows.Forms.Padding(3)
        Me.fiche.Size = New System.Drawing.Size(792, 446)
        Me.fiche.TabIndex = 1
        Me.fiche.Text = "    Fiche Article    "
        Me.fiche.UseVisualStyleBackColor = True
        '
        'Ref_prodTextBox
        '
        Me.Ref_prodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProduitBindingSource, "ref_prod", True))
        Me.Ref_prodTextBox.Location = New System.Drawing.Point(150, 17)
        Me.Ref_prodTextBox.Name = "Ref_prodTextBox"
        Me.Ref_prodTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Ref_prodTextBox.TabIndex = 0
        '
        'Ref_piece_fourTextBox
        '
        Me.Ref_piece_fourTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProduitBindingSource, "ref_piece_four", True))
        Me.Ref_piece_fourTextBox.Location = New System.Drawing.Point(560, 17)
        Me.Ref_piece_fourTextBox.Name = "Ref_piece_fourTextBox"
        Me.Ref_piece_fourTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Ref_piece_fourTextBox.TabIndex = 1
        '
        'Libelle_prodTextBox
        '
        Me.Libelle_prodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProduitBindingSource, "libelle_prod", True))
        Me.Libelle_prodTextBox.Location = New System.Drawing.Point(150, 52)
        Me.Libelle_prodTextBox.Name = "Libelle_prodTextBox"
        Me.Libelle_prodTextBox.Size = New System.Drawing.Size(610, 20)
        Me.Libelle_prodTextBox.TabIndex = 2
        '
        'ColisageTextBox
        '
        Me.ColisageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProduitBindingSource, "colisage", True))
        Me.ColisageTextBox.Location = New System.Drawing.Point(560, 122)
        Me.ColisageTextBox.Name = "ColisageTextBox"
        Me.ColisageTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ColisageTextBox.TabIndex = 3
        Me.ColisageTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Taux_tvaTextBox
        '
        Me.Taux_tvaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProduitBindingSource, "taux_tva", True))
        Me.Taux_tvaTextBox.Location = New System.Drawing.Point(150, 157)
        Me.Taux_tvaTextBox.Name = "Taux_tvaTextBox"
        Me.Taux_tvaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Taux_tvaTextBox.TabIndex = 4
        Me.Taux_tvaTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pu_achatTextBox
        '
        Me.Pu_achatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProduitBindingSource, "pu_achat", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.Pu_achatTextBox.Location = New System.Drawing.Point(560, 157)
        Me.Pu_achatTextBox.Name = "Pu_achatTextBox"
        Me.Pu_achatTextBox.Size = New System.Drawing.Size(120, 20)
        Me.Pu_achatTextBox.TabIndex = 5
        Me.Pu_achatTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pu_ht_grosTextBox
        '
        Me.Pu_ht_grosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProduitBindingSource, "pu_ht_gros", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.Pu_ht_grosTextBox.Location = New System.Drawing.Point(150, 222)
        Me.Pu_ht_grosTextBox.Name = "Pu_ht_grosTextBox"
        Me.Pu_ht_grosTextBox.Size = New System.Drawing.Size(120, 20)
        Me.Pu_ht_grosTextBox.TabIndex = 6
        Me.Pu_ht_grosTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Marge_gTextBox
        '
        Me.Marge_gTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProduitBindingSource, "marge_g", True))
        Me.Marge_gTextBox.Location = New System.Drawing.Point(300, 222)
        Me.Marge_gTextBox.Name = "Marge_gTextBox"
        Me.Marge_gTextBox.Size = New System.Drawing.Size(80, 20)
        Me.Marge_gTextBox.TabIndex = 7
        Me.Marge_gTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pu_ht_detailTextBox
        '
        Me.Pu_ht_detailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProduitBindingSource, "pu_ht_detail", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.Pu_ht_detailTextBox.Location = New System.Drawing.Point(150, 257)
        Me.Pu_ht_detailTextBox.Name = "Pu_ht_detailTextBox"
        Me.Pu_ht_detailTextBox.Size = New System.Drawing.Size(120, 20)
        Me.Pu_ht_detailTextBox.TabIndex = 8
        Me.Pu_ht_detailTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Marge_dTextBox
        '
        Me.Marge_dTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProduitBindingSource, "marge_d", True))
        Me.Marge_dTextBox.Location = New System.Drawing.Point(300, 257)
        Me.Marge_dTextBox.Name = "Marge_dTextBox"
        Me.Marge_dTextBox.Size = New System.Drawing.Size(80, 20)
        Me.Marge_dTextBox.TabIndex = 9
        Me.Marge_dTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pu_ht_dmgrosTextBox
        '
        Me.Pu_ht_dmgrosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProduitBindingSource, "pu_ht_dmgros", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.Pu_ht_dmgrosTextBox.Location = New System.Drawing.Point(150, 292)
        Me.Pu_ht_dmgrosTextBox.Name = "Pu_ht_dmgrosTextBox"
        Me.Pu_ht_dmgrosTextBox.Size = New System.Drawing.Size(120, 20)
        Me.Pu_ht_dmgrosTextBox.TabIndex = 10
        Me.Pu_ht_dmgrosTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Marge_dmgrosTextBox
        '
        Me.Marge_dmgrosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProduitBindingSource, "marge_dmgros", True))
        Me.Marge_dmgrosTextBox.Location = New System.Drawing.Point(300, 292)
        Me.Marge_dmgrosTextBox.Name = "Marge_dmgrosTextBox"
        Me.Marge_dmgrosTextBox.Size = New System.Drawing.Size(80, 20)
        Me.Marge_dmgrosTextBox.TabIndex = 11
        Me.Marge_dmgrosTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pu_ht_rvdTextBox
        '
        Me.Pu_ht_rvdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProduitBindingSource, "pu_ht_rvd", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.Pu_ht_rvdTextBox.Location = New System.Drawing.Point(150, 327)
        Me.Pu_ht_rvdTextBox.Name = "Pu_ht_rvdTextBox"
        Me.Pu_ht_rvdTextBox.Size = New System.Drawing.Size(120, 20)
        Me.Pu_ht_rvdTextBox.TabIndex = 12
        Me.Pu_ht_rvdTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Marge_rvdTextBox
        '
        Me.Marge_rvdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProduitBindingSource, "marge_rvd", True))
        Me.Marge_rvdTextBox.Location = New System.Drawing.Point(300, 327)
        Me.Marge_rvdTextBox.Name = "Marge_rvdTextBox"
        Me.Marge_rvdTextBox.Size = New System.Drawing.Size(80, 20)
        Me.Marge_rvdTextBox.TabIndex = 13
        Me.Marge_rvdTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Stock_minTextBox
        '
        Me.Stock_minTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProduitBindingSource, "stock_min", True))
        Me.Stock_minTextBox.Location = New System.Drawing.Point(560, 222)
        Me.Stock_minTextBox.Name = "Stock_minTextBox"
        Me.Stock_minTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Stock_minTextBox.TabIndex = 14
        Me.Stock_minTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Stock_maxTextBox
        '
        Me.Stock_maxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProduitBindingSource, "stock_max", True))
        Me.Stock_maxTextBox.Location = New System.Drawing.Point(560, 257)
        Me.Stock_maxTextBox.Name = "Stock_maxTextBox"
        Me.Stock_maxTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Stock_maxTextBox.TabIndex = 15
        Me.Stock_maxTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ProduitBindingSource, "idf_fam", True))
        Me.ComboBox1.DataSource = Me.FamilleProduitBindingSource
        Me.ComboBox1.DisplayMember = "Lib_fam"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(150, 87)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox1.TabIndex = 16
        Me.ComboBox1.ValueMember = "idf_fam"
        '
        'Famille_Button
        '
        Me.Famille_Button.Location = New System.Drawing.Point(355, 86)
        Me.Famille_Button.Name = "Famille_Button"
        Me.Famille_Button.Size = New System.Drawing.Size(30, 23)
        Me.Famille_Button.TabIndex = 17
        Me.Famille_Button.Text = "..."
        Me.ToolTip1.SetToolTip(Me.Famille_Button, "Familles de produit")
        Me.Famille_Button.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ProduitBindingSource, "idf_um", True))
        Me.ComboBox2.DataSource = Me.UnitemesureBindingSource
        Me.ComboBox2.DisplayMember = "Lib_um"
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(560, 87)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox2.TabIndex = 18
        Me.ComboBox2.ValueMember = "idf_um"
        '
        'Unite_Button
        '
        Me.Unite_Button.Location = New System.Drawing.Point(735, 86)
        Me.Unite_Button.Name = "Unite_Button"
        Me.Unite_Button.Size = New System.Drawing.Size(30, 23)
        Me.Unite_Button.TabIndex = 19
        Me.Unite_Button.Text = "..."
        Me.ToolTip1.SetToolTip(Me.Unite_Button, "Unités de mesure")
        Me.Unite_Button.UseVisualStyleBackColor = True
        '
        'ComboBox3
        '
        Me.ComboBox3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ProduitBindingSource, "mag_idf", True))
        Me.ComboBox3.DataSource = Me.MagasinsBindingSource
        Me.ComboBox3.DisplayMember = "designation"
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(150, 122)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox3.TabIndex = 20
        Me.ComboBox3.ValueMember = "mag_idf"
        '
        'Magasin_Button
        '
        Me.Magasin_Button.Location = New System.Drawing.Point(355, 121)
        Me.Magasin_Button.Name = "Magasin_Button"
        Me.Magasin_Button.Size = New System.Drawing.Size(30, 23)
        Me.Magasin_Button.TabIndex = 21
        Me.Magasin_Button.Text = "..."
        Me.ToolTip1.SetToolTip(Me.Magasin_Button, "Magasins de stockage")
        Me.Magasin_Button.UseVisualStyleBackColor = True
        '
        'BlocageCheckBox
        '
        Me.BlocageCheckBox.AutoSize = True
        Me.BlocageCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ProduitBindingSource, "blocage", True))
        Me.BlocageCheckBox.Location = New System.Drawing.Point(560, 294)
        Me.BlocageCheckBox.Name = "BlocageCheckBox"
        Me.BlocageCheckBox.Size = New System.Drawing.Size(132, 17)
        Me.BlocageCheckBox.TabIndex = 22
        Me.BlocageCheckBox.Text = "Article bloqué"
        Me.BlocageCheckBox.UseVisualStyleBackColor = True
        '
        'PerissableCheckBox
        '
        Me.PerissableCheckBox.AutoSize = True
        Me.PerissableCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ProduitBindingSource, "perissable", True))
        Me.PerissableCheckBox.Location = New System.Drawing.Point(560, 329)
        Me.PerissableCheckBox.Name = "PerissableCheckBox"
        Me.PerissableCheckBox.Size = New System.Drawing.Size(100, 17)
        Me.PerissableCheckBox.TabIndex = 23
        Me.PerissableCheckBox.Text = "Périssable"
        Me.PerissableCheckBox.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(150, 200)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 13)
        Me.Label2.Text = "Prix de vente HT"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(300, 200)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.Text = "Marge (%)"
        '
        'ok_Button
        '
        Me.ok_Button.Location = New System.Drawing.Point(560, 380)
        Me.ok_Button.Name = "ok_Button"
        Me.ok_Button.Size = New System.Drawing.Size(90, 28)
        Me.ok_Button.TabIndex = 24
        Me.ok_Button.Text = "   &OK"
        Me.ok_Button.UseVisualStyleBackColor = True
        '
        'cancel_Button
        '
        Me.cancel_Button.Location = New System.Drawing.Point(660, 380)
        Me.cancel_Button.Name = "cancel_Button"
        Me.cancel_Button.Size = New System.Drawing.Size(90, 28)
        Me.cancel_Button.TabIndex = 25
        Me.cancel_Button.Text = "&Annuler"
        Me.cancel_Button.UseVisualStyleBackColor = True
        '
        'ProduitBindingNavigator
        '
        Me.ProduitBindingNavigator.AddNewItem = Nothing
        Me.ProduitBindingNavigator.BindingSource = Me.ProduitBindingSource
        Me.ProduitBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ProduitBindingNavigator.CountItemFormat = "de {0}"
        Me.ProduitBindingNavigator.DeleteItem = Nothing
        Me.ProduitBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.Nouveau_btn, Me.ToolStripSeparator1, Me.supprimer_btn, Me.ToolStripSeparator2, Me.enregistrer_btn, Me.ToolStripSeparator3, Me.imp_listing_button, Me.ToolStripSeparator4, Me.fermer_btn})
        Me.ProduitBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ProduitBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ProduitBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ProduitBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ProduitBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ProduitBindingNavigator.Name = "ProduitBindingNavigator"
        Me.ProduitBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ProduitBindingNavigator.Size = New System.Drawing.Size(800, 25)
        Me.ProduitBindingNavigator.TabIndex = 1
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
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 25)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Position actuelle"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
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
        Me.BindingNavigatorMoveLastItem.Text = ">>"
        Me.BindingNavigatorMoveLastItem.ToolTipText = "Placer en dernier"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'Nouveau_btn
        '
        Me.Nouveau_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Nouveau_btn.Name = "Nouveau_btn"
        Me.Nouveau_btn.Text = "&Nouveau"
        Me.Nouveau_btn.ToolTipText = "Ajouter un nouvel article"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'supprimer_btn
        '
        Me.supprimer_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.supprimer_btn.Name = "supprimer_btn"
        Me.supprimer_btn.Text = "&Supprimer"
        Me.supprimer_btn.ToolTipText = "Supprimer l'article"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'enregistrer_btn
        '
        Me.enregistrer_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.enregistrer_btn.Name = "enregistrer_btn"
        Me.enregistrer_btn.Text = "&Enregistrer"
        Me.enregistrer_btn.ToolTipText = "Enregistrer les modifications"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'imp_listing_button
        '
        Me.imp_listing_button.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.imp_listing_button.Name = "imp_listing_button"
        Me.imp_listing_button.Text = "&Imprimer listing"
        Me.imp_listing_button.ToolTipText = "Imprimer le listing des articles"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'fermer_btn
        '
        Me.fermer_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.fermer_btn.Name = "fermer_btn"
        Me.fermer_btn.Text = "&Fermer"
        Me.fermer_btn.ToolTipText = "Fermer"
        '
        'ProduitBindingSource
        '
        Me.ProduitBindingSource.DataMember = "produit"
        Me.ProduitBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'FamilleProduitBindingSource
        '
        Me.FamilleProduitBindingSource.DataMember = "famille_produit"
        Me.FamilleProduitBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'UnitemesureBindingSource
        '
        Me.UnitemesureBindingSource.DataMember = "unite_mesure"
        Me.UnitemesureBindingSource.DataSource = Me.Renvora2017DataSet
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
        'Renvora2017DataSet
        '
        Me.Renvora2017DataSet.DataSetName = "Renvora2017DataSet"
        Me.Renvora2017DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProduitTableAdapter
        '
        Me.ProduitTableAdapter.ClearBeforeFill = True
        '
        'Famille_produitTableAdapter
        '
        Me.Famille_produitTableAdapter.ClearBeforeFill = True
        '
        'Unite_mesureTableAdapter
        '
        Me.Unite_mesureTableAdapter.ClearBeforeFill = True
        '
        'MagasinsTableAdapter
        '
        Me.MagasinsTableAdapter.ClearBeforeFill = True
        '
        'PreferencesTableAdapter
        '
        Me.PreferencesTableAdapter.ClearBeforeFill = True
        '
        'Produit_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ProduitBindingNavigator)
        Me.Name = "Produit_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Articles"
        Me.TabControl1.ResumeLayout(False)
        Me.vue_liste.ResumeLayout(False)
        Me.fiche.ResumeLayout(False)
        Me.fiche.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ProduitDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProduitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilleProduitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitemesureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MagasinsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PreferencesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProduitBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProduitBindingNavigator.ResumeLayout(False)
        Me.ProduitBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents vue_liste As System.Windows.Forms.TabPage
    Friend WithEvents fiche As System.Windows.Forms.TabPage
    Friend WithEvents ProduitDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RechTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ref_prodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ref_piece_fourTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Libelle_prodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ColisageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Taux_tvaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Pu_achatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Pu_ht_grosTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Marge_gTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Pu_ht_detailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Marge_dTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Pu_ht_dmgrosTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Marge_dmgrosTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Pu_ht_rvdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Marge_rvdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Stock_minTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Stock_maxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Famille_Button As System.Windows.Forms.Button
    Friend WithEvents Unite_Button As System.Windows.Forms.Button
    Friend WithEvents Magasin_Button As System.Windows.Forms.Button
    Friend WithEvents BlocageCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PerissableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ok_Button As System.Windows.Forms.Button
    Friend WithEvents cancel_Button As System.Windows.Forms.Button
    Friend WithEvents ProduitBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Nouveau_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents supprimer_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents enregistrer_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents imp_listing_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents fermer_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents Renvora2017DataSet As IxroRa.Renvora2017DataSet
    Friend WithEvents ProduitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FamilleProduitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UnitemesureBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MagasinsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PreferencesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProduitTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.produitTableAdapter
    Friend WithEvents Famille_produitTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.famille_produitTableAdapter
    Friend WithEvents Unite_mesureTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.unite_mesureTableAdapter
    Friend WithEvents MagasinsTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.magasinsTableAdapter
    Friend WithEvents PreferencesTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
