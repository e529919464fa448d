<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Etat_de_Stock_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Etat_de_Stock_Form))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Montant_prix_detailLabel As System.Windows.Forms.Label
        Dim Montant_prix_grosLabel As System.Windows.Forms.Label
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.YASMINE = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Imp_stock_Button = New System.Windows.Forms.Button()
        Me.ClientBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Etat_stock_Tous_les_produitsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_tiers = New IxroRa.DataSet_tiers()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.annee_en_cours = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ref_prod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.designation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qté_en_Stock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pu_achat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PuhtgrosDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PuhtdetailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Montant_prix_achatTextBox = New System.Windows.Forms.TextBox()
        Me.Valeur_stock_FinanciereBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tresorerie_DataSet = New IxroRa.Tresorerie_DataSet()
        Me.Montant_prix_grosTextBox = New System.Windows.Forms.TextBox()
        Me.Montant_prix_detailTextBox = New System.Windows.Forms.TextBox()
        Me.C1BarCode1 = New C1.Win.BarCode.C1BarCode()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Annul_Filtre_Button = New System.Windows.Forms.Button()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.FamilleProduitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RechTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MagasinsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MagasinsTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.magasinsTableAdapter()
        Me.Famille_produitTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.famille_produitTableAdapter()
        Me.Etat_stock_Tous_les_produitsTableAdapter = New IxroRa.DataSet_tiersTableAdapters.Etat_stock_Tous_les_produitsTableAdapter()
        Me.TableAdapterManager = New IxroRa.DataSet_tiersTableAdapters.TableAdapterManager()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Valeur_stock_FinanciereTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.valeur_stock_FinanciereTableAdapter()
        Me.TableAdapterManager1 = New IxroRa.Tresorerie_DataSetTableAdapters.TableAdapterManager()
        Me.Un_utilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Un_utilisateurTableAdapter = New IxroRa.DataSet_tiersTableAdapters.un_utilisateurTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Montant_prix_detailLabel = New System.Windows.Forms.Label()
        Montant_prix_grosLabel = New System.Windows.Forms.Label()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.ClientBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientBindingNavigator.SuspendLayout()
        CType(Me.Etat_stock_Tous_les_produitsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Valeur_stock_FinanciereBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilleProduitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MagasinsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Un_utilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Montant_prix_detailLabel
        '
        Montant_prix_detailLabel.AutoSize = True
        Montant_prix_detailLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Montant_prix_detailLabel.Location = New System.Drawing.Point(8, 26)
        Montant_prix_detailLabel.Name = "Montant_prix_detailLabel"
        Montant_prix_detailLabel.Size = New System.Drawing.Size(137, 13)
        Montant_prix_detailLabel.TabIndex = 0
        Montant_prix_detailLabel.Text = "Montant en PU Détail :"
        '
        'Montant_prix_grosLabel
        '
        Montant_prix_grosLabel.AutoSize = True
        Montant_prix_grosLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Montant_prix_grosLabel.Location = New System.Drawing.Point(453, 26)
        Montant_prix_grosLabel.Name = "Montant_prix_grosLabel"
        Montant_prix_grosLabel.Size = New System.Drawing.Size(130, 13)
        Montant_prix_grosLabel.TabIndex = 2
        Montant_prix_grosLabel.Text = "Montant en PU Gros :"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.Khaki
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.YASMINE)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Imp_stock_Button)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ClientBindingNavigator)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1354, 661)
        Me.SplitContainer1.SplitterDistance = 91
        Me.SplitContainer1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Red
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(921, 31)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(200, 28)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "  &Imprimer Stock d'Alerte . . . "
        Me.Button1.UseVisualStyleBackColor = False
        '
        'YASMINE
        '
        Me.YASMINE.AutoSize = True
        Me.YASMINE.Font = New System.Drawing.Font("Calibri", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YASMINE.ForeColor = System.Drawing.Color.Red
        Me.YASMINE.Location = New System.Drawing.Point(10, 28)
        Me.YASMINE.Name = "YASMINE"
        Me.YASMINE.Size = New System.Drawing.Size(367, 17)
        Me.YASMINE.TabIndex = 8
        Me.YASMINE.Text = "NB : Double click sur le produit pour Obtenir la fiche de stock"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Beige
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(545, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(261, 48)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Etat de Stock"
        '
        'Imp_stock_Button
        '
        Me.Imp_stock_Button.Image = CType(resources.GetObject("Imp_stock_Button.Image"), System.Drawing.Image)
        Me.Imp_stock_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Imp_stock_Button.Location = New System.Drawing.Point(921, 2)
        Me.Imp_stock_Button.Name = "Imp_stock_Button"
        Me.Imp_stock_Button.Size = New System.Drawing.Size(200, 23)
        Me.Imp_stock_Button.TabIndex = 6
        Me.Imp_stock_Button.Text = "&Imprimer l'etat de Stock"
        Me.Imp_stock_Button.UseVisualStyleBackColor = True
        '
        'ClientBindingNavigator
        '
        Me.ClientBindingNavigator.AddNewItem = Nothing
        Me.ClientBindingNavigator.BindingSource = Me.Etat_stock_Tous_les_produitsBindingSource
        Me.ClientBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ClientBindingNavigator.DeleteItem = Nothing
        Me.ClientBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ClientBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem})
        Me.ClientBindingNavigator.Location = New System.Drawing.Point(0, 62)
        Me.ClientBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ClientBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ClientBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ClientBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ClientBindingNavigator.Name = "ClientBindingNavigator"
        Me.ClientBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ClientBindingNavigator.Size = New System.Drawing.Size(1127, 25)
        Me.ClientBindingNavigator.TabIndex = 4
        Me.ClientBindingNavigator.Text = "BindingNavigator1"
        '
        'Etat_stock_Tous_les_produitsBindingSource
        '
        Me.Etat_stock_Tous_les_produitsBindingSource.DataMember = "Etat_stock_Tous_les_produits"
        Me.Etat_stock_Tous_les_produitsBindingSource.DataSource = Me.DataSet_tiers
        '
        'DataSet_tiers
        '
        Me.DataSet_tiers.DataSetName = "DataSet_tiers"
        Me.DataSet_tiers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Déplacer vers le haut"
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
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Linen
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.annee_en_cours, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox1, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(1127, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(223, 87)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'annee_en_cours
        '
        Me.annee_en_cours.AutoSize = True
        Me.annee_en_cours.Dock = System.Windows.Forms.DockStyle.Fill
        Me.annee_en_cours.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.annee_en_cours.ForeColor = System.Drawing.Color.Red
        Me.annee_en_cours.Location = New System.Drawing.Point(6, 3)
        Me.annee_en_cours.Name = "annee_en_cours"
        Me.annee_en_cours.Size = New System.Drawing.Size(211, 39)
        Me.annee_en_cours.TabIndex = 0
        Me.annee_en_cours.Text = "Exercice en cours"
        Me.annee_en_cours.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckBox1.Location = New System.Drawing.Point(6, 48)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(211, 33)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "Afficher Stock < = 0"
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox1.UseVisualStyleBackColor = True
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.DataGridView1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Panel1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.SplitContainer2.Panel2.Controls.Add(Me.C1BarCode1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.PictureBox3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Annul_Filtre_Button)
        Me.SplitContainer2.Panel2.Controls.Add(Me.ComboBox2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.ComboBox1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label6)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.RechTextBox)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer2.Size = New System.Drawing.Size(1354, 566)
        Me.SplitContainer2.SplitterDistance = 486
        Me.SplitContainer2.TabIndex = 0
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ref_prod, Me.designation, Me.UM, Me.Qté_en_Stock, Me.pu_achat, Me.PuhtgrosDataGridViewTextBoxColumn, Me.PuhtdetailDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.Etat_stock_Tous_les_produitsBindingSource
        Me.DataGridView1.RowTemplate.Height = 26
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1350, 419)
        Me.DataGridView1.TabIndex = 0
        '
        'ref_prod
        '
        Me.ref_prod.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ref_prod.DataPropertyName = "ref_prod"
        Me.ref_prod.HeaderText = "Réf Prod."
        Me.ref_prod.Name = "ref_prod"
        Me.ref_prod.ReadOnly = True
        Me.ref_prod.Width = 71
        '
        'designation
        '
        Me.designation.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.designation.DataPropertyName = "libelle_prod"
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.designation.DefaultCellStyle = DataGridViewCellStyle10
        Me.designation.HeaderText = "Désignation du Produit"
        Me.designation.Name = "designation"
        Me.designation.ReadOnly = True
        '
        'UM
        '
        Me.UM.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.UM.DataPropertyName = "UM"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UM.DefaultCellStyle = DataGridViewCellStyle1
        Me.UM.HeaderText = "UM"
        Me.UM.Name = "UM"
        Me.UM.ReadOnly = True
        Me.UM.Width = 49
        '
        'Qté_en_Stock
        '
        Me.Qté_en_Stock.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Qté_en_Stock.DataPropertyName = "Quantite_en_stock"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        Me.Qté_en_Stock.DefaultCellStyle = DataGridViewCellStyle2
        Me.Qté_en_Stock.HeaderText = "Qtité en Stock"
        Me.Qté_en_Stock.Name = "Qté_en_Stock"
        Me.Qté_en_Stock.ReadOnly = True
        Me.Qté_en_Stock.Width = 92
        '
        'pu_achat
        '
        Me.pu_achat.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.pu_achat.DataPropertyName = "pu_achat"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle3.Format = "n2"
        Me.pu_achat.DefaultCellStyle = DataGridViewCellStyle3
        Me.pu_achat.HeaderText = "P. Achat"
        Me.pu_achat.Name = "pu_achat"
        Me.pu_achat.ReadOnly = True
        Me.pu_achat.Width = 68
        '
        'PuhtgrosDataGridViewTextBoxColumn
        '
        Me.PuhtgrosDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PuhtgrosDataGridViewTextBoxColumn.DataPropertyName = "pu_ht_gros"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle4.Format = "n2"
        Me.PuhtgrosDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.PuhtgrosDataGridViewTextBoxColumn.HeaderText = "P. V. Gros"
        Me.PuhtgrosDataGridViewTextBoxColumn.Name = "PuhtgrosDataGridViewTextBoxColumn"
        Me.PuhtgrosDataGridViewTextBoxColumn.ReadOnly = True
        Me.PuhtgrosDataGridViewTextBoxColumn.ToolTipText = "Prix de vente en Gros"
        Me.PuhtgrosDataGridViewTextBoxColumn.Width = 74
        '
        'PuhtdetailDataGridViewTextBoxColumn
        '
        Me.PuhtdetailDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PuhtdetailDataGridViewTextBoxColumn.DataPropertyName = "pu_ht_detail"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle5.Format = "n2"
        Me.PuhtdetailDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.PuhtdetailDataGridViewTextBoxColumn.HeaderText = "P. V.  Détail"
        Me.PuhtdetailDataGridViewTextBoxColumn.Name = "PuhtdetailDataGridViewTextBoxColumn"
        Me.PuhtdetailDataGridViewTextBoxColumn.ReadOnly = True
        Me.PuhtdetailDataGridViewTextBoxColumn.ToolTipText = "Prix de vente en Détail"
        Me.PuhtdetailDataGridViewTextBoxColumn.Width = 81
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Khaki
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Montant_prix_achatTextBox)
        Me.Panel1.Controls.Add(Montant_prix_grosLabel)
        Me.Panel1.Controls.Add(Me.Montant_prix_grosTextBox)
        Me.Panel1.Controls.Add(Montant_prix_detailLabel)
        Me.Panel1.Controls.Add(Me.Montant_prix_detailTextBox)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 419)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1350, 63)
        Me.Panel1.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(934, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(137, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Montant en PU Achat :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Montant_prix_achatTextBox
        '
        Me.Montant_prix_achatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Valeur_stock_FinanciereBindingSource, "montant_prix_achat", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.Montant_prix_achatTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Montant_prix_achatTextBox.ForeColor = System.Drawing.Color.Red
        Me.Montant_prix_achatTextBox.Location = New System.Drawing.Point(1095, 21)
        Me.Montant_prix_achatTextBox.Name = "Montant_prix_achatTextBox"
        Me.Montant_prix_achatTextBox.Size = New System.Drawing.Size(217, 23)
        Me.Montant_prix_achatTextBox.TabIndex = 5
        Me.Montant_prix_achatTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Valeur_stock_FinanciereBindingSource
        '
        Me.Valeur_stock_FinanciereBindingSource.DataMember = "valeur_stock_Financiere"
        Me.Valeur_stock_FinanciereBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Tresorerie_DataSet
        '
        Me.Tresorerie_DataSet.DataSetName = "Tresorerie_DataSet"
        Me.Tresorerie_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Montant_prix_grosTextBox
        '
        Me.Montant_prix_grosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Valeur_stock_FinanciereBindingSource, "montant_prix_gros", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.Montant_prix_grosTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Montant_prix_grosTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Montant_prix_grosTextBox.Location = New System.Drawing.Point(595, 21)
        Me.Montant_prix_grosTextBox.Name = "Montant_prix_grosTextBox"
        Me.Montant_prix_grosTextBox.Size = New System.Drawing.Size(221, 23)
        Me.Montant_prix_grosTextBox.TabIndex = 3
        Me.Montant_prix_grosTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Montant_prix_detailTextBox
        '
        Me.Montant_prix_detailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Valeur_stock_FinanciereBindingSource, "montant_prix_detail", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.Montant_prix_detailTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Montant_prix_detailTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Montant_prix_detailTextBox.Location = New System.Drawing.Point(153, 21)
        Me.Montant_prix_detailTextBox.Name = "Montant_prix_detailTextBox"
        Me.Montant_prix_detailTextBox.Size = New System.Drawing.Size(243, 23)
        Me.Montant_prix_detailTextBox.TabIndex = 1
        Me.Montant_prix_detailTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C1BarCode1
        '
        Me.C1BarCode1.AdditionalNumber = Nothing
        Me.C1BarCode1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.C1BarCode1.CodeType = C1.BarCode.CodeType.Code_128auto
        Me.C1BarCode1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Etat_stock_Tous_les_produitsBindingSource, "code_barre", True))
        Me.C1BarCode1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.C1BarCode1.ForeColor = System.Drawing.Color.Black
        Me.C1BarCode1.Location = New System.Drawing.Point(680, 11)
        Me.C1BarCode1.MicroQRCodeOptions.EncodingCodePage = 65001
        Me.C1BarCode1.Name = "C1BarCode1"
        Me.C1BarCode1.QuietZone.Bottom = 0R
        Me.C1BarCode1.QuietZone.Left = 0R
        Me.C1BarCode1.QuietZone.Right = 0R
        Me.C1BarCode1.QuietZone.Top = 0R
        Me.C1BarCode1.Size = New System.Drawing.Size(146, 40)
        Me.C1BarCode1.TabIndex = 17
        Me.C1BarCode1.Text = "C1BarCode1"
        Me.C1BarCode1.TextFixedLength = 0
        Me.C1BarCode1.WideToNarrowRatio = 2!
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(98, 18)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(39, 30)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 16
        Me.PictureBox3.TabStop = False
        '
        'Annul_Filtre_Button
        '
        Me.Annul_Filtre_Button.BackColor = System.Drawing.Color.Transparent
        Me.Annul_Filtre_Button.Image = CType(resources.GetObject("Annul_Filtre_Button.Image"), System.Drawing.Image)
        Me.Annul_Filtre_Button.Location = New System.Drawing.Point(1244, 11)
        Me.Annul_Filtre_Button.Name = "Annul_Filtre_Button"
        Me.Annul_Filtre_Button.Size = New System.Drawing.Size(48, 39)
        Me.Annul_Filtre_Button.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.Annul_Filtre_Button, "Annuler le Filtre")
        Me.Annul_Filtre_Button.UseVisualStyleBackColor = False
        '
        'ComboBox2
        '
        Me.ComboBox2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox2.DataSource = Me.FamilleProduitBindingSource
        Me.ComboBox2.DisplayMember = "Lib_fam"
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(1020, 19)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(218, 24)
        Me.ComboBox2.TabIndex = 3
        Me.ComboBox2.ValueMember = "idf_fam"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.MagasinsBindingSource
        Me.ComboBox1.DisplayMember = "designation"
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(1020, 49)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(218, 24)
        Me.ComboBox1.TabIndex = 18
        Me.ComboBox1.ValueMember = "mag_idf"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(950, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 17)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Magasin"
        '
        'FamilleProduitBindingSource
        '
        Me.FamilleProduitBindingSource.DataMember = "Famille_Produit"
        Me.FamilleProduitBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Renvora2017DataSet
        '
        Me.Renvora2017DataSet.DataSetName = "Renvora2017DataSet"
        Me.Renvora2017DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(950, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Famille "
        '
        'RechTextBox
        '
        Me.RechTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RechTextBox.Location = New System.Drawing.Point(268, 19)
        Me.RechTextBox.Name = "RechTextBox"
        Me.RechTextBox.Size = New System.Drawing.Size(368, 29)
        Me.RechTextBox.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(152, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Rechercher"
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
        'Famille_produitTableAdapter
        '
        Me.Famille_produitTableAdapter.ClearBeforeFill = True
        '
        'Etat_stock_Tous_les_produitsTableAdapter
        '
        Me.Etat_stock_Tous_les_produitsTableAdapter.ClearBeforeFill = True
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
        'Valeur_stock_FinanciereTableAdapter
        '
        Me.Valeur_stock_FinanciereTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.Connection = Nothing
        Me.TableAdapterManager1.credit_init_clientTableAdapter = Nothing
        Me.TableAdapterManager1.credit_init_fourTableAdapter = Nothing
        Me.TableAdapterManager1.Mouvements_de_caisseTableAdapter = Nothing
        Me.TableAdapterManager1.reglement_par_clientTableAdapter = Nothing
        Me.TableAdapterManager1.reglement_par_fournisseurTableAdapter = Nothing
        Me.TableAdapterManager1.solde_init_par_compteTableAdapter = Nothing
        Me.TableAdapterManager1.Transfer_FondTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = IxroRa.Tresorerie_DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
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
        'Timer1
        '
        Me.Timer1.Interval = 1400
        '
        'Etat_de_Stock_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1354, 661)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "Etat_de_Stock_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Etat de Stock"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.ClientBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientBindingNavigator.ResumeLayout(False)
        Me.ClientBindingNavigator.PerformLayout()
        CType(Me.Etat_stock_Tous_les_produitsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Valeur_stock_FinanciereBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilleProduitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MagasinsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Un_utilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents RechTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Renvora2017DataSet As IxroRa.Renvora2017DataSet
    Friend WithEvents MagasinsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MagasinsTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.magasinsTableAdapter
    Friend WithEvents FamilleProduitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Famille_produitTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.famille_produitTableAdapter
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents annee_en_cours As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_tiers As IxroRa.DataSet_tiers
    Friend WithEvents Etat_stock_Tous_les_produitsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Etat_stock_Tous_les_produitsTableAdapter As IxroRa.DataSet_tiersTableAdapters.Etat_stock_Tous_les_produitsTableAdapter
    Friend WithEvents TableAdapterManager As IxroRa.DataSet_tiersTableAdapters.TableAdapterManager
    Friend WithEvents ClientBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Annul_Filtre_Button As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Tresorerie_DataSet As IxroRa.Tresorerie_DataSet
    Friend WithEvents Valeur_stock_FinanciereBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Valeur_stock_FinanciereTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.valeur_stock_FinanciereTableAdapter
    Friend WithEvents TableAdapterManager1 As IxroRa.Tresorerie_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Montant_prix_grosTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Montant_prix_detailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Montant_prix_achatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Imp_stock_Button As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Un_utilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Un_utilisateurTableAdapter As IxroRa.DataSet_tiersTableAdapters.un_utilisateurTableAdapter
    Friend WithEvents YASMINE As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents C1BarCode1 As C1.Win.BarCode.C1BarCode
    Friend WithEvents ref_prod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents designation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qté_en_Stock As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pu_achat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PuhtgrosDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PuhtdetailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
