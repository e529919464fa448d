<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Journal_des_AchatsForm
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Journal_des_AchatsForm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.detailBonButton = New System.Windows.Forms.Button()
        Me.valider_Button = New System.Windows.Forms.Button()
        Me.d2 = New System.Windows.Forms.MaskedTextBox()
        Me.d1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Journal_des_ventesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Journal_des_achatsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_tiers = New IxroRa.DataSet_tiers()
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
        Me.Imp_jour_des_achats = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BR_Boutton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Journal_des_AchatsDataGridView = New System.Windows.Forms.DataGridView()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.RechTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tot_ttc = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tot_tva = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Total_HT = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Journal_des_achatsTableAdapter = New IxroRa.DataSet_tiersTableAdapters.journal_des_achatsTableAdapter()
        Me.TableAdapterManager = New IxroRa.DataSet_tiersTableAdapters.TableAdapterManager()
        Me.NumBonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatebonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomfourDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotachatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.montant_remise = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MontantremiseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NetAchatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.Journal_des_ventesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Journal_des_ventesBindingNavigator.SuspendLayout()
        CType(Me.Journal_des_achatsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.Journal_des_AchatsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Beige
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.detailBonButton)
        Me.Panel1.Controls.Add(Me.valider_Button)
        Me.Panel1.Controls.Add(Me.d2)
        Me.Panel1.Controls.Add(Me.d1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1008, 51)
        Me.Panel1.TabIndex = 4
        '
        'detailBonButton
        '
        Me.detailBonButton.Image = CType(resources.GetObject("detailBonButton.Image"), System.Drawing.Image)
        Me.detailBonButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.detailBonButton.Location = New System.Drawing.Point(717, 12)
        Me.detailBonButton.Name = "detailBonButton"
        Me.detailBonButton.Size = New System.Drawing.Size(102, 23)
        Me.detailBonButton.TabIndex = 7
        Me.detailBonButton.Text = "     Voir Détail Bon"
        Me.detailBonButton.UseVisualStyleBackColor = True
        '
        'valider_Button
        '
        Me.valider_Button.Image = CType(resources.GetObject("valider_Button.Image"), System.Drawing.Image)
        Me.valider_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.valider_Button.Location = New System.Drawing.Point(487, 12)
        Me.valider_Button.Name = "valider_Button"
        Me.valider_Button.Size = New System.Drawing.Size(76, 23)
        Me.valider_Button.TabIndex = 4
        Me.valider_Button.Text = "    Valider"
        Me.valider_Button.UseVisualStyleBackColor = True
        '
        'd2
        '
        Me.d2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d2.Location = New System.Drawing.Point(341, 14)
        Me.d2.Mask = "00/00/0000"
        Me.d2.Name = "d2"
        Me.d2.Size = New System.Drawing.Size(100, 21)
        Me.d2.TabIndex = 3
        Me.d2.ValidatingType = GetType(Date)
        '
        'd1
        '
        Me.d1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d1.Location = New System.Drawing.Point(90, 14)
        Me.d1.Mask = "00/00/0000"
        Me.d1.Name = "d1"
        Me.d1.Size = New System.Drawing.Size(100, 21)
        Me.d1.TabIndex = 2
        Me.d1.ValidatingType = GetType(Date)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(242, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Au :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(31, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Du :"
        '
        'Journal_des_ventesBindingNavigator
        '
        Me.Journal_des_ventesBindingNavigator.AddNewItem = Nothing
        Me.Journal_des_ventesBindingNavigator.AutoSize = False
        Me.Journal_des_ventesBindingNavigator.BindingSource = Me.Journal_des_achatsBindingSource
        Me.Journal_des_ventesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Journal_des_ventesBindingNavigator.DeleteItem = Nothing
        Me.Journal_des_ventesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripLabel1, Me.ToolStripSeparator1, Me.Imp_jour_des_achats, Me.ToolStripSeparator2, Me.BR_Boutton, Me.ToolStripSeparator3})
        Me.Journal_des_ventesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Journal_des_ventesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Journal_des_ventesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Journal_des_ventesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Journal_des_ventesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Journal_des_ventesBindingNavigator.Name = "Journal_des_ventesBindingNavigator"
        Me.Journal_des_ventesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Journal_des_ventesBindingNavigator.Size = New System.Drawing.Size(1008, 40)
        Me.Journal_des_ventesBindingNavigator.TabIndex = 5
        Me.Journal_des_ventesBindingNavigator.Text = "BindingNavigator1"
        '
        'Journal_des_achatsBindingSource
        '
        Me.Journal_des_achatsBindingSource.DataMember = "journal_des_achats"
        Me.Journal_des_achatsBindingSource.DataSource = Me.DataSet_tiers
        '
        'DataSet_tiers
        '
        Me.DataSet_tiers.DataSetName = "DataSet_tiers"
        Me.DataSet_tiers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 37)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 37)
        Me.BindingNavigatorMoveFirstItem.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 37)
        Me.BindingNavigatorMovePreviousItem.Text = "Déplacer vers le haut"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 40)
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
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 40)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 37)
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 37)
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 40)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(283, 37)
        Me.ToolStripLabel1.Text = "                                                                                " & _
    "            "
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 40)
        '
        'Imp_jour_des_achats
        '
        Me.Imp_jour_des_achats.Image = CType(resources.GetObject("Imp_jour_des_achats.Image"), System.Drawing.Image)
        Me.Imp_jour_des_achats.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Imp_jour_des_achats.Name = "Imp_jour_des_achats"
        Me.Imp_jour_des_achats.Size = New System.Drawing.Size(104, 37)
        Me.Imp_jour_des_achats.Text = "Journal des Achat"
        Me.Imp_jour_des_achats.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Imp_jour_des_achats.ToolTipText = "Imprimer Journal des Achat"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 40)
        '
        'BR_Boutton
        '
        Me.BR_Boutton.Image = CType(resources.GetObject("BR_Boutton.Image"), System.Drawing.Image)
        Me.BR_Boutton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BR_Boutton.Name = "BR_Boutton"
        Me.BR_Boutton.Size = New System.Drawing.Size(104, 37)
        Me.BR_Boutton.Text = "Bon de Récéption"
        Me.BR_Boutton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BR_Boutton.ToolTipText = "Imprimer Bon de Récéption"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 40)
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 91)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.Journal_des_AchatsDataGridView)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1008, 492)
        Me.SplitContainer1.SplitterDistance = 366
        Me.SplitContainer1.TabIndex = 6
        '
        'Journal_des_AchatsDataGridView
        '
        Me.Journal_des_AchatsDataGridView.AllowUserToAddRows = False
        Me.Journal_des_AchatsDataGridView.AllowUserToDeleteRows = False
        Me.Journal_des_AchatsDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Journal_des_AchatsDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Journal_des_AchatsDataGridView.AutoGenerateColumns = False
        Me.Journal_des_AchatsDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Journal_des_AchatsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Journal_des_AchatsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumBonDataGridViewTextBoxColumn, Me.DatebonDataGridViewTextBoxColumn, Me.NomfourDataGridViewTextBoxColumn, Me.TotachatDataGridViewTextBoxColumn, Me.montant_remise, Me.MontantremiseDataGridViewTextBoxColumn, Me.NetAchatDataGridViewTextBoxColumn})
        Me.Journal_des_AchatsDataGridView.DataSource = Me.Journal_des_achatsBindingSource
        Me.Journal_des_AchatsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Journal_des_AchatsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Journal_des_AchatsDataGridView.Name = "Journal_des_AchatsDataGridView"
        Me.Journal_des_AchatsDataGridView.ReadOnly = True
        Me.Journal_des_AchatsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Journal_des_AchatsDataGridView.Size = New System.Drawing.Size(1004, 362)
        Me.Journal_des_AchatsDataGridView.TabIndex = 0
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
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.Color.Linen
        Me.SplitContainer2.Panel1.Controls.Add(Me.RechTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label3)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.Color.Silver
        Me.SplitContainer2.Panel2.Controls.Add(Me.tot_ttc)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label6)
        Me.SplitContainer2.Panel2.Controls.Add(Me.tot_tva)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label5)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Total_HT)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer2.Size = New System.Drawing.Size(1008, 122)
        Me.SplitContainer2.SplitterDistance = 56
        Me.SplitContainer2.TabIndex = 0
        '
        'RechTextBox
        '
        Me.RechTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RechTextBox.Location = New System.Drawing.Point(245, 16)
        Me.RechTextBox.Name = "RechTextBox"
        Me.RechTextBox.Size = New System.Drawing.Size(398, 20)
        Me.RechTextBox.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(73, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(156, 17)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Recherche/ Fournisseur :"
        '
        'tot_ttc
        '
        Me.tot_ttc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tot_ttc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tot_ttc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tot_ttc.Location = New System.Drawing.Point(779, 12)
        Me.tot_ttc.Name = "tot_ttc"
        Me.tot_ttc.Size = New System.Drawing.Size(149, 26)
        Me.tot_ttc.TabIndex = 9
        Me.tot_ttc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(655, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 17)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Total TTC :"
        '
        'tot_tva
        '
        Me.tot_tva.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tot_tva.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tot_tva.ForeColor = System.Drawing.Color.Green
        Me.tot_tva.Location = New System.Drawing.Point(443, 12)
        Me.tot_tva.Name = "tot_tva"
        Me.tot_tva.Size = New System.Drawing.Size(149, 26)
        Me.tot_tva.TabIndex = 7
        Me.tot_tva.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(319, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 17)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Total TVA :"
        '
        'Total_HT
        '
        Me.Total_HT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_HT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_HT.ForeColor = System.Drawing.Color.Green
        Me.Total_HT.Location = New System.Drawing.Point(138, 12)
        Me.Total_HT.Name = "Total_HT"
        Me.Total_HT.Size = New System.Drawing.Size(149, 26)
        Me.Total_HT.TabIndex = 5
        Me.Total_HT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(14, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 17)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Total HT :"
        '
        'Journal_des_achatsTableAdapter
        '
        Me.Journal_des_achatsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.Liste_fournisseursTableAdapter = Nothing
        Me.TableAdapterManager.MouvementsTableAdapter = Nothing
        Me.TableAdapterManager.Un_clientTableAdapter = Nothing
        Me.TableAdapterManager.un_fournisseurTableAdapter = Nothing
        Me.TableAdapterManager.UN_produitTableAdapter = Nothing
        Me.TableAdapterManager.un_utilisateurTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = IxroRa.DataSet_tiersTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'NumBonDataGridViewTextBoxColumn
        '
        Me.NumBonDataGridViewTextBoxColumn.DataPropertyName = "num_Bon"
        Me.NumBonDataGridViewTextBoxColumn.HeaderText = "N° "
        Me.NumBonDataGridViewTextBoxColumn.Name = "NumBonDataGridViewTextBoxColumn"
        Me.NumBonDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumBonDataGridViewTextBoxColumn.Width = 61
        '
        'DatebonDataGridViewTextBoxColumn
        '
        Me.DatebonDataGridViewTextBoxColumn.DataPropertyName = "date_bon"
        Me.DatebonDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DatebonDataGridViewTextBoxColumn.Name = "DatebonDataGridViewTextBoxColumn"
        Me.DatebonDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatebonDataGridViewTextBoxColumn.Width = 71
        '
        'NomfourDataGridViewTextBoxColumn
        '
        Me.NomfourDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NomfourDataGridViewTextBoxColumn.DataPropertyName = "nom_four"
        Me.NomfourDataGridViewTextBoxColumn.HeaderText = "Fournisseur"
        Me.NomfourDataGridViewTextBoxColumn.Name = "NomfourDataGridViewTextBoxColumn"
        Me.NomfourDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TotachatDataGridViewTextBoxColumn
        '
        Me.TotachatDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.TotachatDataGridViewTextBoxColumn.DataPropertyName = "tot_achat"
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle3.Format = "n2"
        Me.TotachatDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.TotachatDataGridViewTextBoxColumn.HeaderText = "Total HT"
        Me.TotachatDataGridViewTextBoxColumn.Name = "TotachatDataGridViewTextBoxColumn"
        Me.TotachatDataGridViewTextBoxColumn.ReadOnly = True
        Me.TotachatDataGridViewTextBoxColumn.Width = 74
        '
        'montant_remise
        '
        Me.montant_remise.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.montant_remise.DataPropertyName = "montant_remise"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle4.Format = "n2"
        Me.montant_remise.DefaultCellStyle = DataGridViewCellStyle4
        Me.montant_remise.HeaderText = "Remise Bon"
        Me.montant_remise.Name = "montant_remise"
        Me.montant_remise.ReadOnly = True
        Me.montant_remise.Width = 89
        '
        'MontantremiseDataGridViewTextBoxColumn
        '
        Me.MontantremiseDataGridViewTextBoxColumn.DataPropertyName = "Total_TVA_Achat"
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle5.Format = "n2"
        Me.MontantremiseDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.MontantremiseDataGridViewTextBoxColumn.HeaderText = "Total TVA"
        Me.MontantremiseDataGridViewTextBoxColumn.Name = "MontantremiseDataGridViewTextBoxColumn"
        Me.MontantremiseDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NetAchatDataGridViewTextBoxColumn
        '
        Me.NetAchatDataGridViewTextBoxColumn.DataPropertyName = "net_Achat"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle2.Format = "n2"
        Me.NetAchatDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.NetAchatDataGridViewTextBoxColumn.HeaderText = "Total TTC"
        Me.NetAchatDataGridViewTextBoxColumn.Name = "NetAchatDataGridViewTextBoxColumn"
        Me.NetAchatDataGridViewTextBoxColumn.ReadOnly = True
        Me.NetAchatDataGridViewTextBoxColumn.Width = 96
        '
        'Journal_des_AchatsForm
        '
        Me.AcceptButton = Me.valider_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 583)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Journal_des_ventesBindingNavigator)
        Me.Name = "Journal_des_AchatsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Journal des Achats"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Journal_des_ventesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Journal_des_ventesBindingNavigator.ResumeLayout(False)
        Me.Journal_des_ventesBindingNavigator.PerformLayout()
        CType(Me.Journal_des_achatsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.Journal_des_AchatsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents detailBonButton As System.Windows.Forms.Button
    Friend WithEvents valider_Button As System.Windows.Forms.Button
    Friend WithEvents d2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents d1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Journal_des_ventesBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Imp_jour_des_achats As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Journal_des_AchatsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents RechTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Total_HT As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DataSet_tiers As IxroRa.DataSet_tiers
    Friend WithEvents Journal_des_achatsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Journal_des_achatsTableAdapter As IxroRa.DataSet_tiersTableAdapters.journal_des_achatsTableAdapter
    Friend WithEvents TableAdapterManager As IxroRa.DataSet_tiersTableAdapters.TableAdapterManager
    Friend WithEvents TotalTAVAchatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tot_ttc As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tot_tva As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BR_Boutton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NumBonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatebonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomfourDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotachatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents montant_remise As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MontantremiseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetAchatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
