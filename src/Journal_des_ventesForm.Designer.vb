<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Journal_des_ventesForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Journal_des_ventesForm))
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Journal_des_ventesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.JournaldesventesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Eddition = New IxroRa.DataSet_Eddition()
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
        Me.Imp_jour_des_ventes = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BL_Boutton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.DataSet_tiers = New IxroRa.DataSet_tiers()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.beneficeTextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RechTextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TimbreTextBox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.RemiseTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tot_ttc = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tot_tva = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Total_HT = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Journal_des_ventesDataGridView = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.modepmt_ComboBox = New System.Windows.Forms.ComboBox()
        Me.ModepmtBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ComboBox = New System.Windows.Forms.ComboBox()
        Me.CodedocBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Divers = New IxroRa.DataSet_Divers()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.d2 = New System.Windows.Forms.MaskedTextBox()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.d1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TableAdapterManager = New IxroRa.DataSet_tiersTableAdapters.TableAdapterManager()
        Me.Code_docTableAdapter = New IxroRa.DataSet_DiversTableAdapters.code_docTableAdapter()
        Me.Journal_des_ventesTableAdapter1 = New IxroRa.DataSet_EdditionTableAdapters.journal_des_ventesTableAdapter()
        Me.Un_utilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Un_utilisateurTableAdapter = New IxroRa.DataSet_tiersTableAdapters.un_utilisateurTableAdapter()
        Me.Mode_pmtTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.mode_pmtTableAdapter()
        Me.NumBonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatebonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.libelle_mp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotventeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.montant_remise = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalremiseventeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.montant_timbre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NetventeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.benefice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Journal_des_ventesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Journal_des_ventesBindingNavigator.SuspendLayout()
        CType(Me.JournaldesventesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Eddition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.Journal_des_ventesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.ModepmtBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodedocBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Divers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Un_utilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Journal_des_ventesBindingNavigator
        '
        Me.Journal_des_ventesBindingNavigator.AddNewItem = Nothing
        Me.Journal_des_ventesBindingNavigator.AutoSize = False
        Me.Journal_des_ventesBindingNavigator.BindingSource = Me.JournaldesventesBindingSource
        Me.Journal_des_ventesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Journal_des_ventesBindingNavigator.DeleteItem = Nothing
        Me.Journal_des_ventesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripLabel1, Me.ToolStripSeparator1, Me.Imp_jour_des_ventes, Me.ToolStripSeparator2, Me.BL_Boutton, Me.ToolStripSeparator3})
        Me.Journal_des_ventesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Journal_des_ventesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Journal_des_ventesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Journal_des_ventesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Journal_des_ventesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Journal_des_ventesBindingNavigator.Name = "Journal_des_ventesBindingNavigator"
        Me.Journal_des_ventesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Journal_des_ventesBindingNavigator.Size = New System.Drawing.Size(1129, 40)
        Me.Journal_des_ventesBindingNavigator.TabIndex = 3
        Me.Journal_des_ventesBindingNavigator.Text = "BindingNavigator1"
        '
        'JournaldesventesBindingSource
        '
        Me.JournaldesventesBindingSource.DataMember = "journal_des_ventes"
        Me.JournaldesventesBindingSource.DataSource = Me.DataSet_Eddition
        '
        'DataSet_Eddition
        '
        Me.DataSet_Eddition.DataSetName = "DataSet_Eddition"
        Me.DataSet_Eddition.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.ToolStripLabel1.Text = "                                                                                        " & _
    "    "
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 40)
        '
        'Imp_jour_des_ventes
        '
        Me.Imp_jour_des_ventes.Image = CType(resources.GetObject("Imp_jour_des_ventes.Image"), System.Drawing.Image)
        Me.Imp_jour_des_ventes.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Imp_jour_des_ventes.Name = "Imp_jour_des_ventes"
        Me.Imp_jour_des_ventes.Size = New System.Drawing.Size(107, 37)
        Me.Imp_jour_des_ventes.Text = "Journal des ventes"
        Me.Imp_jour_des_ventes.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 40)
        '
        'BL_Boutton
        '
        Me.BL_Boutton.Image = CType(resources.GetObject("BL_Boutton.Image"), System.Drawing.Image)
        Me.BL_Boutton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BL_Boutton.Name = "BL_Boutton"
        Me.BL_Boutton.Size = New System.Drawing.Size(82, 37)
        Me.BL_Boutton.Text = "Bon Livraison"
        Me.BL_Boutton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BL_Boutton.ToolTipText = "Imprimer un Bon de Livraison"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 40)
        '
        'DataSet_tiers
        '
        Me.DataSet_tiers.DataSetName = "DataSet_tiers"
        Me.DataSet_tiers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.Color.Linen
        Me.SplitContainer2.Panel1.Controls.Add(Me.beneficeTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label9)
        Me.SplitContainer2.Panel1.Controls.Add(Me.RechTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label5)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.Color.Silver
        Me.SplitContainer2.Panel2.Controls.Add(Me.TimbreTextBox)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label11)
        Me.SplitContainer2.Panel2.Controls.Add(Me.RemiseTextBox)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label8)
        Me.SplitContainer2.Panel2.Controls.Add(Me.tot_ttc)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label6)
        Me.SplitContainer2.Panel2.Controls.Add(Me.tot_tva)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Total_HT)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer2.Size = New System.Drawing.Size(1129, 104)
        Me.SplitContainer2.SplitterDistance = 45
        Me.SplitContainer2.TabIndex = 0
        '
        'beneficeTextBox
        '
        Me.beneficeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.beneficeTextBox.Enabled = False
        Me.beneficeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beneficeTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.beneficeTextBox.Location = New System.Drawing.Point(983, 3)
        Me.beneficeTextBox.Name = "beneficeTextBox"
        Me.beneficeTextBox.Size = New System.Drawing.Size(139, 26)
        Me.beneficeTextBox.TabIndex = 15
        Me.beneficeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Coral
        Me.Label9.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(833, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(124, 17)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Total des Bénéfices "
        '
        'RechTextBox
        '
        Me.RechTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RechTextBox.Location = New System.Drawing.Point(172, 11)
        Me.RechTextBox.Name = "RechTextBox"
        Me.RechTextBox.Size = New System.Drawing.Size(430, 20)
        Me.RechTextBox.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(47, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(119, 17)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Recherche/ Client :"
        '
        'TimbreTextBox
        '
        Me.TimbreTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimbreTextBox.Enabled = False
        Me.TimbreTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimbreTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TimbreTextBox.Location = New System.Drawing.Point(983, 12)
        Me.TimbreTextBox.Name = "TimbreTextBox"
        Me.TimbreTextBox.Size = New System.Drawing.Size(139, 26)
        Me.TimbreTextBox.TabIndex = 19
        Me.TimbreTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(889, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 17)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Total Timbre :"
        '
        'RemiseTextBox
        '
        Me.RemiseTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemiseTextBox.Enabled = False
        Me.RemiseTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemiseTextBox.ForeColor = System.Drawing.Color.Green
        Me.RemiseTextBox.Location = New System.Drawing.Point(302, 12)
        Me.RemiseTextBox.Name = "RemiseTextBox"
        Me.RemiseTextBox.Size = New System.Drawing.Size(149, 26)
        Me.RemiseTextBox.TabIndex = 17
        Me.RemiseTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(220, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(89, 17)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Total Remise :"
        '
        'tot_ttc
        '
        Me.tot_ttc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tot_ttc.Enabled = False
        Me.tot_ttc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tot_ttc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tot_ttc.Location = New System.Drawing.Point(734, 12)
        Me.tot_ttc.Name = "tot_ttc"
        Me.tot_ttc.Size = New System.Drawing.Size(149, 26)
        Me.tot_ttc.TabIndex = 15
        Me.tot_ttc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(670, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 17)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Total TTC :"
        '
        'tot_tva
        '
        Me.tot_tva.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tot_tva.Enabled = False
        Me.tot_tva.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tot_tva.ForeColor = System.Drawing.Color.Green
        Me.tot_tva.Location = New System.Drawing.Point(518, 12)
        Me.tot_tva.Name = "tot_tva"
        Me.tot_tva.Size = New System.Drawing.Size(149, 26)
        Me.tot_tva.TabIndex = 13
        Me.tot_tva.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(456, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 17)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Total TVA :"
        '
        'Total_HT
        '
        Me.Total_HT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_HT.Enabled = False
        Me.Total_HT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_HT.ForeColor = System.Drawing.Color.Green
        Me.Total_HT.Location = New System.Drawing.Point(67, 12)
        Me.Total_HT.Name = "Total_HT"
        Me.Total_HT.Size = New System.Drawing.Size(149, 26)
        Me.Total_HT.TabIndex = 11
        Me.Total_HT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 17)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Total HT :"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 40)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.Journal_des_ventesDataGridView)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1129, 543)
        Me.SplitContainer1.SplitterDistance = 435
        Me.SplitContainer1.TabIndex = 4
        '
        'Journal_des_ventesDataGridView
        '
        Me.Journal_des_ventesDataGridView.AllowUserToAddRows = False
        Me.Journal_des_ventesDataGridView.AllowUserToDeleteRows = False
        Me.Journal_des_ventesDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle81.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle81.ForeColor = System.Drawing.Color.Black
        Me.Journal_des_ventesDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle81
        Me.Journal_des_ventesDataGridView.AutoGenerateColumns = False
        Me.Journal_des_ventesDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Journal_des_ventesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Journal_des_ventesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumBonDataGridViewTextBoxColumn, Me.DatebonDataGridViewTextBoxColumn, Me.libelle_mp, Me.ClientDataGridViewTextBoxColumn, Me.TotventeDataGridViewTextBoxColumn, Me.montant_remise, Me.TotalremiseventeDataGridViewTextBoxColumn, Me.montant_timbre, Me.NetventeDataGridViewTextBoxColumn, Me.benefice})
        Me.Journal_des_ventesDataGridView.DataSource = Me.JournaldesventesBindingSource
        Me.Journal_des_ventesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Journal_des_ventesDataGridView.Location = New System.Drawing.Point(0, 80)
        Me.Journal_des_ventesDataGridView.Name = "Journal_des_ventesDataGridView"
        Me.Journal_des_ventesDataGridView.ReadOnly = True
        Me.Journal_des_ventesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Journal_des_ventesDataGridView.Size = New System.Drawing.Size(1125, 351)
        Me.Journal_des_ventesDataGridView.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Beige
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.modepmt_ComboBox)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.ComboBox)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.d2)
        Me.Panel2.Controls.Add(Me.OK_Button)
        Me.Panel2.Controls.Add(Me.d1)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1125, 80)
        Me.Panel2.TabIndex = 1
        '
        'modepmt_ComboBox
        '
        Me.modepmt_ComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.modepmt_ComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.modepmt_ComboBox.DataSource = Me.ModepmtBindingSource
        Me.modepmt_ComboBox.DisplayMember = "libelle_mp"
        Me.modepmt_ComboBox.FormattingEnabled = True
        Me.modepmt_ComboBox.Location = New System.Drawing.Point(428, 47)
        Me.modepmt_ComboBox.Name = "modepmt_ComboBox"
        Me.modepmt_ComboBox.Size = New System.Drawing.Size(161, 21)
        Me.modepmt_ComboBox.TabIndex = 11
        Me.modepmt_ComboBox.ValueMember = "idf_mp"
        '
        'ModepmtBindingSource
        '
        Me.ModepmtBindingSource.DataMember = "mode_pmt"
        Me.ModepmtBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Renvora2017DataSet
        '
        Me.Renvora2017DataSet.DataSetName = "Renvora2017DataSet"
        Me.Renvora2017DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(342, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 15)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Mode PMT :"
        '
        'Button2
        '
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(677, 13)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(107, 55)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "    Afficher Tous"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ComboBox
        '
        Me.ComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox.DataSource = Me.CodedocBindingSource
        Me.ComboBox.DisplayMember = "libelle_doc"
        Me.ComboBox.FormattingEnabled = True
        Me.ComboBox.Location = New System.Drawing.Point(428, 13)
        Me.ComboBox.Name = "ComboBox"
        Me.ComboBox.Size = New System.Drawing.Size(161, 21)
        Me.ComboBox.TabIndex = 8
        Me.ComboBox.ValueMember = "code_doc"
        '
        'CodedocBindingSource
        '
        Me.CodedocBindingSource.DataMember = "code_doc"
        Me.CodedocBindingSource.DataSource = Me.DataSet_Divers
        '
        'DataSet_Divers
        '
        Me.DataSet_Divers.DataSetName = "DataSet_Divers"
        Me.DataSet_Divers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(342, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 15)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Document :"
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(961, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(102, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "     Voir Détail Bon"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'd2
        '
        Me.d2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d2.Location = New System.Drawing.Point(190, 13)
        Me.d2.Mask = "00/00/0000"
        Me.d2.Name = "d2"
        Me.d2.Size = New System.Drawing.Size(100, 21)
        Me.d2.TabIndex = 5
        Me.d2.ValidatingType = GetType(Date)
        '
        'OK_Button
        '
        Me.OK_Button.Image = CType(resources.GetObject("OK_Button.Image"), System.Drawing.Image)
        Me.OK_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OK_Button.Location = New System.Drawing.Point(595, 13)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(76, 55)
        Me.OK_Button.TabIndex = 4
        Me.OK_Button.Text = "    Filtrer"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'd1
        '
        Me.d1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d1.Location = New System.Drawing.Point(47, 13)
        Me.d1.Mask = "00/00/0000"
        Me.d1.Name = "d1"
        Me.d1.Size = New System.Drawing.Size(100, 21)
        Me.d1.TabIndex = 2
        Me.d1.ValidatingType = GetType(Date)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(153, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 15)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Au :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Du :"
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
        'Code_docTableAdapter
        '
        Me.Code_docTableAdapter.ClearBeforeFill = True
        '
        'Journal_des_ventesTableAdapter1
        '
        Me.Journal_des_ventesTableAdapter1.ClearBeforeFill = True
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
        'Mode_pmtTableAdapter
        '
        Me.Mode_pmtTableAdapter.ClearBeforeFill = True
        '
        'NumBonDataGridViewTextBoxColumn
        '
        Me.NumBonDataGridViewTextBoxColumn.DataPropertyName = "num_Bon"
        Me.NumBonDataGridViewTextBoxColumn.HeaderText = "N° Bon"
        Me.NumBonDataGridViewTextBoxColumn.Name = "NumBonDataGridViewTextBoxColumn"
        Me.NumBonDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DatebonDataGridViewTextBoxColumn
        '
        Me.DatebonDataGridViewTextBoxColumn.DataPropertyName = "date_bon"
        Me.DatebonDataGridViewTextBoxColumn.HeaderText = "Date bon"
        Me.DatebonDataGridViewTextBoxColumn.Name = "DatebonDataGridViewTextBoxColumn"
        Me.DatebonDataGridViewTextBoxColumn.ReadOnly = True
        '
        'libelle_mp
        '
        Me.libelle_mp.DataPropertyName = "libelle_mp"
        DataGridViewCellStyle82.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle82.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle82.SelectionForeColor = System.Drawing.Color.Blue
        Me.libelle_mp.DefaultCellStyle = DataGridViewCellStyle82
        Me.libelle_mp.HeaderText = "Mode PMT"
        Me.libelle_mp.Name = "libelle_mp"
        Me.libelle_mp.ReadOnly = True
        '
        'ClientDataGridViewTextBoxColumn
        '
        Me.ClientDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ClientDataGridViewTextBoxColumn.DataPropertyName = "client"
        DataGridViewCellStyle83.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle83
        Me.ClientDataGridViewTextBoxColumn.HeaderText = "Client"
        Me.ClientDataGridViewTextBoxColumn.Name = "ClientDataGridViewTextBoxColumn"
        Me.ClientDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TotventeDataGridViewTextBoxColumn
        '
        Me.TotventeDataGridViewTextBoxColumn.DataPropertyName = "tot_vente"
        DataGridViewCellStyle84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle84.Format = "n2"
        Me.TotventeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle84
        Me.TotventeDataGridViewTextBoxColumn.HeaderText = "Total HT"
        Me.TotventeDataGridViewTextBoxColumn.Name = "TotventeDataGridViewTextBoxColumn"
        Me.TotventeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'montant_remise
        '
        Me.montant_remise.DataPropertyName = "montant_remise"
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle85.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle85.Format = "n2"
        Me.montant_remise.DefaultCellStyle = DataGridViewCellStyle85
        Me.montant_remise.HeaderText = "Remise "
        Me.montant_remise.Name = "montant_remise"
        Me.montant_remise.ReadOnly = True
        '
        'TotalremiseventeDataGridViewTextBoxColumn
        '
        Me.TotalremiseventeDataGridViewTextBoxColumn.DataPropertyName = "l_tva_vente"
        DataGridViewCellStyle86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle86.Format = "n2"
        Me.TotalremiseventeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle86
        Me.TotalremiseventeDataGridViewTextBoxColumn.HeaderText = "TVA"
        Me.TotalremiseventeDataGridViewTextBoxColumn.Name = "TotalremiseventeDataGridViewTextBoxColumn"
        Me.TotalremiseventeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'montant_timbre
        '
        Me.montant_timbre.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.montant_timbre.DataPropertyName = "montant_timbre"
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle87.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle87.Format = "n2"
        DataGridViewCellStyle87.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.montant_timbre.DefaultCellStyle = DataGridViewCellStyle87
        Me.montant_timbre.HeaderText = "Timbre"
        Me.montant_timbre.Name = "montant_timbre"
        Me.montant_timbre.ReadOnly = True
        Me.montant_timbre.Width = 64
        '
        'NetventeDataGridViewTextBoxColumn
        '
        Me.NetventeDataGridViewTextBoxColumn.DataPropertyName = "net_vente"
        DataGridViewCellStyle88.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle88.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle88.Format = "n2"
        DataGridViewCellStyle88.SelectionForeColor = System.Drawing.Color.Black
        Me.NetventeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle88
        Me.NetventeDataGridViewTextBoxColumn.HeaderText = "Total TTC"
        Me.NetventeDataGridViewTextBoxColumn.Name = "NetventeDataGridViewTextBoxColumn"
        Me.NetventeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'benefice
        '
        Me.benefice.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.benefice.DataPropertyName = "benefice"
        DataGridViewCellStyle89.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle89.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle89.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle89.Format = "n2"
        DataGridViewCellStyle89.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle89.SelectionForeColor = System.Drawing.Color.Red
        Me.benefice.DefaultCellStyle = DataGridViewCellStyle89
        Me.benefice.HeaderText = "Bénéfice"
        Me.benefice.Name = "benefice"
        Me.benefice.ReadOnly = True
        Me.benefice.Width = 74
        '
        'Journal_des_ventesForm
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1129, 583)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Journal_des_ventesBindingNavigator)
        Me.Name = "Journal_des_ventesForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Journal des ventes"
        CType(Me.Journal_des_ventesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Journal_des_ventesBindingNavigator.ResumeLayout(False)
        Me.Journal_des_ventesBindingNavigator.PerformLayout()
        CType(Me.JournaldesventesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Eddition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.Journal_des_ventesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.ModepmtBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodedocBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Divers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Un_utilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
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
    Friend WithEvents Imp_jour_des_ventes As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BL_Boutton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents RechTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Journal_des_ventesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents d2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents d1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DataSet_tiers As IxroRa.DataSet_tiers
    Friend WithEvents TableAdapterManager As IxroRa.DataSet_tiersTableAdapters.TableAdapterManager
    Friend WithEvents tot_ttc As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tot_tva As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Total_HT As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DataSet_Divers As IxroRa.DataSet_Divers
    Friend WithEvents CodedocBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Code_docTableAdapter As IxroRa.DataSet_DiversTableAdapters.code_docTableAdapter
    Friend WithEvents RemiseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents JournaldesventesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Eddition As IxroRa.DataSet_Eddition
    Friend WithEvents Journal_des_ventesTableAdapter1 As IxroRa.DataSet_EdditionTableAdapters.journal_des_ventesTableAdapter
    Friend WithEvents beneficeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Un_utilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Un_utilisateurTableAdapter As IxroRa.DataSet_tiersTableAdapters.un_utilisateurTableAdapter
    Friend WithEvents modepmt_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Renvora2017DataSet As IxroRa.Renvora2017DataSet
    Friend WithEvents ModepmtBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mode_pmtTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.mode_pmtTableAdapter
    Friend WithEvents TimbreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents NumBonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatebonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents libelle_mp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotventeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents montant_remise As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalremiseventeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents montant_timbre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetventeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents benefice As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
