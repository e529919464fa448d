<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Etat_des_Dettes1_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Etat_des_Dettes1_Form))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Etat_des_dettes_GlobalDataGridView = New System.Windows.Forms.DataGridView()
        Me.Etat_des_dettes_GlobalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tresorerie_DataSet = New IxroRa.Tresorerie_DataSet()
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
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BouttonImprimer = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Total_dettes = New System.Windows.Forms.TextBox()
        Me.Total_des_dettesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.total_reglmt = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.total_Achat = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tot_init = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Test_CheckBox = New System.Windows.Forms.CheckBox()
        Me.RechTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Etat_des_dettes_GlobalTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.Etat_des_dettes_GlobalTableAdapter()
        Me.TableAdapterManager = New IxroRa.Tresorerie_DataSetTableAdapters.TableAdapterManager()
        Me.Total_des_dettesTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.Total_des_dettesTableAdapter()
        Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
        Me.TableAdapterManager1 = New IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nom_four = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tel_four = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tot_ret_four = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.solde_final = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.libre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.Etat_des_dettes_GlobalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_des_dettes_GlobalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_creancesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Etat_creancesBindingNavigator.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.Total_des_dettesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.Etat_des_dettes_GlobalDataGridView)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Etat_creancesBindingNavigator)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1184, 661)
        Me.SplitContainer1.SplitterDistance = 479
        Me.SplitContainer1.TabIndex = 2
        '
        'Etat_des_dettes_GlobalDataGridView
        '
        Me.Etat_des_dettes_GlobalDataGridView.AllowUserToAddRows = False
        Me.Etat_des_dettes_GlobalDataGridView.AllowUserToDeleteRows = False
        Me.Etat_des_dettes_GlobalDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.Etat_des_dettes_GlobalDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Etat_des_dettes_GlobalDataGridView.AutoGenerateColumns = False
        Me.Etat_des_dettes_GlobalDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Etat_des_dettes_GlobalDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Etat_des_dettes_GlobalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.nom_four, Me.tel_four, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.tot_ret_four, Me.solde_final, Me.DataGridViewTextBoxColumn6, Me.libre})
        Me.Etat_des_dettes_GlobalDataGridView.DataSource = Me.Etat_des_dettes_GlobalBindingSource
        Me.Etat_des_dettes_GlobalDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Etat_des_dettes_GlobalDataGridView.Location = New System.Drawing.Point(0, 38)
        Me.Etat_des_dettes_GlobalDataGridView.Name = "Etat_des_dettes_GlobalDataGridView"
        Me.Etat_des_dettes_GlobalDataGridView.ReadOnly = True
        Me.Etat_des_dettes_GlobalDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Etat_des_dettes_GlobalDataGridView.Size = New System.Drawing.Size(1182, 439)
        Me.Etat_des_dettes_GlobalDataGridView.TabIndex = 2
        '
        'Etat_des_dettes_GlobalBindingSource
        '
        Me.Etat_des_dettes_GlobalBindingSource.DataMember = "Etat_des_dettes_Global"
        Me.Etat_des_dettes_GlobalBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Tresorerie_DataSet
        '
        Me.Tresorerie_DataSet.DataSetName = "Tresorerie_DataSet"
        Me.Tresorerie_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Etat_creancesBindingNavigator
        '
        Me.Etat_creancesBindingNavigator.AddNewItem = Nothing
        Me.Etat_creancesBindingNavigator.BindingSource = Me.Etat_des_dettes_GlobalBindingSource
        Me.Etat_creancesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Etat_creancesBindingNavigator.DeleteItem = Nothing
        Me.Etat_creancesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.BouttonImprimer, Me.ToolStripSeparator1, Me.ToolStripButton1})
        Me.Etat_creancesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Etat_creancesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Etat_creancesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Etat_creancesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Etat_creancesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Etat_creancesBindingNavigator.Name = "Etat_creancesBindingNavigator"
        Me.Etat_creancesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Etat_creancesBindingNavigator.Size = New System.Drawing.Size(1182, 38)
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
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 38)
        '
        'BouttonImprimer
        '
        Me.BouttonImprimer.Image = CType(resources.GetObject("BouttonImprimer.Image"), System.Drawing.Image)
        Me.BouttonImprimer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BouttonImprimer.Name = "BouttonImprimer"
        Me.BouttonImprimer.Size = New System.Drawing.Size(125, 35)
        Me.BouttonImprimer.Text = "Etat Global des Dettes"
        Me.BouttonImprimer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BouttonImprimer.ToolTipText = "Imprimer l'etat récapitulatif des créances"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(121, 35)
        Me.ToolStripButton1.Text = "Fiche Crédit/Fournis."
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.Total_dettes)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.total_reglmt)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.total_Achat)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.tot_init)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label2)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SplitContainer2.Panel2.Controls.Add(Me.Test_CheckBox)
        Me.SplitContainer2.Panel2.Controls.Add(Me.RechTextBox)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer2.Size = New System.Drawing.Size(1182, 176)
        Me.SplitContainer2.SplitterDistance = 86
        Me.SplitContainer2.TabIndex = 0
        '
        'Total_dettes
        '
        Me.Total_dettes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Total_des_dettesBindingSource, "solde_final", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.Total_dettes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_dettes.ForeColor = System.Drawing.Color.Red
        Me.Total_dettes.Location = New System.Drawing.Point(793, 31)
        Me.Total_dettes.Name = "Total_dettes"
        Me.Total_dettes.Size = New System.Drawing.Size(147, 20)
        Me.Total_dettes.TabIndex = 7
        Me.Total_dettes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Total_des_dettesBindingSource
        '
        Me.Total_des_dettesBindingSource.DataMember = "Total_des_dettes"
        Me.Total_des_dettesBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(790, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 15)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Total des Dettes"
        '
        'total_reglmt
        '
        Me.total_reglmt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Total_des_dettesBindingSource, "tot_reglement", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.total_reglmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total_reglmt.Location = New System.Drawing.Point(557, 31)
        Me.total_reglmt.Name = "total_reglmt"
        Me.total_reglmt.Size = New System.Drawing.Size(147, 20)
        Me.total_reglmt.TabIndex = 5
        Me.total_reglmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(554, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 15)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Total Reglement"
        '
        'total_Achat
        '
        Me.total_Achat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Total_des_dettesBindingSource, "total_achat", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.total_Achat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total_Achat.Location = New System.Drawing.Point(289, 31)
        Me.total_Achat.Name = "total_Achat"
        Me.total_Achat.Size = New System.Drawing.Size(147, 20)
        Me.total_Achat.TabIndex = 3
        Me.total_Achat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(286, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Total Achat"
        '
        'tot_init
        '
        Me.tot_init.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Total_des_dettesBindingSource, "solde_initial", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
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
        'Test_CheckBox
        '
        Me.Test_CheckBox.AutoSize = True
        Me.Test_CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Test_CheckBox.ForeColor = System.Drawing.Color.Red
        Me.Test_CheckBox.Location = New System.Drawing.Point(679, 21)
        Me.Test_CheckBox.Name = "Test_CheckBox"
        Me.Test_CheckBox.Size = New System.Drawing.Size(180, 19)
        Me.Test_CheckBox.TabIndex = 3
        Me.Test_CheckBox.Text = "Afficher les soldes Nulls"
        Me.Test_CheckBox.UseVisualStyleBackColor = True
        '
        'RechTextBox
        '
        Me.RechTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RechTextBox.Location = New System.Drawing.Point(217, 19)
        Me.RechTextBox.Name = "RechTextBox"
        Me.RechTextBox.Size = New System.Drawing.Size(413, 23)
        Me.RechTextBox.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(31, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Rech. / Fournisseur :"
        '
        'Etat_des_dettes_GlobalTableAdapter
        '
        Me.Etat_des_dettes_GlobalTableAdapter.ClearBeforeFill = True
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
        'Total_des_dettesTableAdapter
        '
        Me.Total_des_dettesTableAdapter.ClearBeforeFill = True
        '
        'Renvora2017DataSet
        '
        Me.Renvora2017DataSet.DataSetName = "Renvora2017DataSet"
        Me.Renvora2017DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.caisses_entrepriseTableAdapter = Nothing
        Me.TableAdapterManager1.categorie_clientTableAdapter = Nothing
        Me.TableAdapterManager1.chargesTableAdapter = Nothing
        Me.TableAdapterManager1.chauffeurTableAdapter = Nothing
        Me.TableAdapterManager1.clientTableAdapter = Nothing
        Me.TableAdapterManager1.Connection = Nothing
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
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "idf_four"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn1.HeaderText = "code"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 56
        '
        'nom_four
        '
        Me.nom_four.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.nom_four.DataPropertyName = "nom_four"
        Me.nom_four.HeaderText = "Nom ou Raison Sociale"
        Me.nom_four.Name = "nom_four"
        Me.nom_four.ReadOnly = True
        '
        'tel_four
        '
        Me.tel_four.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.tel_four.DataPropertyName = "tel_four"
        Me.tel_four.HeaderText = "TEL"
        Me.tel_four.Name = "tel_four"
        Me.tel_four.ReadOnly = True
        Me.tel_four.Width = 52
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "solde_initial"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle7.Format = "n2"
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn2.HeaderText = "Solde Init."
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 79
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "total_achat"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle8.Format = "n2"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn3.HeaderText = "Tot. Achat"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 82
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "tot_reglement"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle9.Format = "n2"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn5.HeaderText = "Tot. Reglmt"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 87
        '
        'tot_ret_four
        '
        Me.tot_ret_four.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.tot_ret_four.DataPropertyName = "tot_ret_four"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle10.Format = "n2"
        Me.tot_ret_four.DefaultCellStyle = DataGridViewCellStyle10
        Me.tot_ret_four.HeaderText = "Tot. Retour"
        Me.tot_ret_four.Name = "tot_ret_four"
        Me.tot_ret_four.ReadOnly = True
        Me.tot_ret_four.Width = 86
        '
        'solde_final
        '
        Me.solde_final.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.solde_final.DataPropertyName = "solde_final"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle3.Format = "n2"
        Me.solde_final.DefaultCellStyle = DataGridViewCellStyle3
        Me.solde_final.HeaderText = "Dettes"
        Me.solde_final.Name = "solde_final"
        Me.solde_final.ReadOnly = True
        Me.solde_final.Width = 63
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "creances"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle4.Format = "n2"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn6.HeaderText = "Creances"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 77
        '
        'libre
        '
        Me.libre.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.libre.DataPropertyName = "libre"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle5.Format = "n2"
        Me.libre.DefaultCellStyle = DataGridViewCellStyle5
        Me.libre.HeaderText = "Solde"
        Me.libre.Name = "libre"
        Me.libre.ReadOnly = True
        Me.libre.Width = 59
        '
        'Etat_des_Dettes1_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 661)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "Etat_des_Dettes1_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Etat des Dettes"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.Etat_des_dettes_GlobalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_des_dettes_GlobalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_creancesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Etat_creancesBindingNavigator.ResumeLayout(False)
        Me.Etat_creancesBindingNavigator.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.Total_des_dettesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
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
    Friend WithEvents BouttonImprimer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Total_dettes As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents total_reglmt As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents total_Achat As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tot_init As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RechTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Tresorerie_DataSet As IxroRa.Tresorerie_DataSet
    Friend WithEvents Etat_des_dettes_GlobalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Etat_des_dettes_GlobalTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.Etat_des_dettes_GlobalTableAdapter
    Friend WithEvents TableAdapterManager As IxroRa.Tresorerie_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Etat_des_dettes_GlobalDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Total_des_dettesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Total_des_dettesTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.Total_des_dettesTableAdapter
    Friend WithEvents Test_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Renvora2017DataSet As IxroRa.Renvora2017DataSet
    Friend WithEvents TableAdapterManager1 As IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nom_four As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tel_four As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tot_ret_four As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents solde_final As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents libre As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
