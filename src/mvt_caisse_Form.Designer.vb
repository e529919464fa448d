<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mvt_caisse_Form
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Idf_caisseLabel As System.Windows.Forms.Label
        Dim Date_caisseLabel As System.Windows.Forms.Label
        Dim Montant_caisseLabel As System.Windows.Forms.Label
        Dim ObservationLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mvt_caisse_Form))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Mouvements_de_caisseDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mouvements_de_caisseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tresorerie_DataSet = New IxroRa.Tresorerie_DataSet()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.c4 = New System.Windows.Forms.ComboBox()
        Me.CaissesentrepriseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
        Me.c2 = New System.Windows.Forms.GroupBox()
        Me.DepotRadioButton = New System.Windows.Forms.RadioButton()
        Me.RetraitRadioButton = New System.Windows.Forms.RadioButton()
        Me.c1 = New System.Windows.Forms.MaskedTextBox()
        Me.Idf_caisseTextBox = New System.Windows.Forms.TextBox()
        Me.c3 = New System.Windows.Forms.TextBox()
        Me.c5 = New System.Windows.Forms.TextBox()
        Me.ClientBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.modifier = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Mouvements_de_caisseTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.Mouvements_de_caisseTableAdapter()
        Me.TableAdapterManager = New IxroRa.Tresorerie_DataSetTableAdapters.TableAdapterManager()
        Me.Caisses_entrepriseTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.caisses_entrepriseTableAdapter()
        Me.ExerciceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExerciceTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.ExerciceTableAdapter()
        Me.TableAdapterManager1 = New IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager()
        Idf_caisseLabel = New System.Windows.Forms.Label()
        Date_caisseLabel = New System.Windows.Forms.Label()
        Montant_caisseLabel = New System.Windows.Forms.Label()
        ObservationLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.Mouvements_de_caisseDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mouvements_de_caisseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.CaissesentrepriseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.c2.SuspendLayout()
        CType(Me.ClientBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientBindingNavigator.SuspendLayout()
        CType(Me.ExerciceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Idf_caisseLabel
        '
        Idf_caisseLabel.AutoSize = True
        Idf_caisseLabel.Location = New System.Drawing.Point(25, 73)
        Idf_caisseLabel.Name = "Idf_caisseLabel"
        Idf_caisseLabel.Size = New System.Drawing.Size(50, 13)
        Idf_caisseLabel.TabIndex = 0
        Idf_caisseLabel.Text = "Numéro :"
        Idf_caisseLabel.Visible = False
        '
        'Date_caisseLabel
        '
        Date_caisseLabel.AutoSize = True
        Date_caisseLabel.Location = New System.Drawing.Point(24, 37)
        Date_caisseLabel.Name = "Date_caisseLabel"
        Date_caisseLabel.Size = New System.Drawing.Size(85, 13)
        Date_caisseLabel.TabIndex = 4
        Date_caisseLabel.Text = "Date Opération :"
        '
        'Montant_caisseLabel
        '
        Montant_caisseLabel.AutoSize = True
        Montant_caisseLabel.Location = New System.Drawing.Point(25, 210)
        Montant_caisseLabel.Name = "Montant_caisseLabel"
        Montant_caisseLabel.Size = New System.Drawing.Size(52, 13)
        Montant_caisseLabel.TabIndex = 12
        Montant_caisseLabel.Text = "Montant :"
        '
        'ObservationLabel
        '
        ObservationLabel.AutoSize = True
        ObservationLabel.Location = New System.Drawing.Point(23, 265)
        ObservationLabel.Name = "ObservationLabel"
        ObservationLabel.Size = New System.Drawing.Size(70, 13)
        ObservationLabel.TabIndex = 14
        ObservationLabel.Text = "Observation :"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.Blue
        Label1.Location = New System.Drawing.Point(282, 210)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(96, 13)
        Label1.TabIndex = 18
        Label1.Text = "Caisse Source :"
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 38)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(665, 410)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.Mouvements_de_caisseDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(657, 381)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "        Vue Liste       "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Mouvements_de_caisseDataGridView
        '
        Me.Mouvements_de_caisseDataGridView.AllowUserToAddRows = False
        Me.Mouvements_de_caisseDataGridView.AllowUserToDeleteRows = False
        Me.Mouvements_de_caisseDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Mouvements_de_caisseDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Mouvements_de_caisseDataGridView.AutoGenerateColumns = False
        Me.Mouvements_de_caisseDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Mouvements_de_caisseDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Mouvements_de_caisseDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.Mouvements_de_caisseDataGridView.DataSource = Me.Mouvements_de_caisseBindingSource
        Me.Mouvements_de_caisseDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Mouvements_de_caisseDataGridView.GridColor = System.Drawing.Color.White
        Me.Mouvements_de_caisseDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.Mouvements_de_caisseDataGridView.Name = "Mouvements_de_caisseDataGridView"
        Me.Mouvements_de_caisseDataGridView.ReadOnly = True
        Me.Mouvements_de_caisseDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Mouvements_de_caisseDataGridView.Size = New System.Drawing.Size(647, 371)
        Me.Mouvements_de_caisseDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "date_caisse"
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle2.Format = "d"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn3.HeaderText = "Date mvt"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "retrait"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Retrait"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "depot"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Dépot"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "montant_caisse"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle3.Format = "n2"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn5.HeaderText = "Montant"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "observation"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Observation"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'Mouvements_de_caisseBindingSource
        '
        Me.Mouvements_de_caisseBindingSource.DataMember = "Mouvements_de_caisse"
        Me.Mouvements_de_caisseBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Tresorerie_DataSet
        '
        Me.Tresorerie_DataSet.DataSetName = "Tresorerie_DataSet"
        Me.Tresorerie_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.c4)
        Me.TabPage2.Controls.Add(Label1)
        Me.TabPage2.Controls.Add(Me.c2)
        Me.TabPage2.Controls.Add(Me.c1)
        Me.TabPage2.Controls.Add(Idf_caisseLabel)
        Me.TabPage2.Controls.Add(Me.Idf_caisseTextBox)
        Me.TabPage2.Controls.Add(Date_caisseLabel)
        Me.TabPage2.Controls.Add(Montant_caisseLabel)
        Me.TabPage2.Controls.Add(Me.c3)
        Me.TabPage2.Controls.Add(ObservationLabel)
        Me.TabPage2.Controls.Add(Me.c5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(657, 381)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "  Ajouter/Modifier  "
        '
        'c4
        '
        Me.c4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Mouvements_de_caisseBindingSource, "compte_idf", True))
        Me.c4.DataSource = Me.CaissesentrepriseBindingSource
        Me.c4.DisplayMember = "libelle"
        Me.c4.Enabled = False
        Me.c4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4.FormattingEnabled = True
        Me.c4.Location = New System.Drawing.Point(384, 205)
        Me.c4.Name = "c4"
        Me.c4.Size = New System.Drawing.Size(226, 24)
        Me.c4.TabIndex = 3
        Me.c4.ValueMember = "caisse_idf"
        '
        'CaissesentrepriseBindingSource
        '
        Me.CaissesentrepriseBindingSource.DataMember = "caisses_entreprise"
        Me.CaissesentrepriseBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Renvora2017DataSet
        '
        Me.Renvora2017DataSet.DataSetName = "Renvora2017DataSet"
        Me.Renvora2017DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'c2
        '
        Me.c2.BackColor = System.Drawing.Color.Beige
        Me.c2.Controls.Add(Me.DepotRadioButton)
        Me.c2.Controls.Add(Me.RetraitRadioButton)
        Me.c2.Enabled = False
        Me.c2.Location = New System.Drawing.Point(28, 96)
        Me.c2.Name = "c2"
        Me.c2.Size = New System.Drawing.Size(582, 80)
        Me.c2.TabIndex = 1
        Me.c2.TabStop = False
        Me.c2.Text = "Type d'Opération ?"
        '
        'DepotRadioButton
        '
        Me.DepotRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Mouvements_de_caisseBindingSource, "depot", True))
        Me.DepotRadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepotRadioButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DepotRadioButton.Location = New System.Drawing.Point(38, 29)
        Me.DepotRadioButton.Name = "DepotRadioButton"
        Me.DepotRadioButton.Size = New System.Drawing.Size(191, 24)
        Me.DepotRadioButton.TabIndex = 0
        Me.DepotRadioButton.TabStop = True
        Me.DepotRadioButton.Text = "  Dépot (Encaissement)"
        Me.DepotRadioButton.UseVisualStyleBackColor = True
        '
        'RetraitRadioButton
        '
        Me.RetraitRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Mouvements_de_caisseBindingSource, "retrait", True))
        Me.RetraitRadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetraitRadioButton.ForeColor = System.Drawing.Color.Red
        Me.RetraitRadioButton.Location = New System.Drawing.Point(365, 29)
        Me.RetraitRadioButton.Name = "RetraitRadioButton"
        Me.RetraitRadioButton.Size = New System.Drawing.Size(176, 24)
        Me.RetraitRadioButton.TabIndex = 1
        Me.RetraitRadioButton.TabStop = True
        Me.RetraitRadioButton.Text = "   Retrait (Décaissement)"
        Me.RetraitRadioButton.UseVisualStyleBackColor = True
        '
        'c1
        '
        Me.c1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mouvements_de_caisseBindingSource, "date_caisse", True))
        Me.c1.Enabled = False
        Me.c1.Location = New System.Drawing.Point(146, 34)
        Me.c1.Mask = "00/00/0000"
        Me.c1.Name = "c1"
        Me.c1.Size = New System.Drawing.Size(166, 20)
        Me.c1.TabIndex = 0
        Me.c1.ValidatingType = GetType(Date)
        '
        'Idf_caisseTextBox
        '
        Me.Idf_caisseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mouvements_de_caisseBindingSource, "idf_caisse", True))
        Me.Idf_caisseTextBox.Location = New System.Drawing.Point(110, 70)
        Me.Idf_caisseTextBox.Name = "Idf_caisseTextBox"
        Me.Idf_caisseTextBox.ReadOnly = True
        Me.Idf_caisseTextBox.Size = New System.Drawing.Size(166, 20)
        Me.Idf_caisseTextBox.TabIndex = 1
        Me.Idf_caisseTextBox.Visible = False
        '
        'c3
        '
        Me.c3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mouvements_de_caisseBindingSource, "montant_caisse", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.c3.Enabled = False
        Me.c3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c3.ForeColor = System.Drawing.Color.Red
        Me.c3.Location = New System.Drawing.Point(110, 205)
        Me.c3.Name = "c3"
        Me.c3.Size = New System.Drawing.Size(166, 23)
        Me.c3.TabIndex = 2
        '
        'c5
        '
        Me.c5.BackColor = System.Drawing.Color.Beige
        Me.c5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mouvements_de_caisseBindingSource, "observation", True))
        Me.c5.Enabled = False
        Me.c5.Location = New System.Drawing.Point(110, 262)
        Me.c5.Multiline = True
        Me.c5.Name = "c5"
        Me.c5.Size = New System.Drawing.Size(500, 88)
        Me.c5.TabIndex = 4
        '
        'ClientBindingNavigator
        '
        Me.ClientBindingNavigator.AddNewItem = Nothing
        Me.ClientBindingNavigator.BindingSource = Me.Mouvements_de_caisseBindingSource
        Me.ClientBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ClientBindingNavigator.DeleteItem = Nothing
        Me.ClientBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.Nouveau_btn, Me.ToolStripSeparator1, Me.supprimer_btn, Me.ToolStripSeparator2, Me.enregistrer_btn, Me.ToolStripSeparator3, Me.modifier, Me.ToolStripSeparator5})
        Me.ClientBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ClientBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ClientBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ClientBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ClientBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ClientBindingNavigator.Name = "ClientBindingNavigator"
        Me.ClientBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ClientBindingNavigator.Size = New System.Drawing.Size(665, 38)
        Me.ClientBindingNavigator.TabIndex = 3
        Me.ClientBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 35)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 35)
        Me.BindingNavigatorMoveFirstItem.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 35)
        Me.BindingNavigatorMovePreviousItem.Text = "Déplacer vers le haut"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 38)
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
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 38)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 35)
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 35)
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 38)
        '
        'Nouveau_btn
        '
        Me.Nouveau_btn.Image = CType(resources.GetObject("Nouveau_btn.Image"), System.Drawing.Image)
        Me.Nouveau_btn.Name = "Nouveau_btn"
        Me.Nouveau_btn.RightToLeftAutoMirrorImage = True
        Me.Nouveau_btn.Size = New System.Drawing.Size(59, 35)
        Me.Nouveau_btn.Text = "Nouveau"
        Me.Nouveau_btn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Nouveau_btn.ToolTipText = "Nouveau client"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 38)
        '
        'supprimer_btn
        '
        Me.supprimer_btn.Enabled = False
        Me.supprimer_btn.Image = CType(resources.GetObject("supprimer_btn.Image"), System.Drawing.Image)
        Me.supprimer_btn.Name = "supprimer_btn"
        Me.supprimer_btn.RightToLeftAutoMirrorImage = True
        Me.supprimer_btn.Size = New System.Drawing.Size(66, 35)
        Me.supprimer_btn.Text = "Supprimer"
        Me.supprimer_btn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.supprimer_btn.ToolTipText = "Supprimer Client"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 38)
        '
        'enregistrer_btn
        '
        Me.enregistrer_btn.Enabled = False
        Me.enregistrer_btn.Image = CType(resources.GetObject("enregistrer_btn.Image"), System.Drawing.Image)
        Me.enregistrer_btn.Name = "enregistrer_btn"
        Me.enregistrer_btn.Size = New System.Drawing.Size(67, 35)
        Me.enregistrer_btn.Text = "Enregistrer"
        Me.enregistrer_btn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.enregistrer_btn.ToolTipText = "Enregistrer Client"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 38)
        '
        'modifier
        '
        Me.modifier.Image = CType(resources.GetObject("modifier.Image"), System.Drawing.Image)
        Me.modifier.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.modifier.Name = "modifier"
        Me.modifier.Size = New System.Drawing.Size(56, 35)
        Me.modifier.Text = "modifier"
        Me.modifier.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.modifier.ToolTipText = "Quitter"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 38)
        '
        'Mouvements_de_caisseTableAdapter
        '
        Me.Mouvements_de_caisseTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.credit_init_clientTableAdapter = Nothing
        Me.TableAdapterManager.credit_init_fourTableAdapter = Nothing
        Me.TableAdapterManager.Mouvements_de_caisseTableAdapter = Me.Mouvements_de_caisseTableAdapter
        Me.TableAdapterManager.reglement_par_clientTableAdapter = Nothing
        Me.TableAdapterManager.reglement_par_fournisseurTableAdapter = Nothing
        Me.TableAdapterManager.solde_init_par_compteTableAdapter = Nothing
        Me.TableAdapterManager.Transfer_FondTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = IxroRa.Tresorerie_DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Caisses_entrepriseTableAdapter
        '
        Me.Caisses_entrepriseTableAdapter.ClearBeforeFill = True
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
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.caisses_entrepriseTableAdapter = Me.Caisses_entrepriseTableAdapter
        Me.TableAdapterManager1.categorie_clientTableAdapter = Nothing
        Me.TableAdapterManager1.chargesTableAdapter = Nothing
        Me.TableAdapterManager1.chauffeurTableAdapter = Nothing
        Me.TableAdapterManager1.clientTableAdapter = Nothing
        Me.TableAdapterManager1.credit_init_clientTableAdapter = Nothing
        Me.TableAdapterManager1.credit_init_fourTableAdapter = Nothing
        Me.TableAdapterManager1.EntrepriseTableAdapter = Nothing
        Me.TableAdapterManager1.ExerciceTableAdapter = Me.ExerciceTableAdapter
        Me.TableAdapterManager1.famille_produitTableAdapter = Nothing
        Me.TableAdapterManager1.fournisseurTableAdapter = Nothing
        Me.TableAdapterManager1.ImputationTableAdapter = Nothing
        Me.TableAdapterManager1.magasinsTableAdapter = Nothing
        Me.TableAdapterManager1.Mode_facturationTableAdapter = Nothing
        Me.TableAdapterManager1.mode_pmtTableAdapter = Nothing
        Me.TableAdapterManager1.Mouvements_DetailTableAdapter = Nothing
        Me.TableAdapterManager1.Mouvements_TotalTableAdapter = Nothing
        Me.TableAdapterManager1.Mouvements_TousTableAdapter = Nothing
        Me.TableAdapterManager1.MouvementsTableAdapter = Nothing
        Me.TableAdapterManager1.nature_chargesTableAdapter = Nothing
        Me.TableAdapterManager1.nature_produitTableAdapter = Nothing
        Me.TableAdapterManager1.Pied_BLTableAdapter = Nothing
        Me.TableAdapterManager1.preferencesTableAdapter = Nothing
        Me.TableAdapterManager1.produitTableAdapter = Nothing
        Me.TableAdapterManager1.Recette_detail_MPTableAdapter = Nothing
        Me.TableAdapterManager1.recette_produitTableAdapter = Nothing
        Me.TableAdapterManager1.reglement_clTableAdapter = Nothing
        Me.TableAdapterManager1.reglement_frTableAdapter = Nothing
        Me.TableAdapterManager1.unite_mesureTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.utilisateurTableAdapter = Nothing
        Me.TableAdapterManager1.wilayaTableAdapter = Nothing
        Me.TableAdapterManager1.ZoneTableAdapter = Nothing
        '
        'mvt_caisse_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(665, 448)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ClientBindingNavigator)
        Me.Name = "mvt_caisse_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mouvements de la caisse"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.Mouvements_de_caisseDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mouvements_de_caisseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.CaissesentrepriseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.c2.ResumeLayout(False)
        CType(Me.ClientBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientBindingNavigator.ResumeLayout(False)
        Me.ClientBindingNavigator.PerformLayout()
        CType(Me.ExerciceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ClientBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents modifier As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tresorerie_DataSet As IxroRa.Tresorerie_DataSet
    Friend WithEvents Mouvements_de_caisseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mouvements_de_caisseTableAdapter As Tresorerie_DataSetTableAdapters.Mouvements_de_caisseTableAdapter
    Friend WithEvents TableAdapterManager As Tresorerie_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Mouvements_de_caisseDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c4 As System.Windows.Forms.ComboBox
    Friend WithEvents c2 As System.Windows.Forms.GroupBox
    Friend WithEvents DepotRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RetraitRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents c1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Idf_caisseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents c3 As System.Windows.Forms.TextBox
    Friend WithEvents c5 As System.Windows.Forms.TextBox
    Friend WithEvents Renvora2017DataSet As IxroRa.Renvora2017DataSet
    Friend WithEvents CaissesentrepriseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Caisses_entrepriseTableAdapter As Renvora2017DataSetTableAdapters.caisses_entrepriseTableAdapter
    Friend WithEvents ExerciceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExerciceTableAdapter As Renvora2017DataSetTableAdapters.ExerciceTableAdapter
    Friend WithEvents TableAdapterManager1 As Renvora2017DataSetTableAdapters.TableAdapterManager
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
End Class
