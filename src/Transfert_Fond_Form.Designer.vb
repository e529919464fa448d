<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Transfert_Fond_Form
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
        Dim Caisse_destin_idLabel As System.Windows.Forms.Label
        Dim Caisse_source_idLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Date_transLabel As System.Windows.Forms.Label
        Dim Id_transLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim MontantLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Transfert_Fond_Form))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Transfer_FondDataGridView = New System.Windows.Forms.DataGridView()
        Me.CaissesentrepriseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
        Me.Transfer_FondBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tresorerie_DataSet = New IxroRa.Tresorerie_DataSet()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.c6 = New System.Windows.Forms.TextBox()
        Me.c2 = New System.Windows.Forms.MaskedTextBox()
        Me.c4 = New System.Windows.Forms.ComboBox()
        Me.CaissesentrepriseBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.c3 = New System.Windows.Forms.ComboBox()
        Me.c5 = New System.Windows.Forms.TextBox()
        Me.c1 = New System.Windows.Forms.TextBox()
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
        Me.Transfer_FondTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.Transfer_FondTableAdapter()
        Me.TableAdapterManager = New IxroRa.Tresorerie_DataSetTableAdapters.TableAdapterManager()
        Me.Caisses_entrepriseTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.caisses_entrepriseTableAdapter()
        Me.TransferFondBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExerciceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExerciceTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.ExerciceTableAdapter()
        Me.TableAdapterManager1 = New IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Id_transLabel = New System.Windows.Forms.Label()
        Date_transLabel = New System.Windows.Forms.Label()
        Caisse_source_idLabel = New System.Windows.Forms.Label()
        Caisse_destin_idLabel = New System.Windows.Forms.Label()
        MontantLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.Transfer_FondDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CaissesentrepriseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Transfer_FondBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.CaissesentrepriseBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientBindingNavigator.SuspendLayout()
        CType(Me.TransferFondBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExerciceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Id_transLabel
        '
        Id_transLabel.AutoSize = True
        Id_transLabel.Location = New System.Drawing.Point(388, 79)
        Id_transLabel.Name = "Id_transLabel"
        Id_transLabel.Size = New System.Drawing.Size(50, 13)
        Id_transLabel.TabIndex = 3
        Id_transLabel.Text = "Numéro :"
        Id_transLabel.Visible = False
        '
        'Date_transLabel
        '
        Date_transLabel.AutoSize = True
        Date_transLabel.Location = New System.Drawing.Point(29, 49)
        Date_transLabel.Name = "Date_transLabel"
        Date_transLabel.Size = New System.Drawing.Size(85, 13)
        Date_transLabel.TabIndex = 4
        Date_transLabel.Text = "Date Opération :"
        '
        'Caisse_source_idLabel
        '
        Caisse_source_idLabel.AutoSize = True
        Caisse_source_idLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Caisse_source_idLabel.ForeColor = System.Drawing.Color.Green
        Caisse_source_idLabel.Location = New System.Drawing.Point(29, 162)
        Caisse_source_idLabel.Name = "Caisse_source_idLabel"
        Caisse_source_idLabel.Size = New System.Drawing.Size(139, 13)
        Caisse_source_idLabel.TabIndex = 5
        Caisse_source_idLabel.Text = "Caisse Destination (+) :"
        '
        'Caisse_destin_idLabel
        '
        Caisse_destin_idLabel.AutoSize = True
        Caisse_destin_idLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Caisse_destin_idLabel.ForeColor = System.Drawing.Color.Red
        Caisse_destin_idLabel.Location = New System.Drawing.Point(29, 107)
        Caisse_destin_idLabel.Name = "Caisse_destin_idLabel"
        Caisse_destin_idLabel.Size = New System.Drawing.Size(112, 13)
        Caisse_destin_idLabel.TabIndex = 7
        Caisse_destin_idLabel.Text = "Caisse Source (-) :"
        '
        'MontantLabel
        '
        MontantLabel.AutoSize = True
        MontantLabel.Location = New System.Drawing.Point(29, 217)
        MontantLabel.Name = "MontantLabel"
        MontantLabel.Size = New System.Drawing.Size(52, 13)
        MontantLabel.TabIndex = 9
        MontantLabel.Text = "Montant :"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(29, 272)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(70, 13)
        Label1.TabIndex = 11
        Label1.Text = "Observation :"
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
        Me.TabControl1.Size = New System.Drawing.Size(668, 385)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Transfer_FondDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(660, 356)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "      Vue Liste      "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Transfer_FondDataGridView
        '
        Me.Transfer_FondDataGridView.AllowUserToAddRows = False
        Me.Transfer_FondDataGridView.AllowUserToDeleteRows = False
        Me.Transfer_FondDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Transfer_FondDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Transfer_FondDataGridView.AutoGenerateColumns = False
        Me.Transfer_FondDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Transfer_FondDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Transfer_FondDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.Transfer_FondDataGridView.DataSource = Me.Transfer_FondBindingSource
        Me.Transfer_FondDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Transfer_FondDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.Transfer_FondDataGridView.Name = "Transfer_FondDataGridView"
        Me.Transfer_FondDataGridView.ReadOnly = True
        Me.Transfer_FondDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Transfer_FondDataGridView.Size = New System.Drawing.Size(654, 350)
        Me.Transfer_FondDataGridView.TabIndex = 0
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
        'Transfer_FondBindingSource
        '
        Me.Transfer_FondBindingSource.DataMember = "Transfer_Fond"
        Me.Transfer_FondBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Tresorerie_DataSet
        '
        Me.Tresorerie_DataSet.DataSetName = "Tresorerie_DataSet"
        Me.Tresorerie_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage2.Controls.Add(Label1)
        Me.TabPage2.Controls.Add(Me.c6)
        Me.TabPage2.Controls.Add(Me.c2)
        Me.TabPage2.Controls.Add(Me.c4)
        Me.TabPage2.Controls.Add(Me.c3)
        Me.TabPage2.Controls.Add(MontantLabel)
        Me.TabPage2.Controls.Add(Me.c5)
        Me.TabPage2.Controls.Add(Caisse_destin_idLabel)
        Me.TabPage2.Controls.Add(Caisse_source_idLabel)
        Me.TabPage2.Controls.Add(Date_transLabel)
        Me.TabPage2.Controls.Add(Id_transLabel)
        Me.TabPage2.Controls.Add(Me.c1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(660, 356)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "  Ajouter/Modifier  "
        '
        'c6
        '
        Me.c6.BackColor = System.Drawing.Color.Beige
        Me.c6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transfer_FondBindingSource, "observation", True))
        Me.c6.Enabled = False
        Me.c6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c6.ForeColor = System.Drawing.Color.Red
        Me.c6.Location = New System.Drawing.Point(217, 267)
        Me.c6.Multiline = True
        Me.c6.Name = "c6"
        Me.c6.Size = New System.Drawing.Size(365, 70)
        Me.c6.TabIndex = 4
        '
        'c2
        '
        Me.c2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transfer_FondBindingSource, "date_trans", True))
        Me.c2.Enabled = False
        Me.c2.Location = New System.Drawing.Point(217, 46)
        Me.c2.Mask = "00/00/0000"
        Me.c2.Name = "c2"
        Me.c2.Size = New System.Drawing.Size(100, 20)
        Me.c2.TabIndex = 0
        Me.c2.ValidatingType = GetType(Date)
        '
        'c4
        '
        Me.c4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Transfer_FondBindingSource, "caisse_destin_id", True))
        Me.c4.DataSource = Me.CaissesentrepriseBindingSource1
        Me.c4.DisplayMember = "libelle"
        Me.c4.Enabled = False
        Me.c4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.c4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4.FormattingEnabled = True
        Me.c4.Location = New System.Drawing.Point(217, 157)
        Me.c4.Name = "c4"
        Me.c4.Size = New System.Drawing.Size(365, 24)
        Me.c4.TabIndex = 2
        Me.c4.ValueMember = "caisse_idf"
        '
        'CaissesentrepriseBindingSource1
        '
        Me.CaissesentrepriseBindingSource1.DataMember = "caisses_entreprise"
        Me.CaissesentrepriseBindingSource1.DataSource = Me.Renvora2017DataSet
        '
        'c3
        '
        Me.c3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Transfer_FondBindingSource, "caisse_source_id", True))
        Me.c3.DataSource = Me.CaissesentrepriseBindingSource
        Me.c3.DisplayMember = "libelle"
        Me.c3.Enabled = False
        Me.c3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.c3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c3.FormattingEnabled = True
        Me.c3.Location = New System.Drawing.Point(217, 102)
        Me.c3.Name = "c3"
        Me.c3.Size = New System.Drawing.Size(365, 24)
        Me.c3.TabIndex = 1
        Me.c3.ValueMember = "caisse_idf"
        '
        'c5
        '
        Me.c5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transfer_FondBindingSource, "montant", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.c5.Enabled = False
        Me.c5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c5.ForeColor = System.Drawing.Color.Red
        Me.c5.Location = New System.Drawing.Point(217, 212)
        Me.c5.Name = "c5"
        Me.c5.Size = New System.Drawing.Size(184, 23)
        Me.c5.TabIndex = 3
        Me.c5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c1
        '
        Me.c1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transfer_FondBindingSource, "id_trans", True))
        Me.c1.Enabled = False
        Me.c1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1.Location = New System.Drawing.Point(241, 76)
        Me.c1.Name = "c1"
        Me.c1.ReadOnly = True
        Me.c1.Size = New System.Drawing.Size(100, 20)
        Me.c1.TabIndex = 4
        Me.c1.Visible = False
        '
        'ClientBindingNavigator
        '
        Me.ClientBindingNavigator.AddNewItem = Nothing
        Me.ClientBindingNavigator.BindingSource = Me.Transfer_FondBindingSource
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
        Me.ClientBindingNavigator.Size = New System.Drawing.Size(668, 38)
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
        Me.modifier.Text = "Modifier"
        Me.modifier.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.modifier.ToolTipText = "Quitter"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 38)
        '
        'Transfer_FondTableAdapter
        '
        Me.Transfer_FondTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.credit_init_clientTableAdapter = Nothing
        Me.TableAdapterManager.credit_init_fourTableAdapter = Nothing
        Me.TableAdapterManager.Mouvements_de_caisseTableAdapter = Nothing
        Me.TableAdapterManager.reglement_par_clientTableAdapter = Nothing
        Me.TableAdapterManager.reglement_par_fournisseurTableAdapter = Nothing
        Me.TableAdapterManager.solde_init_par_compteTableAdapter = Nothing
        Me.TableAdapterManager.Transfer_FondTableAdapter = Me.Transfer_FondTableAdapter
        Me.TableAdapterManager.UpdateOrder = IxroRa.Tresorerie_DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Caisses_entrepriseTableAdapter
        '
        Me.Caisses_entrepriseTableAdapter.ClearBeforeFill = True
        '
        'TransferFondBindingSource
        '
        Me.TransferFondBindingSource.DataMember = "Transfer_Fond"
        Me.TransferFondBindingSource.DataSource = Me.Tresorerie_DataSet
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
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "date_trans"
        DataGridViewCellStyle2.Format = "d"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn3.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "caisse_source_id"
        Me.DataGridViewTextBoxColumn4.DataSource = Me.CaissesentrepriseBindingSource
        Me.DataGridViewTextBoxColumn4.DisplayMember = "libelle"
        Me.DataGridViewTextBoxColumn4.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn4.HeaderText = "Caisse Source"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn4.ValueMember = "caisse_idf"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "caisse_destin_id"
        Me.DataGridViewTextBoxColumn5.DataSource = Me.CaissesentrepriseBindingSource
        Me.DataGridViewTextBoxColumn5.DisplayMember = "libelle"
        Me.DataGridViewTextBoxColumn5.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn5.HeaderText = "Caisse Destination"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn5.ValueMember = "caisse_idf"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "montant"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle3.Format = "n2"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn6.HeaderText = "Montant"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'Transfert_Fond_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(668, 423)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ClientBindingNavigator)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Transfert_Fond_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transfert entre les Comptes"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.Transfer_FondDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CaissesentrepriseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Transfer_FondBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.CaissesentrepriseBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientBindingNavigator.ResumeLayout(False)
        Me.ClientBindingNavigator.PerformLayout()
        CType(Me.TransferFondBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExerciceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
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
    Friend WithEvents Transfer_FondBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Transfer_FondTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.Transfer_FondTableAdapter
    Friend WithEvents TableAdapterManager As IxroRa.Tresorerie_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents c2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents c4 As System.Windows.Forms.ComboBox
    Friend WithEvents c3 As System.Windows.Forms.ComboBox
    Friend WithEvents c5 As System.Windows.Forms.TextBox
    Friend WithEvents c1 As System.Windows.Forms.TextBox
    Friend WithEvents Renvora2017DataSet As IxroRa.Renvora2017DataSet
    Friend WithEvents CaissesentrepriseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Caisses_entrepriseTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.caisses_entrepriseTableAdapter
    Friend WithEvents Transfer_FondDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CaissesentrepriseBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TransferFondBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExerciceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExerciceTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.ExerciceTableAdapter
    Friend WithEvents TableAdapterManager1 As IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager
    Friend WithEvents c6 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
