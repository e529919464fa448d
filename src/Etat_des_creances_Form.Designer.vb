<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Etat_des_creances_Form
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
    'Elle peut être modifiée en utilisant le Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Etat_des_creances_Form))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Total_creances = New System.Windows.Forms.TextBox()
        Me.Total_des_creancesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tresorerie_DataSet = New IxroRa.Tresorerie_DataSet()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.total_reglmt = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.total_vente = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tot_init = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Test_CheckBox = New System.Windows.Forms.CheckBox()
        Me.RechTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Etat_des_creances_globalDataGridView = New System.Windows.Forms.DataGridView()
        Me.Etat_des_creances_globalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Etat_creancesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BouttonImprimer = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.etat_creances_boutton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
        Me.ClientBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Etat_des_creances_globalTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.Etat_des_creances_globalTableAdapter()
        Me.TableAdapterManager = New IxroRa.Tresorerie_DataSetTableAdapters.TableAdapterManager()
        Me.ClientTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.clientTableAdapter()
        Me.Total_des_creancesTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.total_des_creancesTableAdapter()
        Me.TableAdapterManager1 = New IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.idf_client = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tel_client = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tot_montant_retour = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.Total_des_creancesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.Etat_des_creances_globalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_des_creances_globalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_creancesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Etat_creancesBindingNavigator.SuspendLayout()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.AutoScroll = True
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.Color.Khaki
        Me.SplitContainer2.Panel1.Controls.Add(Me.Total_creances)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.total_reglmt)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.total_vente)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.tot_init)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label2)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SplitContainer2.Panel2.Controls.Add(Me.PictureBox3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Test_CheckBox)
        Me.SplitContainer2.Panel2.Controls.Add(Me.RechTextBox)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer2.Size = New System.Drawing.Size(953, 133)
        Me.SplitContainer2.SplitterDistance = 65
        Me.SplitContainer2.TabIndex = 0
        '
        'Total_creances
        '
        Me.Total_creances.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Total_des_creancesBindingSource, "solde_final", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.Total_creances.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_creances.ForeColor = System.Drawing.Color.Red
        Me.Total_creances.Location = New System.Drawing.Point(793, 31)
        Me.Total_creances.Name = "Total_creances"
        Me.Total_creances.Size = New System.Drawing.Size(147, 20)
        Me.Total_creances.TabIndex = 7
        Me.Total_creances.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Total_des_creancesBindingSource
        '
        Me.Total_des_creancesBindingSource.DataMember = "total_des_creances"
        Me.Total_des_creancesBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Tresorerie_DataSet
        '
        Me.Tresorerie_DataSet.DataSetName = "Tresorerie_DataSet"
        Me.Tresorerie_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(790, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 15)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Total des Créances"
        '
        'total_reglmt
        '
        Me.total_reglmt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Total_des_creancesBindingSource, "total_reg", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.total_reglmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total_reglmt.Location = New System.Drawing.Point(555, 31)
        Me.total_reglmt.Name = "total_reglmt"
        Me.total_reglmt.Size = New System.Drawing.Size(147, 20)
        Me.total_reglmt.TabIndex = 5
        Me.total_reglmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(552, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(147, 15)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Total des Reglements"
        '
        'total_vente
        '
        Me.total_vente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Total_des_creancesBindingSource, "tot_ventes", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.total_vente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total_vente.Location = New System.Drawing.Point(289, 31)
        Me.total_vente.Name = "total_vente"
        Me.total_vente.Size = New System.Drawing.Size(147, 20)
        Me.total_vente.TabIndex = 3
        Me.total_vente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(286, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Total des Ventes"
        '
        'tot_init
        '
        Me.tot_init.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Total_des_creancesBindingSource, "solde_initial", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.tot_init.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tot_init.Location = New System.Drawing.Point(41, 31)
        Me.tot_init.Name = "tot_init"
        Me.tot_init.Size = New System.Drawing.Size(147, 20)
        Me.tot_init.TabIndex = 1
        Me.tot_init.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(38, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Total Initial"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(97, 13)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(39, 30)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 17
        Me.PictureBox3.TabStop = False
        '
        'Test_CheckBox
        '
        Me.Test_CheckBox.AutoSize = True
        Me.Test_CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Test_CheckBox.ForeColor = System.Drawing.Color.Red
        Me.Test_CheckBox.Location = New System.Drawing.Point(672, 21)
        Me.Test_CheckBox.Name = "Test_CheckBox"
        Me.Test_CheckBox.Size = New System.Drawing.Size(180, 19)
        Me.Test_CheckBox.TabIndex = 2
        Me.Test_CheckBox.Text = "Afficher les soldes Nulls"
        Me.Test_CheckBox.UseVisualStyleBackColor = True
        '
        'RechTextBox
        '
        Me.RechTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RechTextBox.Location = New System.Drawing.Point(250, 19)
        Me.RechTextBox.Name = "RechTextBox"
        Me.RechTextBox.Size = New System.Drawing.Size(416, 23)
        Me.RechTextBox.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(142, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Rechercher"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Etat_des_creances_globalDataGridView)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Etat_creancesBindingNavigator)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(955, 506)
        Me.SplitContainer1.SplitterDistance = 367
        Me.SplitContainer1.TabIndex = 1
        '
        'Etat_des_creances_globalDataGridView
        '
        Me.Etat_des_creances_globalDataGridView.AllowUserToAddRows = False
        Me.Etat_des_creances_globalDataGridView.AllowUserToDeleteRows = False
        Me.Etat_des_creances_globalDataGridView.AllowUserToOrderColumns = True
        Me.Etat_des_creances_globalDataGridView.AutoGenerateColumns = False
        Me.Etat_des_creances_globalDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Etat_des_creances_globalDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Etat_des_creances_globalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.idf_client, Me.tel_client, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.tot_montant_retour, Me.DataGridViewTextBoxColumn5})
        Me.Etat_des_creances_globalDataGridView.DataSource = Me.Etat_des_creances_globalBindingSource
        Me.Etat_des_creances_globalDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Etat_des_creances_globalDataGridView.Location = New System.Drawing.Point(0, 38)
        Me.Etat_des_creances_globalDataGridView.Name = "Etat_des_creances_globalDataGridView"
        Me.Etat_des_creances_globalDataGridView.ReadOnly = True
        Me.Etat_des_creances_globalDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Etat_des_creances_globalDataGridView.Size = New System.Drawing.Size(953, 327)
        Me.Etat_des_creances_globalDataGridView.TabIndex = 2
        '
        'Etat_des_creances_globalBindingSource
        '
        Me.Etat_des_creances_globalBindingSource.DataMember = "Etat_des_creances_global"
        Me.Etat_des_creances_globalBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Etat_creancesBindingNavigator
        '
        Me.Etat_creancesBindingNavigator.AddNewItem = Nothing
        Me.Etat_creancesBindingNavigator.BindingSource = Me.Etat_des_creances_globalBindingSource
        Me.Etat_creancesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Etat_creancesBindingNavigator.DeleteItem = Nothing
        Me.Etat_creancesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.ToolStripLabel1, Me.ToolStripSeparator1, Me.BouttonImprimer, Me.ToolStripSeparator2, Me.etat_creances_boutton, Me.ToolStripSeparator4})
        Me.Etat_creancesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Etat_creancesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Etat_creancesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Etat_creancesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Etat_creancesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Etat_creancesBindingNavigator.Name = "Etat_creancesBindingNavigator"
        Me.Etat_creancesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Etat_creancesBindingNavigator.Size = New System.Drawing.Size(953, 38)
        Me.Etat_creancesBindingNavigator.TabIndex = 2
        Me.Etat_creancesBindingNavigator.Text = "BindingNavigator1"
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
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(226, 35)
        Me.ToolStripLabel1.Text = "                                                                         "
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 38)
        '
        'BouttonImprimer
        '
        Me.BouttonImprimer.Image = CType(resources.GetObject("BouttonImprimer.Image"), System.Drawing.Image)
        Me.BouttonImprimer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BouttonImprimer.Name = "BouttonImprimer"
        Me.BouttonImprimer.Size = New System.Drawing.Size(138, 35)
        Me.BouttonImprimer.Text = "Etat Global des créances"
        Me.BouttonImprimer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BouttonImprimer.ToolTipText = "Imprimer l'etat récapitulatif des créances"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 38)
        '
        'etat_creances_boutton
        '
        Me.etat_creances_boutton.Image = CType(resources.GetObject("etat_creances_boutton.Image"), System.Drawing.Image)
        Me.etat_creances_boutton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.etat_creances_boutton.Name = "etat_creances_boutton"
        Me.etat_creances_boutton.Size = New System.Drawing.Size(108, 35)
        Me.etat_creances_boutton.Text = "Fiche crédit/Client"
        Me.etat_creances_boutton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 38)
        '
        'ClientBindingSource
        '
        Me.ClientBindingSource.DataMember = "client"
        Me.ClientBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Renvora2017DataSet
        '
        Me.Renvora2017DataSet.DataSetName = "Renvora2017DataSet"
        Me.Renvora2017DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClientBindingSource1
        '
        Me.ClientBindingSource1.DataMember = "client"
        Me.ClientBindingSource1.DataSource = Me.Renvora2017DataSet
        '
        'Etat_des_creances_globalTableAdapter
        '
        Me.Etat_des_creances_globalTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.credit_init_clientTableAdapter = Nothing
        Me.TableAdapterManager.credit_init_fourTableAdapter = Nothing
        Me.TableAdapterManager.Mouvements_de_caisseTableAdapter = Nothing
        Me.TableAdapterManager.reglement_par_clientTableAdapter = Nothing
        Me.TableAdapterManager.reglement_par_fournisseurTableAdapter = Nothing
        Me.TableAdapterManager.solde_init_par_compteTableAdapter = Nothing
        Me.TableAdapterManager.Transfer_FondTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = IxroRa.Tresorerie_DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ClientTableAdapter
        '
        Me.ClientTableAdapter.ClearBeforeFill = True
        '
        'Total_des_creancesTableAdapter
        '
        Me.Total_des_creancesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.caisses_entrepriseTableAdapter = Nothing
        Me.TableAdapterManager1.categorie_clientTableAdapter = Nothing
        Me.TableAdapterManager1.chargesTableAdapter = Nothing
        Me.TableAdapterManager1.chauffeurTableAdapter = Nothing
        Me.TableAdapterManager1.clientTableAdapter = Me.ClientTableAdapter
        Me.TableAdapterManager1.credit_init_clientTableAdapter = Nothing
        Me.TableAdapterManager1.credit_init_fourTableAdapter = Nothing
        Me.TableAdapterManager1.EntrepriseTableAdapter = Nothing
        Me.TableAdapterManager1.ExerciceTableAdapter = Nothing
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
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "code_client"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Code "
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'idf_client
        '
        Me.idf_client.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.idf_client.DataPropertyName = "nom_client"
        Me.idf_client.HeaderText = "Nom ou Rais. Soc."
        Me.idf_client.Name = "idf_client"
        Me.idf_client.ReadOnly = True
        Me.idf_client.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'tel_client
        '
        Me.tel_client.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.tel_client.DataPropertyName = "tel_client"
        Me.tel_client.HeaderText = "TEL"
        Me.tel_client.Name = "tel_client"
        Me.tel_client.ReadOnly = True
        Me.tel_client.Width = 52
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "solde_initial"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle1.Format = "n2"
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn2.HeaderText = "Solde Init."
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 79
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "tot_ventes"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle2.Format = "n2"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn3.HeaderText = "Tot. Ventes"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 87
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "total_reg"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle3.Format = "n2"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn4.HeaderText = "Tot. Réglmt."
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 90
        '
        'tot_montant_retour
        '
        Me.tot_montant_retour.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.tot_montant_retour.DataPropertyName = "tot_montant_retour"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle4.Format = "n2"
        Me.tot_montant_retour.DefaultCellStyle = DataGridViewCellStyle4
        Me.tot_montant_retour.HeaderText = "Tot. Retour"
        Me.tot_montant_retour.Name = "tot_montant_retour"
        Me.tot_montant_retour.ReadOnly = True
        Me.tot_montant_retour.Width = 86
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "solde_final"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle5.Format = "n2"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn5.HeaderText = "Solde Final"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 84
        '
        'Etat_des_creances_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(955, 506)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "Etat_des_creances_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Etat des Créances"
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.Total_des_creancesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.Etat_des_creances_globalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_des_creances_globalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_creancesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Etat_creancesBindingNavigator.ResumeLayout(False)
        Me.Etat_creancesBindingNavigator.PerformLayout()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Total_creances As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents total_reglmt As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents total_vente As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tot_init As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RechTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Etat_creancesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BouttonImprimer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents etat_creances_boutton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tresorerie_DataSet As Tresorerie_DataSet
    Friend WithEvents Etat_des_creances_globalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Etat_des_creances_globalTableAdapter As Tresorerie_DataSetTableAdapters.Etat_des_creances_globalTableAdapter
    Friend WithEvents TableAdapterManager As Tresorerie_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Etat_des_creances_globalDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Renvora2017DataSet As Renvora2017DataSet
    Friend WithEvents ClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientTableAdapter As Renvora2017DataSetTableAdapters.clientTableAdapter
    Friend WithEvents ClientBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Test_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Total_des_creancesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Total_des_creancesTableAdapter As Tresorerie_DataSetTableAdapters.total_des_creancesTableAdapter
    Friend WithEvents TableAdapterManager1 As Renvora2017DataSetTableAdapters.TableAdapterManager
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents idf_client As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tel_client As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tot_montant_retour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
