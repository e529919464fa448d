<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Charges_entreprise_Form
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Date_depLabel As System.Windows.Forms.Label
        Dim NatureLabel As System.Windows.Forms.Label
        Dim BenificiereLabel As System.Windows.Forms.Label
        Dim Mt_depLabel As System.Windows.Forms.Label
        Dim Mode_pmtLabel As System.Windows.Forms.Label
        Dim CaisseLabel As System.Windows.Forms.Label
        Dim N_chequeLabel As System.Windows.Forms.Label
        Dim ObservationLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ChargesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ChargesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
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
        Me.Natures_btn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Imp_journalier_btn = New System.Windows.Forms.ToolStripButton()
        Me.Imp_nature_btn = New System.Windows.Forms.ToolStripButton()
        Me.Imp_mode_btn = New System.Windows.Forms.ToolStripButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.vue_liste = New System.Windows.Forms.TabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ChargesDataGridView = New System.Windows.Forms.DataGridView()
        Me.Date_depDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Code_docDataGridViewComboBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Nature_chargesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BenificiereDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mt_depDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Idf_mpDataGridViewComboBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Mode_pmtBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Caisse_idfDataGridViewComboBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Caisses_entrepriseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.N_chequeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ObservationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RechTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ajouter_modif = New System.Windows.Forms.TabPage()
        Me.Date_depMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Nature_ComboBox = New System.Windows.Forms.ComboBox()
        Me.BenificiereTextBox = New System.Windows.Forms.TextBox()
        Me.Mt_depTextBox = New System.Windows.Forms.TextBox()
        Me.Mode_pmt_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Caisse_ComboBox = New System.Windows.Forms.ComboBox()
        Me.N_chequeTextBox = New System.Windows.Forms.TextBox()
        Me.ObservationTextBox = New System.Windows.Forms.TextBox()
        Me.ExerciceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChargesTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.chargesTableAdapter()
        Me.Nature_chargesTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.nature_chargesTableAdapter()
        Me.Mode_pmtTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.mode_pmtTableAdapter()
        Me.Caisses_entrepriseTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.caisses_entrepriseTableAdapter()
        Me.ExerciceTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.ExerciceTableAdapter()
        Date_depLabel = New System.Windows.Forms.Label()
        NatureLabel = New System.Windows.Forms.Label()
        BenificiereLabel = New System.Windows.Forms.Label()
        Mt_depLabel = New System.Windows.Forms.Label()
        Mode_pmtLabel = New System.Windows.Forms.Label()
        CaisseLabel = New System.Windows.Forms.Label()
        N_chequeLabel = New System.Windows.Forms.Label()
        ObservationLabel = New System.Windows.Forms.Label()
        CType(Me.ChargesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ChargesBindingNavigator.SuspendLayout()
        CType(Me.ChargesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.vue_liste.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.ChargesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nature_chargesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mode_pmtBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Caisses_entrepriseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ajouter_modif.SuspendLayout()
        CType(Me.ExerciceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Date_depLabel
        '
        Date_depLabel.AutoSize = True
        Date_depLabel.Location = New System.Drawing.Point(34, 30)
        Date_depLabel.Name = "Date_depLabel"
        Date_depLabel.Size = New System.Drawing.Size(36, 13)
        Date_depLabel.TabIndex = 0
        Date_depLabel.Text = "Date :"
        '
        'NatureLabel
        '
        NatureLabel.AutoSize = True
        NatureLabel.Location = New System.Drawing.Point(34, 66)
        NatureLabel.Name = "NatureLabel"
        NatureLabel.Size = New System.Drawing.Size(108, 13)
        NatureLabel.TabIndex = 2
        NatureLabel.Text = "Nature de la Charge :"
        '
        'BenificiereLabel
        '
        BenificiereLabel.AutoSize = True
        BenificiereLabel.Location = New System.Drawing.Point(34, 102)
        BenificiereLabel.Name = "BenificiereLabel"
        BenificiereLabel.Size = New System.Drawing.Size(67, 13)
        BenificiereLabel.TabIndex = 4
        BenificiereLabel.Text = "Bénéficiaire :"
        '
        'Mt_depLabel
        '
        Mt_depLabel.AutoSize = True
        Mt_depLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Mt_depLabel.ForeColor = System.Drawing.Color.Red
        Mt_depLabel.Location = New System.Drawing.Point(34, 138)
        Mt_depLabel.Name = "Mt_depLabel"
        Mt_depLabel.Size = New System.Drawing.Size(58, 13)
        Mt_depLabel.TabIndex = 6
        Mt_depLabel.Text = "Montant :"
        '
        'Mode_pmtLabel
        '
        Mode_pmtLabel.AutoSize = True
        Mode_pmtLabel.Location = New System.Drawing.Point(34, 174)
        Mode_pmtLabel.Name = "Mode_pmtLabel"
        Mode_pmtLabel.Size = New System.Drawing.Size(100, 13)
        Mode_pmtLabel.TabIndex = 8
        Mode_pmtLabel.Text = "Mode de Paiement :"
        '
        'CaisseLabel
        '
        CaisseLabel.AutoSize = True
        CaisseLabel.Location = New System.Drawing.Point(34, 210)
        CaisseLabel.Name = "CaisseLabel"
        CaisseLabel.Size = New System.Drawing.Size(45, 13)
        CaisseLabel.TabIndex = 10
        CaisseLabel.Text = "Caisse :"
        '
        'N_chequeLabel
        '
        N_chequeLabel.AutoSize = True
        N_chequeLabel.Location = New System.Drawing.Point(34, 246)
        N_chequeLabel.Name = "N_chequeLabel"
        N_chequeLabel.Size = New System.Drawing.Size(71, 13)
        N_chequeLabel.TabIndex = 12
        N_chequeLabel.Text = "N° Chéque :"
        '
        'ObservationLabel
        '
        ObservationLabel.AutoSize = True
        ObservationLabel.Location = New System.Drawing.Point(34, 282)
        ObservationLabel.Name = "ObservationLabel"
        ObservationLabel.Size = New System.Drawing.Size(70, 13)
        ObservationLabel.TabIndex = 14
        ObservationLabel.Text = "Observation :"
        '
        'ChargesBindingNavigator
        '
        Me.ChargesBindingNavigator.AddNewItem = Nothing
        Me.ChargesBindingNavigator.BindingSource = Me.ChargesBindingSource
        Me.ChargesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ChargesBindingNavigator.DeleteItem = Nothing
        Me.ChargesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.Nouveau_btn, Me.ToolStripSeparator1, Me.supprimer_btn, Me.ToolStripSeparator2, Me.enregistrer_btn, Me.ToolStripSeparator3, Me.Natures_btn, Me.ToolStripSeparator4, Me.Imp_journalier_btn, Me.Imp_nature_btn, Me.Imp_mode_btn})
        Me.ChargesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ChargesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ChargesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ChargesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ChargesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ChargesBindingNavigator.Name = "ChargesBindingNavigator"
        Me.ChargesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ChargesBindingNavigator.Size = New System.Drawing.Size(784, 25)
        Me.ChargesBindingNavigator.TabIndex = 7
        Me.ChargesBindingNavigator.Text = "BindingNavigator1"
        '
        'ChargesBindingSource
        '
        Me.ChargesBindingSource.DataMember = "charges"
        Me.ChargesBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Renvora2017DataSet
        '
        Me.Renvora2017DataSet.DataSetName = "Renvora2017DataSet"
        Me.Renvora2017DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "|<"
        Me.BindingNavigatorMoveFirstItem.ToolTipText = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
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
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = ">"
        Me.BindingNavigatorMoveNextItem.ToolTipText = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = ">|"
        Me.BindingNavigatorMoveLastItem.ToolTipText = "Placer en dernier"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'Nouveau_btn
        '
        Me.Nouveau_btn.Name = "Nouveau_btn"
        Me.Nouveau_btn.Size = New System.Drawing.Size(59, 22)
        Me.Nouveau_btn.Text = "Nouveau"
        Me.Nouveau_btn.ToolTipText = "Nouvelle dépense"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'supprimer_btn
        '
        Me.supprimer_btn.Name = "supprimer_btn"
        Me.supprimer_btn.Size = New System.Drawing.Size(66, 22)
        Me.supprimer_btn.Text = "Supprimer"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'enregistrer_btn
        '
        Me.enregistrer_btn.Name = "enregistrer_btn"
        Me.enregistrer_btn.Size = New System.Drawing.Size(67, 22)
        Me.enregistrer_btn.Text = "Enregistrer"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'Natures_btn
        '
        Me.Natures_btn.Name = "Natures_btn"
        Me.Natures_btn.Size = New System.Drawing.Size(50, 22)
        Me.Natures_btn.Text = "Natures"
        Me.Natures_btn.ToolTipText = "Natures des Charges"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'Imp_journalier_btn
        '
        Me.Imp_journalier_btn.Name = "Imp_journalier_btn"
        Me.Imp_journalier_btn.Size = New System.Drawing.Size(88, 22)
        Me.Imp_journalier_btn.Text = "Etat Journalier"
        Me.Imp_journalier_btn.ToolTipText = "Etat Journalier des Charges"
        '
        'Imp_nature_btn
        '
        Me.Imp_nature_btn.Name = "Imp_nature_btn"
        Me.Imp_nature_btn.Size = New System.Drawing.Size(65, 22)
        Me.Imp_nature_btn.Text = "Par Nature"
        Me.Imp_nature_btn.ToolTipText = "Etat par Nature des charges"
        '
        'Imp_mode_btn
        '
        Me.Imp_mode_btn.Name = "Imp_mode_btn"
        Me.Imp_mode_btn.Size = New System.Drawing.Size(110, 22)
        Me.Imp_mode_btn.Text = "Par Mode de PMT"
        Me.Imp_mode_btn.ToolTipText = "Etat des Charges par mode de paiement"
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.vue_liste)
        Me.TabControl1.Controls.Add(Me.ajouter_modif)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 25)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(784, 416)
        Me.TabControl1.TabIndex = 8
        '
        'vue_liste
        '
        Me.vue_liste.Controls.Add(Me.SplitContainer1)
        Me.vue_liste.Location = New System.Drawing.Point(4, 25)
        Me.vue_liste.Name = "vue_liste"
        Me.vue_liste.Padding = New System.Windows.Forms.Padding(3)
        Me.vue_liste.Size = New System.Drawing.Size(776, 387)
        Me.vue_liste.TabIndex = 0
        Me.vue_liste.Text = "    Vue Liste    "
        Me.vue_liste.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.ChargesDataGridView)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.RechTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Size = New System.Drawing.Size(770, 381)
        Me.SplitContainer1.SplitterDistance = 337
        Me.SplitContainer1.TabIndex = 1
        '
        'ChargesDataGridView
        '
        Me.ChargesDataGridView.AllowUserToAddRows = False
        Me.ChargesDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ChargesDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ChargesDataGridView.AutoGenerateColumns = False
        Me.ChargesDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ChargesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ChargesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Date_depDataGridViewTextBoxColumn, Me.Code_docDataGridViewComboBoxColumn, Me.BenificiereDataGridViewTextBoxColumn, Me.Mt_depDataGridViewTextBoxColumn, Me.Idf_mpDataGridViewComboBoxColumn, Me.Caisse_idfDataGridViewComboBoxColumn, Me.N_chequeDataGridViewTextBoxColumn, Me.ObservationDataGridViewTextBoxColumn})
        Me.ChargesDataGridView.DataSource = Me.ChargesBindingSource
        Me.ChargesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChargesDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ChargesDataGridView.Name = "ChargesDataGridView"
        Me.ChargesDataGridView.ReadOnly = True
        Me.ChargesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ChargesDataGridView.Size = New System.Drawing.Size(766, 333)
        Me.ChargesDataGridView.TabIndex = 0
        '
        'Date_depDataGridViewTextBoxColumn
        '
        Me.Date_depDataGridViewTextBoxColumn.DataPropertyName = "date_dep"
        Me.Date_depDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.Date_depDataGridViewTextBoxColumn.Name = "Date_depDataGridViewTextBoxColumn"
        Me.Date_depDataGridViewTextBoxColumn.ReadOnly = True
        Me.Date_depDataGridViewTextBoxColumn.Width = 75
        '
        'Code_docDataGridViewComboBoxColumn
        '
        Me.Code_docDataGridViewComboBoxColumn.DataPropertyName = "code_doc"
        Me.Code_docDataGridViewComboBoxColumn.DataSource = Me.Nature_chargesBindingSource
        Me.Code_docDataGridViewComboBoxColumn.DisplayMember = "libelle_doc"
        Me.Code_docDataGridViewComboBoxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Code_docDataGridViewComboBoxColumn.HeaderText = "Nature"
        Me.Code_docDataGridViewComboBoxColumn.Name = "Code_docDataGridViewComboBoxColumn"
        Me.Code_docDataGridViewComboBoxColumn.ReadOnly = True
        Me.Code_docDataGridViewComboBoxColumn.ValueMember = "code_doc"
        Me.Code_docDataGridViewComboBoxColumn.Width = 130
        '
        'Nature_chargesBindingSource
        '
        Me.Nature_chargesBindingSource.DataMember = "nature_charges"
        Me.Nature_chargesBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'BenificiereDataGridViewTextBoxColumn
        '
        Me.BenificiereDataGridViewTextBoxColumn.DataPropertyName = "benificiere"
        Me.BenificiereDataGridViewTextBoxColumn.HeaderText = "Bénéficiaire"
        Me.BenificiereDataGridViewTextBoxColumn.Name = "BenificiereDataGridViewTextBoxColumn"
        Me.BenificiereDataGridViewTextBoxColumn.ReadOnly = True
        Me.BenificiereDataGridViewTextBoxColumn.Width = 130
        '
        'Mt_depDataGridViewTextBoxColumn
        '
        Me.Mt_depDataGridViewTextBoxColumn.DataPropertyName = "mt_dep"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle2.Format = "N2"
        Me.Mt_depDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.Mt_depDataGridViewTextBoxColumn.HeaderText = "Montant"
        Me.Mt_depDataGridViewTextBoxColumn.Name = "Mt_depDataGridViewTextBoxColumn"
        Me.Mt_depDataGridViewTextBoxColumn.ReadOnly = True
        Me.Mt_depDataGridViewTextBoxColumn.Width = 90
        '
        'Idf_mpDataGridViewComboBoxColumn
        '
        Me.Idf_mpDataGridViewComboBoxColumn.DataPropertyName = "idf_mp"
        Me.Idf_mpDataGridViewComboBoxColumn.DataSource = Me.Mode_pmtBindingSource
        Me.Idf_mpDataGridViewComboBoxColumn.DisplayMember = "libelle_mp"
        Me.Idf_mpDataGridViewComboBoxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Idf_mpDataGridViewComboBoxColumn.HeaderText = "Mode PMT"
        Me.Idf_mpDataGridViewComboBoxColumn.Name = "Idf_mpDataGridViewComboBoxColumn"
        Me.Idf_mpDataGridViewComboBoxColumn.ReadOnly = True
        Me.Idf_mpDataGridViewComboBoxColumn.ValueMember = "idf_mp"
        Me.Idf_mpDataGridViewComboBoxColumn.Width = 80
        '
        'Mode_pmtBindingSource
        '
        Me.Mode_pmtBindingSource.DataMember = "mode_pmt"
        Me.Mode_pmtBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Caisse_idfDataGridViewComboBoxColumn
        '
        Me.Caisse_idfDataGridViewComboBoxColumn.DataPropertyName = "caisse_idf"
        Me.Caisse_idfDataGridViewComboBoxColumn.DataSource = Me.Caisses_entrepriseBindingSource
        Me.Caisse_idfDataGridViewComboBoxColumn.DisplayMember = "libelle"
        Me.Caisse_idfDataGridViewComboBoxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Caisse_idfDataGridViewComboBoxColumn.HeaderText = "Caisse"
        Me.Caisse_idfDataGridViewComboBoxColumn.Name = "Caisse_idfDataGridViewComboBoxColumn"
        Me.Caisse_idfDataGridViewComboBoxColumn.ReadOnly = True
        Me.Caisse_idfDataGridViewComboBoxColumn.ValueMember = "caisse_idf"
        Me.Caisse_idfDataGridViewComboBoxColumn.Width = 100
        '
        'Caisses_entrepriseBindingSource
        '
        Me.Caisses_entrepriseBindingSource.DataMember = "caisses_entreprise"
        Me.Caisses_entrepriseBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'N_chequeDataGridViewTextBoxColumn
        '
        Me.N_chequeDataGridViewTextBoxColumn.DataPropertyName = "n_cheque"
        Me.N_chequeDataGridViewTextBoxColumn.HeaderText = "N° Chéque"
        Me.N_chequeDataGridViewTextBoxColumn.Name = "N_chequeDataGridViewTextBoxColumn"
        Me.N_chequeDataGridViewTextBoxColumn.ReadOnly = True
        Me.N_chequeDataGridViewTextBoxColumn.Width = 80
        '
        'ObservationDataGridViewTextBoxColumn
        '
        Me.ObservationDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ObservationDataGridViewTextBoxColumn.DataPropertyName = "observation"
        Me.ObservationDataGridViewTextBoxColumn.HeaderText = "Observation"
        Me.ObservationDataGridViewTextBoxColumn.Name = "ObservationDataGridViewTextBoxColumn"
        Me.ObservationDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RechTextBox
        '
        Me.RechTextBox.Location = New System.Drawing.Point(122, 10)
        Me.RechTextBox.Name = "RechTextBox"
        Me.RechTextBox.Size = New System.Drawing.Size(246, 20)
        Me.RechTextBox.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Rechercher ?"
        '
        'ajouter_modif
        '
        Me.ajouter_modif.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ajouter_modif.Controls.Add(Date_depLabel)
        Me.ajouter_modif.Controls.Add(Me.Date_depMaskedTextBox)
        Me.ajouter_modif.Controls.Add(NatureLabel)
        Me.ajouter_modif.Controls.Add(Me.Nature_ComboBox)
        Me.ajouter_modif.Controls.Add(BenificiereLabel)
        Me.ajouter_modif.Controls.Add(Me.BenificiereTextBox)
        Me.ajouter_modif.Controls.Add(Mt_depLabel)
        Me.ajouter_modif.Controls.Add(Me.Mt_depTextBox)
        Me.ajouter_modif.Controls.Add(Mode_pmtLabel)
        Me.ajouter_modif.Controls.Add(Me.Mode_pmt_ComboBox)
        Me.ajouter_modif.Controls.Add(CaisseLabel)
        Me.ajouter_modif.Controls.Add(Me.Caisse_ComboBox)
        Me.ajouter_modif.Controls.Add(N_chequeLabel)
        Me.ajouter_modif.Controls.Add(Me.N_chequeTextBox)
        Me.ajouter_modif.Controls.Add(ObservationLabel)
        Me.ajouter_modif.Controls.Add(Me.ObservationTextBox)
        Me.ajouter_modif.Location = New System.Drawing.Point(4, 25)
        Me.ajouter_modif.Name = "ajouter_modif"
        Me.ajouter_modif.Padding = New System.Windows.Forms.Padding(3)
        Me.ajouter_modif.Size = New System.Drawing.Size(776, 387)
        Me.ajouter_modif.TabIndex = 1
        Me.ajouter_modif.Text = "Ajouter/Modifier"
        Me.ajouter_modif.UseVisualStyleBackColor = True
        '
        'Date_depMaskedTextBox
        '
        Me.Date_depMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChargesBindingSource, "date_dep", True))
        Me.Date_depMaskedTextBox.Location = New System.Drawing.Point(160, 27)
        Me.Date_depMaskedTextBox.Mask = "00/00/0000"
        Me.Date_depMaskedTextBox.Name = "Date_depMaskedTextBox"
        Me.Date_depMaskedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Date_depMaskedTextBox.TabIndex = 1
        Me.Date_depMaskedTextBox.ValidatingType = GetType(Date)
        '
        'Nature_ComboBox
        '
        Me.Nature_ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ChargesBindingSource, "code_doc", True))
        Me.Nature_ComboBox.DataSource = Me.Nature_chargesBindingSource
        Me.Nature_ComboBox.DisplayMember = "libelle_doc"
        Me.Nature_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Nature_ComboBox.FormattingEnabled = True
        Me.Nature_ComboBox.Location = New System.Drawing.Point(160, 63)
        Me.Nature_ComboBox.Name = "Nature_ComboBox"
        Me.Nature_ComboBox.Size = New System.Drawing.Size(300, 21)
        Me.Nature_ComboBox.TabIndex = 3
        Me.Nature_ComboBox.ValueMember = "code_doc"
        '
        'BenificiereTextBox
        '
        Me.BenificiereTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChargesBindingSource, "benificiere", True))
        Me.BenificiereTextBox.Location = New System.Drawing.Point(160, 99)
        Me.BenificiereTextBox.Name = "BenificiereTextBox"
        Me.BenificiereTextBox.Size = New System.Drawing.Size(300, 20)
        Me.BenificiereTextBox.TabIndex = 5
        '
        'Mt_depTextBox
        '
        Me.Mt_depTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChargesBindingSource, "mt_dep", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.Mt_depTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mt_depTextBox.ForeColor = System.Drawing.Color.Red
        Me.Mt_depTextBox.Location = New System.Drawing.Point(160, 134)
        Me.Mt_depTextBox.Name = "Mt_depTextBox"
        Me.Mt_depTextBox.Size = New System.Drawing.Size(150, 23)
        Me.Mt_depTextBox.TabIndex = 7
        Me.Mt_depTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Mode_pmt_ComboBox
        '
        Me.Mode_pmt_ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ChargesBindingSource, "idf_mp", True))
        Me.Mode_pmt_ComboBox.DataSource = Me.Mode_pmtBindingSource
        Me.Mode_pmt_ComboBox.DisplayMember = "libelle_mp"
        Me.Mode_pmt_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Mode_pmt_ComboBox.FormattingEnabled = True
        Me.Mode_pmt_ComboBox.Location = New System.Drawing.Point(160, 171)
        Me.Mode_pmt_ComboBox.Name = "Mode_pmt_ComboBox"
        Me.Mode_pmt_ComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Mode_pmt_ComboBox.TabIndex = 9
        Me.Mode_pmt_ComboBox.ValueMember = "idf_mp"
        '
        'Caisse_ComboBox
        '
        Me.Caisse_ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ChargesBindingSource, "caisse_idf", True))
        Me.Caisse_ComboBox.DataSource = Me.Caisses_entrepriseBindingSource
        Me.Caisse_ComboBox.DisplayMember = "libelle"
        Me.Caisse_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Caisse_ComboBox.FormattingEnabled = True
        Me.Caisse_ComboBox.Location = New System.Drawing.Point(160, 207)
        Me.Caisse_ComboBox.Name = "Caisse_ComboBox"
        Me.Caisse_ComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Caisse_ComboBox.TabIndex = 11
        Me.Caisse_ComboBox.ValueMember = "caisse_idf"
        '
        'N_chequeTextBox
        '
        Me.N_chequeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChargesBindingSource, "n_cheque", True))
        Me.N_chequeTextBox.Location = New System.Drawing.Point(160, 243)
        Me.N_chequeTextBox.Name = "N_chequeTextBox"
        Me.N_chequeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.N_chequeTextBox.TabIndex = 13
        '
        'ObservationTextBox
        '
        Me.ObservationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChargesBindingSource, "observation", True))
        Me.ObservationTextBox.Location = New System.Drawing.Point(160, 279)
        Me.ObservationTextBox.Multiline = True
        Me.ObservationTextBox.Name = "ObservationTextBox"
        Me.ObservationTextBox.Size = New System.Drawing.Size(400, 60)
        Me.ObservationTextBox.TabIndex = 15
        '
        'ExerciceBindingSource
        '
        Me.ExerciceBindingSource.DataMember = "Exercice"
        Me.ExerciceBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'ChargesTableAdapter
        '
        Me.ChargesTableAdapter.ClearBeforeFill = True
        '
        'Nature_chargesTableAdapter
        '
        Me.Nature_chargesTableAdapter.ClearBeforeFill = True
        '
        'Mode_pmtTableAdapter
        '
        Me.Mode_pmtTableAdapter.ClearBeforeFill = True
        '
        'Caisses_entrepriseTableAdapter
        '
        Me.Caisses_entrepriseTableAdapter.ClearBeforeFill = True
        '
        'ExerciceTableAdapter
        '
        Me.ExerciceTableAdapter.ClearBeforeFill = True
        '
        'Charges_entreprise_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 441)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ChargesBindingNavigator)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Charges_entreprise_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Charges et Dépenses de l'Entreprise"
        CType(Me.ChargesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ChargesBindingNavigator.ResumeLayout(False)
        Me.ChargesBindingNavigator.PerformLayout()
        CType(Me.ChargesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.vue_liste.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.ChargesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nature_chargesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mode_pmtBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Caisses_entrepriseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ajouter_modif.ResumeLayout(False)
        Me.ajouter_modif.PerformLayout()
        CType(Me.ExerciceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ChargesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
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
    Friend WithEvents Natures_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Imp_journalier_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents Imp_nature_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents Imp_mode_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents vue_liste As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ChargesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Date_depDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Code_docDataGridViewComboBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents BenificiereDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mt_depDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Idf_mpDataGridViewComboBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Caisse_idfDataGridViewComboBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents N_chequeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObservationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RechTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ajouter_modif As System.Windows.Forms.TabPage
    Friend WithEvents Date_depMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Nature_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BenificiereTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Mt_depTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Mode_pmt_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Caisse_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents N_chequeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ObservationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Renvora2017DataSet As IxroRa.Renvora2017DataSet
    Friend WithEvents ChargesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Nature_chargesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mode_pmtBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Caisses_entrepriseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExerciceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChargesTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.chargesTableAdapter
    Friend WithEvents Nature_chargesTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.nature_chargesTableAdapter
    Friend WithEvents Mode_pmtTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.mode_pmtTableAdapter
    Friend WithEvents Caisses_entrepriseTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.caisses_entrepriseTableAdapter
    Friend WithEvents ExerciceTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.ExerciceTableAdapter
End Class
