Partial Class Utilisateur_Form
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Utilisateur_Form))
        Dim Nom_userLabel As System.Windows.Forms.Label
        Dim MpLabel As System.Windows.Forms.Label
        Me.ClientBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.UtilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.aff_mp_CheckBox = New System.Windows.Forms.CheckBox()
        Me.GerantCheckBox = New System.Windows.Forms.CheckBox()
        Me.MpTextBox = New System.Windows.Forms.TextBox()
        Me.Nom_userTextBox = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.barre_outils = New System.Windows.Forms.TabPage()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.modifier_bonCheckBox = New System.Windows.Forms.CheckBox()
        Me.Supprimer_BonCheckBox = New System.Windows.Forms.CheckBox()
        Me.Bt7CheckBox = New System.Windows.Forms.CheckBox()
        Me.Tab_bordCheckBox = New System.Windows.Forms.CheckBox()
        Me.Bt12CheckBox = New System.Windows.Forms.CheckBox()
        Me.Bt9CheckBox = New System.Windows.Forms.CheckBox()
        Me.Bt8CheckBox = New System.Windows.Forms.CheckBox()
        Me.Bt6CheckBox = New System.Windows.Forms.CheckBox()
        Me.Bt5CheckBox = New System.Windows.Forms.CheckBox()
        Me.Bt4CheckBox = New System.Windows.Forms.CheckBox()
        Me.Bt3CheckBox = New System.Windows.Forms.CheckBox()
        Me.Bt2CheckBox = New System.Windows.Forms.CheckBox()
        Me.Bt1CheckBox = New System.Windows.Forms.CheckBox()
        Me.Fichier = New System.Windows.Forms.TabPage()
        Me.f7CheckBox = New System.Windows.Forms.CheckBox()
        Me.f6CheckBox = New System.Windows.Forms.CheckBox()
        Me.f5CheckBox = New System.Windows.Forms.CheckBox()
        Me.F4CheckBox = New System.Windows.Forms.CheckBox()
        Me.F3CheckBox = New System.Windows.Forms.CheckBox()
        Me.F2CheckBox = New System.Windows.Forms.CheckBox()
        Me.F1CheckBox = New System.Windows.Forms.CheckBox()
        Me.Ventes = New System.Windows.Forms.TabPage()
        Me.v14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.V12CheckBox = New System.Windows.Forms.CheckBox()
        Me.V11CheckBox = New System.Windows.Forms.CheckBox()
        Me.V10CheckBox = New System.Windows.Forms.CheckBox()
        Me.V9CheckBox = New System.Windows.Forms.CheckBox()
        Me.V8CheckBox = New System.Windows.Forms.CheckBox()
        Me.V7CheckBox = New System.Windows.Forms.CheckBox()
        Me.V6CheckBox = New System.Windows.Forms.CheckBox()
        Me.V5CheckBox = New System.Windows.Forms.CheckBox()
        Me.V4CheckBox = New System.Windows.Forms.CheckBox()
        Me.V3CheckBox = New System.Windows.Forms.CheckBox()
        Me.V2CheckBox = New System.Windows.Forms.CheckBox()
        Me.V1CheckBox = New System.Windows.Forms.CheckBox()
        Me.achats = New System.Windows.Forms.TabPage()
        Me.A8 = New System.Windows.Forms.CheckBox()
        Me.A7CheckBox = New System.Windows.Forms.CheckBox()
        Me.A6CheckBox = New System.Windows.Forms.CheckBox()
        Me.A5CheckBox = New System.Windows.Forms.CheckBox()
        Me.A4CheckBox = New System.Windows.Forms.CheckBox()
        Me.A3CheckBox = New System.Windows.Forms.CheckBox()
        Me.A2CheckBox = New System.Windows.Forms.CheckBox()
        Me.A1CheckBox = New System.Windows.Forms.CheckBox()
        Me.donnee = New System.Windows.Forms.TabPage()
        Me.D13CheckBox = New System.Windows.Forms.CheckBox()
        Me.D12CheckBox = New System.Windows.Forms.CheckBox()
        Me.D11CheckBox = New System.Windows.Forms.CheckBox()
        Me.D9CheckBox = New System.Windows.Forms.CheckBox()
        Me.D8CheckBox = New System.Windows.Forms.CheckBox()
        Me.D7CheckBox = New System.Windows.Forms.CheckBox()
        Me.D6CheckBox = New System.Windows.Forms.CheckBox()
        Me.D5CheckBox = New System.Windows.Forms.CheckBox()
        Me.D4CheckBox = New System.Windows.Forms.CheckBox()
        Me.D3CheckBox = New System.Windows.Forms.CheckBox()
        Me.D1CheckBox = New System.Windows.Forms.CheckBox()
        Me.stock = New System.Windows.Forms.TabPage()
        Me.aaa = New System.Windows.Forms.CheckBox()
        Me.bbb = New System.Windows.Forms.CheckBox()
        Me.st8CheckBox = New System.Windows.Forms.CheckBox()
        Me.st11checkbox = New System.Windows.Forms.CheckBox()
        Me.E6CheckBox = New System.Windows.Forms.CheckBox()
        Me.E5CheckBox = New System.Windows.Forms.CheckBox()
        Me.E3CheckBox = New System.Windows.Forms.CheckBox()
        Me.E2CheckBox = New System.Windows.Forms.CheckBox()
        Me.E1CheckBox = New System.Windows.Forms.CheckBox()
        Me.tresorerie = New System.Windows.Forms.TabPage()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.T8CheckBox = New System.Windows.Forms.CheckBox()
        Me.T7CheckBox = New System.Windows.Forms.CheckBox()
        Me.T6CheckBox = New System.Windows.Forms.CheckBox()
        Me.T5CheckBox = New System.Windows.Forms.CheckBox()
        Me.T4CheckBox = New System.Windows.Forms.CheckBox()
        Me.T3CheckBox = New System.Windows.Forms.CheckBox()
        Me.T2CheckBox = New System.Windows.Forms.CheckBox()
        Me.T1CheckBox = New System.Windows.Forms.CheckBox()
        Me.statistiques = New System.Windows.Forms.TabPage()
        Me.ccc = New System.Windows.Forms.CheckBox()
        Me.st10checkbox = New System.Windows.Forms.CheckBox()
        Me.st9checkbox = New System.Windows.Forms.CheckBox()
        Me.ST7CheckBox = New System.Windows.Forms.CheckBox()
        Me.ST6CheckBox = New System.Windows.Forms.CheckBox()
        Me.ST5CheckBox = New System.Windows.Forms.CheckBox()
        Me.ST4CheckBox = New System.Windows.Forms.CheckBox()
        Me.ST3CheckBox = New System.Windows.Forms.CheckBox()
        Me.ST2CheckBox = New System.Windows.Forms.CheckBox()
        Me.ST1CheckBox = New System.Windows.Forms.CheckBox()
        Me.RechTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.cancel_Button = New System.Windows.Forms.Button()
        Me.ok_Button = New System.Windows.Forms.Button()
        Me.UtilisateurTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.utilisateurTableAdapter()
        Me.TableAdapterManager = New IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager()
        Me.DataSet_tiers = New IxroRa.DataSet_tiers()
        Me.TableAdapterManager1 = New IxroRa.DataSet_tiersTableAdapters.TableAdapterManager()
        MpLabel = New System.Windows.Forms.Label()
        Nom_userLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        CType(Me.ClientBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientBindingNavigator.SuspendLayout()
        CType(Me.UtilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.barre_outils.SuspendLayout()
        Me.Fichier.SuspendLayout()
        Me.Ventes.SuspendLayout()
        Me.achats.SuspendLayout()
        Me.donnee.SuspendLayout()
        Me.stock.SuspendLayout()
        Me.tresorerie.SuspendLayout()
        Me.statistiques.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MpLabel
        '
        MpLabel.AutoSize = True
        MpLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MpLabel.Location = New System.Drawing.Point(338, 34)
        MpLabel.Name = "MpLabel"
        MpLabel.Size = New System.Drawing.Size(101, 17)
        MpLabel.TabIndex = 8
        MpLabel.Text = "Mot de passe :"
        '
        'Nom_userLabel
        '
        Nom_userLabel.AutoSize = True
        Nom_userLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Nom_userLabel.Location = New System.Drawing.Point(5, 34)
        Nom_userLabel.Name = "Nom_userLabel"
        Nom_userLabel.Size = New System.Drawing.Size(121, 17)
        Nom_userLabel.TabIndex = 6
        Nom_userLabel.Text = "Nom d'utilisateur :"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(5, 73)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(115, 17)
        Label3.TabIndex = 11
        Label3.Text = "Grade Utilisateur"
        '
        'ClientBindingNavigator
        '
        Me.ClientBindingNavigator.AddNewItem = Nothing
        Me.ClientBindingNavigator.BindingSource = Me.UtilisateurBindingSource
        Me.ClientBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ClientBindingNavigator.DeleteItem = Nothing
        Me.ClientBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.Nouveau_btn, Me.ToolStripSeparator1, Me.supprimer_btn, Me.ToolStripSeparator2, Me.enregistrer_btn, Me.ToolStripSeparator3, Me.ToolStripButton2})
        Me.ClientBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ClientBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ClientBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ClientBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ClientBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ClientBindingNavigator.Name = "ClientBindingNavigator"
        Me.ClientBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ClientBindingNavigator.Size = New System.Drawing.Size(880, 38)
        Me.ClientBindingNavigator.TabIndex = 5
        Me.ClientBindingNavigator.Text = "BindingNavigator1"
        '
        'UtilisateurBindingSource
        '
        Me.UtilisateurBindingSource.DataMember = "utilisateur"
        Me.UtilisateurBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Renvora2017DataSet
        '
        Me.Renvora2017DataSet.DataSetName = "Renvora2017DataSet"
        Me.Renvora2017DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(48, 35)
        Me.ToolStripButton2.Text = "Fermer"
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton2.ToolTipText = "Quitter"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 38)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.Beige
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(880, 515)
        Me.SplitContainer1.SplitterDistance = 64
        Me.SplitContainer1.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Beige
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 38.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(181, -1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(516, 57)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Gestion des Utilisateurs"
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.Color.AliceBlue
        Me.SplitContainer2.Panel2.Controls.Add(Me.RechTextBox)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer2.Size = New System.Drawing.Size(880, 447)
        Me.SplitContainer2.SplitterDistance = 381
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
        Me.SplitContainer3.Panel1.AutoScroll = True
        Me.SplitContainer3.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.SplitContainer3.Panel1.Controls.Add(Me.aff_mp_CheckBox)
        Me.SplitContainer3.Panel1.Controls.Add(Label3)
        Me.SplitContainer3.Panel1.Controls.Add(Me.GerantCheckBox)
        Me.SplitContainer3.Panel1.Controls.Add(MpLabel)
        Me.SplitContainer3.Panel1.Controls.Add(Me.MpTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Nom_userLabel)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Nom_userTextBox)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer3.Size = New System.Drawing.Size(880, 381)
        Me.SplitContainer3.SplitterDistance = 121
        Me.SplitContainer3.TabIndex = 0
        '
        'aff_mp_CheckBox
        '
        Me.aff_mp_CheckBox.AutoSize = True
        Me.aff_mp_CheckBox.ForeColor = System.Drawing.Color.Blue
        Me.aff_mp_CheckBox.Location = New System.Drawing.Point(676, 34)
        Me.aff_mp_CheckBox.Name = "aff_mp_CheckBox"
        Me.aff_mp_CheckBox.Size = New System.Drawing.Size(130, 17)
        Me.aff_mp_CheckBox.TabIndex = 12
        Me.aff_mp_CheckBox.Text = "Afficher Mot de Passe"
        Me.aff_mp_CheckBox.UseVisualStyleBackColor = True
        '
        'GerantCheckBox
        '
        Me.GerantCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "gerant", True))
        Me.GerantCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GerantCheckBox.Location = New System.Drawing.Point(132, 70)
        Me.GerantCheckBox.Name = "GerantCheckBox"
        Me.GerantCheckBox.Size = New System.Drawing.Size(289, 24)
        Me.GerantCheckBox.TabIndex = 10
        Me.GerantCheckBox.Text = "Gérant (Ou Administrateur)"
        Me.GerantCheckBox.UseVisualStyleBackColor = True
        '
        'MpTextBox
        '
        Me.MpTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "mp", True))
        Me.MpTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MpTextBox.Location = New System.Drawing.Point(455, 28)
        Me.MpTextBox.Name = "MpTextBox"
        Me.MpTextBox.Size = New System.Drawing.Size(195, 26)
        Me.MpTextBox.TabIndex = 9
        Me.MpTextBox.UseSystemPasswordChar = True
        '
        'Nom_userTextBox
        '
        Me.Nom_userTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UtilisateurBindingSource, "nom_user", True))
        Me.Nom_userTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nom_userTextBox.Location = New System.Drawing.Point(132, 28)
        Me.Nom_userTextBox.Name = "Nom_userTextBox"
        Me.Nom_userTextBox.Size = New System.Drawing.Size(180, 26)
        Me.Nom_userTextBox.TabIndex = 7
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.barre_outils)
        Me.TabControl1.Controls.Add(Me.Fichier)
        Me.TabControl1.Controls.Add(Me.Ventes)
        Me.TabControl1.Controls.Add(Me.achats)
        Me.TabControl1.Controls.Add(Me.donnee)
        Me.TabControl1.Controls.Add(Me.stock)
        Me.TabControl1.Controls.Add(Me.tresorerie)
        Me.TabControl1.Controls.Add(Me.statistiques)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(876, 252)
        Me.TabControl1.TabIndex = 0
        '
        'barre_outils
        '
        Me.barre_outils.AutoScroll = True
        Me.barre_outils.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.barre_outils.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.barre_outils.Controls.Add(Me.CheckBox7)
        Me.barre_outils.Controls.Add(Me.modifier_bonCheckBox)
        Me.barre_outils.Controls.Add(Me.Supprimer_BonCheckBox)
        Me.barre_outils.Controls.Add(Me.Bt7CheckBox)
        Me.barre_outils.Controls.Add(Me.Tab_bordCheckBox)
        Me.barre_outils.Controls.Add(Me.Bt12CheckBox)
        Me.barre_outils.Controls.Add(Me.Bt9CheckBox)
        Me.barre_outils.Controls.Add(Me.Bt8CheckBox)
        Me.barre_outils.Controls.Add(Me.Bt6CheckBox)
        Me.barre_outils.Controls.Add(Me.Bt5CheckBox)
        Me.barre_outils.Controls.Add(Me.Bt4CheckBox)
        Me.barre_outils.Controls.Add(Me.Bt3CheckBox)
        Me.barre_outils.Controls.Add(Me.Bt2CheckBox)
        Me.barre_outils.Controls.Add(Me.Bt1CheckBox)
        Me.barre_outils.Location = New System.Drawing.Point(4, 25)
        Me.barre_outils.Name = "barre_outils"
        Me.barre_outils.Padding = New System.Windows.Forms.Padding(3)
        Me.barre_outils.Size = New System.Drawing.Size(868, 223)
        Me.barre_outils.TabIndex = 0
        Me.barre_outils.Text = "   Barre D'outils   "
        '
        'CheckBox7
        '
        Me.CheckBox7.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "bt13", True))
        Me.CheckBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBox7.Location = New System.Drawing.Point(381, 69)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(156, 24)
        Me.CheckBox7.TabIndex = 29
        Me.CheckBox7.Text = "Vente au comptoir"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'modifier_bonCheckBox
        '
        Me.modifier_bonCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "modifier_Bon", True))
        Me.modifier_bonCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.modifier_bonCheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.modifier_bonCheckBox.Location = New System.Drawing.Point(547, 69)
        Me.modifier_bonCheckBox.Name = "modifier_bonCheckBox"
        Me.modifier_bonCheckBox.Size = New System.Drawing.Size(295, 24)
        Me.modifier_bonCheckBox.TabIndex = 27
        Me.modifier_bonCheckBox.Text = "Autoriser la Modification d'un Document"
        Me.modifier_bonCheckBox.UseVisualStyleBackColor = True
        '
        'Supprimer_BonCheckBox
        '
        Me.Supprimer_BonCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "supprimer_bon", True))
        Me.Supprimer_BonCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Supprimer_BonCheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Supprimer_BonCheckBox.Location = New System.Drawing.Point(547, 113)
        Me.Supprimer_BonCheckBox.Name = "Supprimer_BonCheckBox"
        Me.Supprimer_BonCheckBox.Size = New System.Drawing.Size(287, 24)
        Me.Supprimer_BonCheckBox.TabIndex = 26
        Me.Supprimer_BonCheckBox.Text = "Autoriser la Suppression d'un Document"
        Me.Supprimer_BonCheckBox.UseVisualStyleBackColor = True
        '
        'Bt7CheckBox
        '
        Me.Bt7CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "bt3", True))
        Me.Bt7CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt7CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Bt7CheckBox.Location = New System.Drawing.Point(219, 113)
        Me.Bt7CheckBox.Name = "Bt7CheckBox"
        Me.Bt7CheckBox.Size = New System.Drawing.Size(156, 24)
        Me.Bt7CheckBox.TabIndex = 25
        Me.Bt7CheckBox.Text = "Fiche crédit Four."
        Me.Bt7CheckBox.UseVisualStyleBackColor = True
        '
        'Tab_bordCheckBox
        '
        Me.Tab_bordCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "tab_bord", True))
        Me.Tab_bordCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_bordCheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tab_bordCheckBox.Location = New System.Drawing.Point(547, 25)
        Me.Tab_bordCheckBox.Name = "Tab_bordCheckBox"
        Me.Tab_bordCheckBox.Size = New System.Drawing.Size(256, 24)
        Me.Tab_bordCheckBox.TabIndex = 23
        Me.Tab_bordCheckBox.Text = "Tableau de Bord"
        Me.Tab_bordCheckBox.UseVisualStyleBackColor = True
        '
        'Bt12CheckBox
        '
        Me.Bt12CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "bt12", True))
        Me.Bt12CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt12CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Bt12CheckBox.Location = New System.Drawing.Point(381, 157)
        Me.Bt12CheckBox.Name = "Bt12CheckBox"
        Me.Bt12CheckBox.Size = New System.Drawing.Size(253, 24)
        Me.Bt12CheckBox.TabIndex = 21
        Me.Bt12CheckBox.Text = "Dépenses"
        Me.Bt12CheckBox.UseVisualStyleBackColor = True
        '
        'Bt9CheckBox
        '
        Me.Bt9CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "bt9", True))
        Me.Bt9CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt9CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Bt9CheckBox.Location = New System.Drawing.Point(381, 25)
        Me.Bt9CheckBox.Name = "Bt9CheckBox"
        Me.Bt9CheckBox.Size = New System.Drawing.Size(139, 24)
        Me.Bt9CheckBox.TabIndex = 15
        Me.Bt9CheckBox.Text = "Etat de stock"
        Me.Bt9CheckBox.UseVisualStyleBackColor = True
        '
        'Bt8CheckBox
        '
        Me.Bt8CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "bt8", True))
        Me.Bt8CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt8CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Bt8CheckBox.Location = New System.Drawing.Point(219, 157)
        Me.Bt8CheckBox.Name = "Bt8CheckBox"
        Me.Bt8CheckBox.Size = New System.Drawing.Size(156, 24)
        Me.Bt8CheckBox.TabIndex = 13
        Me.Bt8CheckBox.Text = "Retour client"
        Me.Bt8CheckBox.UseVisualStyleBackColor = True
        '
        'Bt6CheckBox
        '
        Me.Bt6CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "bt6", True))
        Me.Bt6CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt6CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Bt6CheckBox.Location = New System.Drawing.Point(219, 69)
        Me.Bt6CheckBox.Name = "Bt6CheckBox"
        Me.Bt6CheckBox.Size = New System.Drawing.Size(156, 24)
        Me.Bt6CheckBox.TabIndex = 11
        Me.Bt6CheckBox.Text = "Bon de commande"
        Me.Bt6CheckBox.UseVisualStyleBackColor = True
        '
        'Bt5CheckBox
        '
        Me.Bt5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "bt5", True))
        Me.Bt5CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt5CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Bt5CheckBox.Location = New System.Drawing.Point(219, 25)
        Me.Bt5CheckBox.Name = "Bt5CheckBox"
        Me.Bt5CheckBox.Size = New System.Drawing.Size(156, 24)
        Me.Bt5CheckBox.TabIndex = 9
        Me.Bt5CheckBox.Text = "Bon de Livraison"
        Me.Bt5CheckBox.UseVisualStyleBackColor = True
        '
        'Bt4CheckBox
        '
        Me.Bt4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "bt4", True))
        Me.Bt4CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt4CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Bt4CheckBox.Location = New System.Drawing.Point(22, 157)
        Me.Bt4CheckBox.Name = "Bt4CheckBox"
        Me.Bt4CheckBox.Size = New System.Drawing.Size(149, 24)
        Me.Bt4CheckBox.TabIndex = 7
        Me.Bt4CheckBox.Text = "Facturation"
        Me.Bt4CheckBox.UseVisualStyleBackColor = True
        '
        'Bt3CheckBox
        '
        Me.Bt3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "bt7", True))
        Me.Bt3CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt3CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Bt3CheckBox.Location = New System.Drawing.Point(22, 113)
        Me.Bt3CheckBox.Name = "Bt3CheckBox"
        Me.Bt3CheckBox.Size = New System.Drawing.Size(145, 24)
        Me.Bt3CheckBox.TabIndex = 5
        Me.Bt3CheckBox.Text = "Fiche crédit client"
        Me.Bt3CheckBox.UseVisualStyleBackColor = True
        '
        'Bt2CheckBox
        '
        Me.Bt2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "bt2", True))
        Me.Bt2CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt2CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Bt2CheckBox.Location = New System.Drawing.Point(22, 69)
        Me.Bt2CheckBox.Name = "Bt2CheckBox"
        Me.Bt2CheckBox.Size = New System.Drawing.Size(149, 24)
        Me.Bt2CheckBox.TabIndex = 3
        Me.Bt2CheckBox.Text = "Bon de Récéption"
        Me.Bt2CheckBox.UseVisualStyleBackColor = True
        '
        'Bt1CheckBox
        '
        Me.Bt1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "bt1", True))
        Me.Bt1CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt1CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Bt1CheckBox.Location = New System.Drawing.Point(22, 25)
        Me.Bt1CheckBox.Name = "Bt1CheckBox"
        Me.Bt1CheckBox.Size = New System.Drawing.Size(149, 24)
        Me.Bt1CheckBox.TabIndex = 1
        Me.Bt1CheckBox.Text = "Fichier Articles"
        Me.Bt1CheckBox.UseVisualStyleBackColor = True
        '
        'Fichier
        '
        Me.Fichier.AutoScroll = True
        Me.Fichier.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Fichier.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fichier.Controls.Add(Me.f7CheckBox)
        Me.Fichier.Controls.Add(Me.f6CheckBox)
        Me.Fichier.Controls.Add(Me.f5CheckBox)
        Me.Fichier.Controls.Add(Me.F4CheckBox)
        Me.Fichier.Controls.Add(Me.F3CheckBox)
        Me.Fichier.Controls.Add(Me.F2CheckBox)
        Me.Fichier.Controls.Add(Me.F1CheckBox)
        Me.Fichier.Location = New System.Drawing.Point(4, 25)
        Me.Fichier.Name = "Fichier"
        Me.Fichier.Size = New System.Drawing.Size(868, 223)
        Me.Fichier.TabIndex = 5
        Me.Fichier.Text = "      Fichier      "
        '
        'f7CheckBox
        '
        Me.f7CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "f7", True))
        Me.f7CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f7CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.f7CheckBox.Location = New System.Drawing.Point(350, 119)
        Me.f7CheckBox.Name = "f7CheckBox"
        Me.f7CheckBox.Size = New System.Drawing.Size(298, 24)
        Me.f7CheckBox.TabIndex = 10
        Me.f7CheckBox.Text = "Changement de la Date"
        Me.f7CheckBox.UseVisualStyleBackColor = True
        '
        'f6CheckBox
        '
        Me.f6CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "f6", True))
        Me.f6CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f6CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.f6CheckBox.Location = New System.Drawing.Point(350, 77)
        Me.f6CheckBox.Name = "f6CheckBox"
        Me.f6CheckBox.Size = New System.Drawing.Size(298, 24)
        Me.f6CheckBox.TabIndex = 9
        Me.f6CheckBox.Text = "Changement de l'Année"
        Me.f6CheckBox.UseVisualStyleBackColor = True
        '
        'f5CheckBox
        '
        Me.f5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "f5", True))
        Me.f5CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f5CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.f5CheckBox.Location = New System.Drawing.Point(350, 34)
        Me.f5CheckBox.Name = "f5CheckBox"
        Me.f5CheckBox.Size = New System.Drawing.Size(298, 24)
        Me.f5CheckBox.TabIndex = 8
        Me.f5CheckBox.Text = "Cloture Annuelle"
        Me.f5CheckBox.UseVisualStyleBackColor = True
        '
        'F4CheckBox
        '
        Me.F4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "f4", True))
        Me.F4CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.F4CheckBox.Location = New System.Drawing.Point(18, 154)
        Me.F4CheckBox.Name = "F4CheckBox"
        Me.F4CheckBox.Size = New System.Drawing.Size(232, 24)
        Me.F4CheckBox.TabIndex = 7
        Me.F4CheckBox.Text = "Utilisateurs"
        Me.F4CheckBox.UseVisualStyleBackColor = True
        '
        'F3CheckBox
        '
        Me.F3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "f3", True))
        Me.F3CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F3CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.F3CheckBox.Location = New System.Drawing.Point(18, 119)
        Me.F3CheckBox.Name = "F3CheckBox"
        Me.F3CheckBox.Size = New System.Drawing.Size(298, 24)
        Me.F3CheckBox.TabIndex = 5
        Me.F3CheckBox.Text = "Identification"
        Me.F3CheckBox.UseVisualStyleBackColor = True
        '
        'F2CheckBox
        '
        Me.F2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "f2", True))
        Me.F2CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F2CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.F2CheckBox.Location = New System.Drawing.Point(18, 77)
        Me.F2CheckBox.Name = "F2CheckBox"
        Me.F2CheckBox.Size = New System.Drawing.Size(298, 24)
        Me.F2CheckBox.TabIndex = 3
        Me.F2CheckBox.Text = "Paramétrage"
        Me.F2CheckBox.UseVisualStyleBackColor = True
        '
        'F1CheckBox
        '
        Me.F1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "f1", True))
        Me.F1CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F1CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.F1CheckBox.Location = New System.Drawing.Point(18, 34)
        Me.F1CheckBox.Name = "F1CheckBox"
        Me.F1CheckBox.Size = New System.Drawing.Size(298, 24)
        Me.F1CheckBox.TabIndex = 1
        Me.F1CheckBox.Text = "Dossiers"
        Me.F1CheckBox.UseVisualStyleBackColor = True
        '
        'Ventes
        '
        Me.Ventes.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ventes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ventes.Controls.Add(Me.v14)
        Me.Ventes.Controls.Add(Me.CheckBox3)
        Me.Ventes.Controls.Add(Me.V12CheckBox)
        Me.Ventes.Controls.Add(Me.V11CheckBox)
        Me.Ventes.Controls.Add(Me.V10CheckBox)
        Me.Ventes.Controls.Add(Me.V9CheckBox)
        Me.Ventes.Controls.Add(Me.V8CheckBox)
        Me.Ventes.Controls.Add(Me.V7CheckBox)
        Me.Ventes.Controls.Add(Me.V6CheckBox)
        Me.Ventes.Controls.Add(Me.V5CheckBox)
        Me.Ventes.Controls.Add(Me.V4CheckBox)
        Me.Ventes.Controls.Add(Me.V3CheckBox)
        Me.Ventes.Controls.Add(Me.V2CheckBox)
        Me.Ventes.Controls.Add(Me.V1CheckBox)
        Me.Ventes.Location = New System.Drawing.Point(4, 25)
        Me.Ventes.Name = "Ventes"
        Me.Ventes.Padding = New System.Windows.Forms.Padding(3)
        Me.Ventes.Size = New System.Drawing.Size(868, 223)
        Me.Ventes.TabIndex = 1
        Me.Ventes.Text = "      Ventes      "
        '
        'v14
        '
        Me.v14.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "v14", True))
        Me.v14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.v14.Location = New System.Drawing.Point(225, 156)
        Me.v14.Name = "v14"
        Me.v14.Size = New System.Drawing.Size(182, 24)
        Me.v14.TabIndex = 25
        Me.v14.Text = "Facture d'avoir"
        Me.v14.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "v13", True))
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBox3.Location = New System.Drawing.Point(656, 45)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(159, 24)
        Me.CheckBox3.TabIndex = 24
        Me.CheckBox3.Text = "Etat des Ventes/Zone"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'V12CheckBox
        '
        Me.V12CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "v12", True))
        Me.V12CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V12CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.V12CheckBox.Location = New System.Drawing.Point(430, 156)
        Me.V12CheckBox.Name = "V12CheckBox"
        Me.V12CheckBox.Size = New System.Drawing.Size(196, 24)
        Me.V12CheckBox.TabIndex = 23
        Me.V12CheckBox.Text = "Etat des Ventes/Wilaya"
        Me.V12CheckBox.UseVisualStyleBackColor = True
        '
        'V11CheckBox
        '
        Me.V11CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "v11", True))
        Me.V11CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V11CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.V11CheckBox.Location = New System.Drawing.Point(430, 119)
        Me.V11CheckBox.Name = "V11CheckBox"
        Me.V11CheckBox.Size = New System.Drawing.Size(186, 24)
        Me.V11CheckBox.TabIndex = 21
        Me.V11CheckBox.Text = "Etat des Ventes/Famille"
        Me.V11CheckBox.UseVisualStyleBackColor = True
        '
        'V10CheckBox
        '
        Me.V10CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "v10", True))
        Me.V10CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V10CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.V10CheckBox.Location = New System.Drawing.Point(430, 82)
        Me.V10CheckBox.Name = "V10CheckBox"
        Me.V10CheckBox.Size = New System.Drawing.Size(186, 24)
        Me.V10CheckBox.TabIndex = 19
        Me.V10CheckBox.Text = "Etat des Ventes/Produit"
        Me.V10CheckBox.UseVisualStyleBackColor = True
        '
        'V9CheckBox
        '
        Me.V9CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "v9", True))
        Me.V9CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V9CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.V9CheckBox.Location = New System.Drawing.Point(430, 45)
        Me.V9CheckBox.Name = "V9CheckBox"
        Me.V9CheckBox.Size = New System.Drawing.Size(186, 24)
        Me.V9CheckBox.TabIndex = 17
        Me.V9CheckBox.Text = "Etat des Ventes/Cient"
        Me.V9CheckBox.UseVisualStyleBackColor = True
        '
        'V8CheckBox
        '
        Me.V8CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "v8", True))
        Me.V8CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V8CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.V8CheckBox.Location = New System.Drawing.Point(656, 82)
        Me.V8CheckBox.Name = "V8CheckBox"
        Me.V8CheckBox.Size = New System.Drawing.Size(194, 24)
        Me.V8CheckBox.TabIndex = 15
        Me.V8CheckBox.Text = "Journal des Ventes"
        Me.V8CheckBox.UseVisualStyleBackColor = True
        '
        'V7CheckBox
        '
        Me.V7CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "v7", True))
        Me.V7CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V7CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.V7CheckBox.Location = New System.Drawing.Point(225, 119)
        Me.V7CheckBox.Name = "V7CheckBox"
        Me.V7CheckBox.Size = New System.Drawing.Size(182, 24)
        Me.V7CheckBox.TabIndex = 13
        Me.V7CheckBox.Text = "Facture de Route"
        Me.V7CheckBox.UseVisualStyleBackColor = True
        '
        'V6CheckBox
        '
        Me.V6CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "v6", True))
        Me.V6CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V6CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.V6CheckBox.Location = New System.Drawing.Point(225, 82)
        Me.V6CheckBox.Name = "V6CheckBox"
        Me.V6CheckBox.Size = New System.Drawing.Size(194, 24)
        Me.V6CheckBox.TabIndex = 11
        Me.V6CheckBox.Text = "Facture Proforma"
        Me.V6CheckBox.UseVisualStyleBackColor = True
        '
        'V5CheckBox
        '
        Me.V5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "v5", True))
        Me.V5CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V5CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.V5CheckBox.Location = New System.Drawing.Point(225, 45)
        Me.V5CheckBox.Name = "V5CheckBox"
        Me.V5CheckBox.Size = New System.Drawing.Size(171, 24)
        Me.V5CheckBox.TabIndex = 9
        Me.V5CheckBox.Text = "Retour Client"
        Me.V5CheckBox.UseVisualStyleBackColor = True
        '
        'V4CheckBox
        '
        Me.V4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "v4", True))
        Me.V4CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V4CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.V4CheckBox.Location = New System.Drawing.Point(22, 156)
        Me.V4CheckBox.Name = "V4CheckBox"
        Me.V4CheckBox.Size = New System.Drawing.Size(185, 24)
        Me.V4CheckBox.TabIndex = 7
        Me.V4CheckBox.Text = "Facture de Vente"
        Me.V4CheckBox.UseVisualStyleBackColor = True
        '
        'V3CheckBox
        '
        Me.V3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "v3", True))
        Me.V3CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V3CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.V3CheckBox.Location = New System.Drawing.Point(22, 119)
        Me.V3CheckBox.Name = "V3CheckBox"
        Me.V3CheckBox.Size = New System.Drawing.Size(195, 24)
        Me.V3CheckBox.TabIndex = 5
        Me.V3CheckBox.Text = "Vente au comptoir"
        Me.V3CheckBox.UseVisualStyleBackColor = True
        '
        'V2CheckBox
        '
        Me.V2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "v2", True))
        Me.V2CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V2CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.V2CheckBox.Location = New System.Drawing.Point(22, 82)
        Me.V2CheckBox.Name = "V2CheckBox"
        Me.V2CheckBox.Size = New System.Drawing.Size(185, 24)
        Me.V2CheckBox.TabIndex = 3
        Me.V2CheckBox.Text = "Bon de Livraison"
        Me.V2CheckBox.UseVisualStyleBackColor = True
        '
        'V1CheckBox
        '
        Me.V1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "v1", True))
        Me.V1CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V1CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.V1CheckBox.Location = New System.Drawing.Point(22, 45)
        Me.V1CheckBox.Name = "V1CheckBox"
        Me.V1CheckBox.Size = New System.Drawing.Size(172, 24)
        Me.V1CheckBox.TabIndex = 1
        Me.V1CheckBox.Text = "Commande Client"
        Me.V1CheckBox.UseVisualStyleBackColor = True
        '
        'achats
        '
        Me.achats.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.achats.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.achats.Controls.Add(Me.A8)
        Me.achats.Controls.Add(Me.A7CheckBox)
        Me.achats.Controls.Add(Me.A6CheckBox)
        Me.achats.Controls.Add(Me.A5CheckBox)
        Me.achats.Controls.Add(Me.A4CheckBox)
        Me.achats.Controls.Add(Me.A3CheckBox)
        Me.achats.Controls.Add(Me.A2CheckBox)
        Me.achats.Controls.Add(Me.A1CheckBox)
        Me.achats.Location = New System.Drawing.Point(4, 25)
        Me.achats.Name = "achats"
        Me.achats.Size = New System.Drawing.Size(868, 223)
        Me.achats.TabIndex = 2
        Me.achats.Text = "      Achats      "
        '
        'A8
        '
        Me.A8.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "A8", True))
        Me.A8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.A8.Location = New System.Drawing.Point(573, 115)
        Me.A8.Name = "A8"
        Me.A8.Size = New System.Drawing.Size(238, 24)
        Me.A8.TabIndex = 13
        Me.A8.Text = "Commande Fournisseur"
        Me.A8.UseVisualStyleBackColor = True
        '
        'A7CheckBox
        '
        Me.A7CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "A7", True))
        Me.A7CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A7CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.A7CheckBox.Location = New System.Drawing.Point(573, 49)
        Me.A7CheckBox.Name = "A7CheckBox"
        Me.A7CheckBox.Size = New System.Drawing.Size(238, 24)
        Me.A7CheckBox.TabIndex = 12
        Me.A7CheckBox.Text = "Demande Achat"
        Me.A7CheckBox.UseVisualStyleBackColor = True
        '
        'A6CheckBox
        '
        Me.A6CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "A6", True))
        Me.A6CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A6CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.A6CheckBox.Location = New System.Drawing.Point(344, 115)
        Me.A6CheckBox.Name = "A6CheckBox"
        Me.A6CheckBox.Size = New System.Drawing.Size(224, 24)
        Me.A6CheckBox.TabIndex = 11
        Me.A6CheckBox.Text = "Etat des Achats/Famille"
        Me.A6CheckBox.UseVisualStyleBackColor = True
        '
        'A5CheckBox
        '
        Me.A5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "A5", True))
        Me.A5CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A5CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.A5CheckBox.Location = New System.Drawing.Point(344, 181)
        Me.A5CheckBox.Name = "A5CheckBox"
        Me.A5CheckBox.Size = New System.Drawing.Size(238, 24)
        Me.A5CheckBox.TabIndex = 9
        Me.A5CheckBox.Text = "Etat des Achats/Fournisseur"
        Me.A5CheckBox.UseVisualStyleBackColor = True
        '
        'A4CheckBox
        '
        Me.A4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "A4", True))
        Me.A4CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A4CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.A4CheckBox.Location = New System.Drawing.Point(60, 181)
        Me.A4CheckBox.Name = "A4CheckBox"
        Me.A4CheckBox.Size = New System.Drawing.Size(212, 24)
        Me.A4CheckBox.TabIndex = 7
        Me.A4CheckBox.Text = "Etat des Achats/Produit"
        Me.A4CheckBox.UseVisualStyleBackColor = True
        '
        'A3CheckBox
        '
        Me.A3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "A3", True))
        Me.A3CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A3CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.A3CheckBox.Location = New System.Drawing.Point(344, 49)
        Me.A3CheckBox.Name = "A3CheckBox"
        Me.A3CheckBox.Size = New System.Drawing.Size(192, 24)
        Me.A3CheckBox.TabIndex = 5
        Me.A3CheckBox.Text = "Journal des Achats"
        Me.A3CheckBox.UseVisualStyleBackColor = True
        '
        'A2CheckBox
        '
        Me.A2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "A2", True))
        Me.A2CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A2CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.A2CheckBox.Location = New System.Drawing.Point(60, 115)
        Me.A2CheckBox.Name = "A2CheckBox"
        Me.A2CheckBox.Size = New System.Drawing.Size(174, 24)
        Me.A2CheckBox.TabIndex = 3
        Me.A2CheckBox.Text = "Retour Fournisseur"
        Me.A2CheckBox.UseVisualStyleBackColor = True
        '
        'A1CheckBox
        '
        Me.A1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "A1", True))
        Me.A1CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A1CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.A1CheckBox.Location = New System.Drawing.Point(60, 49)
        Me.A1CheckBox.Name = "A1CheckBox"
        Me.A1CheckBox.Size = New System.Drawing.Size(177, 24)
        Me.A1CheckBox.TabIndex = 1
        Me.A1CheckBox.Text = "Bon de Récéption"
        Me.A1CheckBox.UseVisualStyleBackColor = True
        '
        'donnee
        '
        Me.donnee.AutoScroll = True
        Me.donnee.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.donnee.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.donnee.Controls.Add(Me.D13CheckBox)
        Me.donnee.Controls.Add(Me.D12CheckBox)
        Me.donnee.Controls.Add(Me.D11CheckBox)
        Me.donnee.Controls.Add(Me.D9CheckBox)
        Me.donnee.Controls.Add(Me.D8CheckBox)
        Me.donnee.Controls.Add(Me.D7CheckBox)
        Me.donnee.Controls.Add(Me.D6CheckBox)
        Me.donnee.Controls.Add(Me.D5CheckBox)
        Me.donnee.Controls.Add(Me.D4CheckBox)
        Me.donnee.Controls.Add(Me.D3CheckBox)
        Me.donnee.Controls.Add(Me.D1CheckBox)
        Me.donnee.Location = New System.Drawing.Point(4, 25)
        Me.donnee.Name = "donnee"
        Me.donnee.Size = New System.Drawing.Size(868, 223)
        Me.donnee.TabIndex = 6
        Me.donnee.Text = "    Données    "
        '
        'D13CheckBox
        '
        Me.D13CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "D13", True))
        Me.D13CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D13CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.D13CheckBox.Location = New System.Drawing.Point(35, 86)
        Me.D13CheckBox.Name = "D13CheckBox"
        Me.D13CheckBox.Size = New System.Drawing.Size(166, 24)
        Me.D13CheckBox.TabIndex = 25
        Me.D13CheckBox.Text = "Zone de distribution"
        Me.D13CheckBox.UseVisualStyleBackColor = True
        '
        'D12CheckBox
        '
        Me.D12CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "D12", True))
        Me.D12CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D12CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.D12CheckBox.Location = New System.Drawing.Point(509, 131)
        Me.D12CheckBox.Name = "D12CheckBox"
        Me.D12CheckBox.Size = New System.Drawing.Size(174, 24)
        Me.D12CheckBox.TabIndex = 23
        Me.D12CheckBox.Text = "Wilaya"
        Me.D12CheckBox.UseVisualStyleBackColor = True
        '
        'D11CheckBox
        '
        Me.D11CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "D11", True))
        Me.D11CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D11CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.D11CheckBox.Location = New System.Drawing.Point(509, 86)
        Me.D11CheckBox.Name = "D11CheckBox"
        Me.D11CheckBox.Size = New System.Drawing.Size(174, 24)
        Me.D11CheckBox.TabIndex = 21
        Me.D11CheckBox.Text = "Imputations"
        Me.D11CheckBox.UseVisualStyleBackColor = True
        '
        'D9CheckBox
        '
        Me.D9CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "D9", True))
        Me.D9CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D9CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.D9CheckBox.Location = New System.Drawing.Point(509, 37)
        Me.D9CheckBox.Name = "D9CheckBox"
        Me.D9CheckBox.Size = New System.Drawing.Size(174, 24)
        Me.D9CheckBox.TabIndex = 17
        Me.D9CheckBox.Text = "Nature des Charges"
        Me.D9CheckBox.UseVisualStyleBackColor = True
        '
        'D8CheckBox
        '
        Me.D8CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "D8", True))
        Me.D8CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D8CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.D8CheckBox.Location = New System.Drawing.Point(269, 170)
        Me.D8CheckBox.Name = "D8CheckBox"
        Me.D8CheckBox.Size = New System.Drawing.Size(182, 24)
        Me.D8CheckBox.TabIndex = 15
        Me.D8CheckBox.Text = "Modes de Paiements"
        Me.D8CheckBox.UseVisualStyleBackColor = True
        '
        'D7CheckBox
        '
        Me.D7CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "D7", True))
        Me.D7CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D7CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.D7CheckBox.Location = New System.Drawing.Point(269, 125)
        Me.D7CheckBox.Name = "D7CheckBox"
        Me.D7CheckBox.Size = New System.Drawing.Size(197, 24)
        Me.D7CheckBox.TabIndex = 13
        Me.D7CheckBox.Text = "Unité de Mésure"
        Me.D7CheckBox.UseVisualStyleBackColor = True
        '
        'D6CheckBox
        '
        Me.D6CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "D6", True))
        Me.D6CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D6CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.D6CheckBox.Location = New System.Drawing.Point(269, 86)
        Me.D6CheckBox.Name = "D6CheckBox"
        Me.D6CheckBox.Size = New System.Drawing.Size(197, 24)
        Me.D6CheckBox.TabIndex = 11
        Me.D6CheckBox.Text = "Fournisseurs"
        Me.D6CheckBox.UseVisualStyleBackColor = True
        '
        'D5CheckBox
        '
        Me.D5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "D5", True))
        Me.D5CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D5CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.D5CheckBox.Location = New System.Drawing.Point(269, 37)
        Me.D5CheckBox.Name = "D5CheckBox"
        Me.D5CheckBox.Size = New System.Drawing.Size(197, 24)
        Me.D5CheckBox.TabIndex = 9
        Me.D5CheckBox.Text = "Catégories Clients"
        Me.D5CheckBox.UseVisualStyleBackColor = True
        '
        'D4CheckBox
        '
        Me.D4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "D4", True))
        Me.D4CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D4CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.D4CheckBox.Location = New System.Drawing.Point(35, 169)
        Me.D4CheckBox.Name = "D4CheckBox"
        Me.D4CheckBox.Size = New System.Drawing.Size(166, 24)
        Me.D4CheckBox.TabIndex = 7
        Me.D4CheckBox.Text = "Clients"
        Me.D4CheckBox.UseVisualStyleBackColor = True
        '
        'D3CheckBox
        '
        Me.D3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "D3", True))
        Me.D3CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D3CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.D3CheckBox.Location = New System.Drawing.Point(35, 125)
        Me.D3CheckBox.Name = "D3CheckBox"
        Me.D3CheckBox.Size = New System.Drawing.Size(146, 24)
        Me.D3CheckBox.TabIndex = 5
        Me.D3CheckBox.Text = "&Articles"
        Me.D3CheckBox.UseVisualStyleBackColor = True
        '
        'D1CheckBox
        '
        Me.D1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "D1", True))
        Me.D1CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D1CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.D1CheckBox.Location = New System.Drawing.Point(35, 37)
        Me.D1CheckBox.Name = "D1CheckBox"
        Me.D1CheckBox.Size = New System.Drawing.Size(166, 24)
        Me.D1CheckBox.TabIndex = 1
        Me.D1CheckBox.Text = "Famille Produit"
        Me.D1CheckBox.UseVisualStyleBackColor = True
        '
        'stock
        '
        Me.stock.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.stock.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stock.Controls.Add(Me.aaa)
        Me.stock.Controls.Add(Me.bbb)
        Me.stock.Controls.Add(Me.st8CheckBox)
        Me.stock.Controls.Add(Me.st11checkbox)
        Me.stock.Controls.Add(Me.E6CheckBox)
        Me.stock.Controls.Add(Me.E5CheckBox)
        Me.stock.Controls.Add(Me.E3CheckBox)
        Me.stock.Controls.Add(Me.E2CheckBox)
        Me.stock.Controls.Add(Me.E1CheckBox)
        Me.stock.Location = New System.Drawing.Point(4, 25)
        Me.stock.Name = "stock"
        Me.stock.Size = New System.Drawing.Size(868, 223)
        Me.stock.TabIndex = 3
        Me.stock.Text = "   Stocks   "
        '
        'aaa
        '
        Me.aaa.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "B_transfert", True))
        Me.aaa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aaa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.aaa.Location = New System.Drawing.Point(666, 117)
        Me.aaa.Name = "aaa"
        Me.aaa.Size = New System.Drawing.Size(194, 24)
        Me.aaa.TabIndex = 21
        Me.aaa.Text = "Bon de Transfert"
        Me.aaa.UseVisualStyleBackColor = True
        '
        'bbb
        '
        Me.bbb.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "B_avarie", True))
        Me.bbb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bbb.Location = New System.Drawing.Point(666, 174)
        Me.bbb.Name = "bbb"
        Me.bbb.Size = New System.Drawing.Size(194, 24)
        Me.bbb.TabIndex = 20
        Me.bbb.Text = "Bon d'Avarie de Stock"
        Me.bbb.UseVisualStyleBackColor = True
        '
        'st8CheckBox
        '
        Me.st8CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "ST8", True))
        Me.st8CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.st8CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.st8CheckBox.Location = New System.Drawing.Point(360, 174)
        Me.st8CheckBox.Name = "st8CheckBox"
        Me.st8CheckBox.Size = New System.Drawing.Size(241, 24)
        Me.st8CheckBox.TabIndex = 19
        Me.st8CheckBox.Text = "Bon de Régularisation de Stock"
        Me.st8CheckBox.UseVisualStyleBackColor = True
        '
        'st11checkbox
        '
        Me.st11checkbox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "ST11", True))
        Me.st11checkbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.st11checkbox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.st11checkbox.Location = New System.Drawing.Point(33, 174)
        Me.st11checkbox.Name = "st11checkbox"
        Me.st11checkbox.Size = New System.Drawing.Size(238, 24)
        Me.st11checkbox.TabIndex = 18
        Me.st11checkbox.Text = "Etat des mouvements de Stock"
        Me.st11checkbox.UseVisualStyleBackColor = True
        '
        'E6CheckBox
        '
        Me.E6CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "E4", True))
        Me.E6CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E6CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.E6CheckBox.Location = New System.Drawing.Point(359, 117)
        Me.E6CheckBox.Name = "E6CheckBox"
        Me.E6CheckBox.Size = New System.Drawing.Size(175, 24)
        Me.E6CheckBox.TabIndex = 11
        Me.E6CheckBox.Text = "Bon d'Entree"
        Me.E6CheckBox.UseVisualStyleBackColor = True
        '
        'E5CheckBox
        '
        Me.E5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "E5", True))
        Me.E5CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E5CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.E5CheckBox.Location = New System.Drawing.Point(666, 53)
        Me.E5CheckBox.Name = "E5CheckBox"
        Me.E5CheckBox.Size = New System.Drawing.Size(158, 24)
        Me.E5CheckBox.TabIndex = 9
        Me.E5CheckBox.Text = "Bon de Sortie"
        Me.E5CheckBox.UseVisualStyleBackColor = True
        '
        'E3CheckBox
        '
        Me.E3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "E3", True))
        Me.E3CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E3CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.E3CheckBox.Location = New System.Drawing.Point(360, 53)
        Me.E3CheckBox.Name = "E3CheckBox"
        Me.E3CheckBox.Size = New System.Drawing.Size(201, 24)
        Me.E3CheckBox.TabIndex = 5
        Me.E3CheckBox.Text = "Fiche de Stock"
        Me.E3CheckBox.UseVisualStyleBackColor = True
        '
        'E2CheckBox
        '
        Me.E2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "E2", True))
        Me.E2CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E2CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.E2CheckBox.Location = New System.Drawing.Point(33, 117)
        Me.E2CheckBox.Name = "E2CheckBox"
        Me.E2CheckBox.Size = New System.Drawing.Size(173, 24)
        Me.E2CheckBox.TabIndex = 3
        Me.E2CheckBox.Text = "Inventaire  Initial"
        Me.E2CheckBox.UseVisualStyleBackColor = True
        '
        'E1CheckBox
        '
        Me.E1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "E1", True))
        Me.E1CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.E1CheckBox.Location = New System.Drawing.Point(33, 53)
        Me.E1CheckBox.Name = "E1CheckBox"
        Me.E1CheckBox.Size = New System.Drawing.Size(173, 24)
        Me.E1CheckBox.TabIndex = 1
        Me.E1CheckBox.Text = "Etat de Stock"
        Me.E1CheckBox.UseVisualStyleBackColor = True
        '
        'tresorerie
        '
        Me.tresorerie.AutoScroll = True
        Me.tresorerie.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tresorerie.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tresorerie.Controls.Add(Me.CheckBox2)
        Me.tresorerie.Controls.Add(Me.T8CheckBox)
        Me.tresorerie.Controls.Add(Me.T7CheckBox)
        Me.tresorerie.Controls.Add(Me.T6CheckBox)
        Me.tresorerie.Controls.Add(Me.T5CheckBox)
        Me.tresorerie.Controls.Add(Me.T4CheckBox)
        Me.tresorerie.Controls.Add(Me.T3CheckBox)
        Me.tresorerie.Controls.Add(Me.T2CheckBox)
        Me.tresorerie.Controls.Add(Me.T1CheckBox)
        Me.tresorerie.Location = New System.Drawing.Point(4, 25)
        Me.tresorerie.Name = "tresorerie"
        Me.tresorerie.Size = New System.Drawing.Size(868, 223)
        Me.tresorerie.TabIndex = 4
        Me.tresorerie.Text = "   Trésorerie   "
        '
        'CheckBox2
        '
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "T9", True))
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBox2.Location = New System.Drawing.Point(542, 170)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(154, 24)
        Me.CheckBox2.TabIndex = 16
        Me.CheckBox2.Text = "Transfert de Fond"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'T8CheckBox
        '
        Me.T8CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "T8", True))
        Me.T8CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T8CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.T8CheckBox.Location = New System.Drawing.Point(542, 104)
        Me.T8CheckBox.Name = "T8CheckBox"
        Me.T8CheckBox.Size = New System.Drawing.Size(160, 24)
        Me.T8CheckBox.TabIndex = 15
        Me.T8CheckBox.Text = "Recette Journaliére"
        Me.T8CheckBox.UseVisualStyleBackColor = True
        '
        'T7CheckBox
        '
        Me.T7CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "T7", True))
        Me.T7CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T7CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.T7CheckBox.Location = New System.Drawing.Point(542, 38)
        Me.T7CheckBox.Name = "T7CheckBox"
        Me.T7CheckBox.Size = New System.Drawing.Size(244, 24)
        Me.T7CheckBox.TabIndex = 13
        Me.T7CheckBox.Text = "Liste Versements Fournisseurs"
        Me.T7CheckBox.UseVisualStyleBackColor = True
        '
        'T6CheckBox
        '
        Me.T6CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "T6", True))
        Me.T6CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T6CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.T6CheckBox.Location = New System.Drawing.Point(294, 170)
        Me.T6CheckBox.Name = "T6CheckBox"
        Me.T6CheckBox.Size = New System.Drawing.Size(200, 24)
        Me.T6CheckBox.TabIndex = 11
        Me.T6CheckBox.Text = "Liste Versements Clients"
        Me.T6CheckBox.UseVisualStyleBackColor = True
        '
        'T5CheckBox
        '
        Me.T5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "T5", True))
        Me.T5CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T5CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.T5CheckBox.Location = New System.Drawing.Point(294, 104)
        Me.T5CheckBox.Name = "T5CheckBox"
        Me.T5CheckBox.Size = New System.Drawing.Size(181, 24)
        Me.T5CheckBox.TabIndex = 9
        Me.T5CheckBox.Text = "Dépot Retrait Caisse"
        Me.T5CheckBox.UseVisualStyleBackColor = True
        '
        'T4CheckBox
        '
        Me.T4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "T4", True))
        Me.T4CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.T4CheckBox.Location = New System.Drawing.Point(294, 38)
        Me.T4CheckBox.Name = "T4CheckBox"
        Me.T4CheckBox.Size = New System.Drawing.Size(135, 24)
        Me.T4CheckBox.TabIndex = 7
        Me.T4CheckBox.Text = "Caisses d'Entreprise"
        Me.T4CheckBox.UseVisualStyleBackColor = True
        '
        'T3CheckBox
        '
        Me.T3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "T3", True))
        Me.T3CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T3CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.T3CheckBox.Location = New System.Drawing.Point(33, 170)
        Me.T3CheckBox.Name = "T3CheckBox"
        Me.T3CheckBox.Size = New System.Drawing.Size(237, 24)
        Me.T3CheckBox.TabIndex = 5
        Me.T3CheckBox.Text = "Dépenses"
        Me.T3CheckBox.UseVisualStyleBackColor = True
        '
        'T2CheckBox
        '
        Me.T2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "T2", True))
        Me.T2CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T2CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.T2CheckBox.Location = New System.Drawing.Point(33, 104)
        Me.T2CheckBox.Name = "T2CheckBox"
        Me.T2CheckBox.Size = New System.Drawing.Size(169, 24)
        Me.T2CheckBox.TabIndex = 3
        Me.T2CheckBox.Text = "Etat des Dettes"
        Me.T2CheckBox.UseVisualStyleBackColor = True
        '
        'T1CheckBox
        '
        Me.T1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "T1", True))
        Me.T1CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.T1CheckBox.Location = New System.Drawing.Point(33, 38)
        Me.T1CheckBox.Name = "T1CheckBox"
        Me.T1CheckBox.Size = New System.Drawing.Size(169, 24)
        Me.T1CheckBox.TabIndex = 1
        Me.T1CheckBox.Text = "Etat des Créances"
        Me.T1CheckBox.UseVisualStyleBackColor = True
        '
        'statistiques
        '
        Me.statistiques.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.statistiques.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.statistiques.Controls.Add(Me.ccc)
        Me.statistiques.Controls.Add(Me.st10checkbox)
        Me.statistiques.Controls.Add(Me.st9checkbox)
        Me.statistiques.Controls.Add(Me.ST7CheckBox)
        Me.statistiques.Controls.Add(Me.ST6CheckBox)
        Me.statistiques.Controls.Add(Me.ST5CheckBox)
        Me.statistiques.Controls.Add(Me.ST4CheckBox)
        Me.statistiques.Controls.Add(Me.ST3CheckBox)
        Me.statistiques.Controls.Add(Me.ST2CheckBox)
        Me.statistiques.Controls.Add(Me.ST1CheckBox)
        Me.statistiques.Location = New System.Drawing.Point(4, 25)
        Me.statistiques.Name = "statistiques"
        Me.statistiques.Size = New System.Drawing.Size(868, 223)
        Me.statistiques.TabIndex = 7
        Me.statistiques.Text = "    Statistiques     "
        '
        'ccc
        '
        Me.ccc.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "Etat_timbre_Timbre", True))
        Me.ccc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccc.ForeColor = System.Drawing.Color.Red
        Me.ccc.Location = New System.Drawing.Point(560, 119)
        Me.ccc.Name = "ccc"
        Me.ccc.Size = New System.Drawing.Size(289, 24)
        Me.ccc.TabIndex = 16
        Me.ccc.Text = "Etat Timbre Fiscal"
        Me.ccc.UseVisualStyleBackColor = True
        '
        'st10checkbox
        '
        Me.st10checkbox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "ST10", True))
        Me.st10checkbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.st10checkbox.ForeColor = System.Drawing.Color.Red
        Me.st10checkbox.Location = New System.Drawing.Point(560, 73)
        Me.st10checkbox.Name = "st10checkbox"
        Me.st10checkbox.Size = New System.Drawing.Size(182, 24)
        Me.st10checkbox.TabIndex = 15
        Me.st10checkbox.Text = "Déclaration G-50"
        Me.st10checkbox.UseVisualStyleBackColor = True
        '
        'st9checkbox
        '
        Me.st9checkbox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "ST9", True))
        Me.st9checkbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.st9checkbox.ForeColor = System.Drawing.Color.Red
        Me.st9checkbox.Location = New System.Drawing.Point(560, 27)
        Me.st9checkbox.Name = "st9checkbox"
        Me.st9checkbox.Size = New System.Drawing.Size(182, 24)
        Me.st9checkbox.TabIndex = 14
        Me.st9checkbox.Text = "Etat des clients 104"
        Me.st9checkbox.UseVisualStyleBackColor = True
        '
        'ST7CheckBox
        '
        Me.ST7CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "ST7", True))
        Me.ST7CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ST7CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ST7CheckBox.Location = New System.Drawing.Point(35, 166)
        Me.ST7CheckBox.Name = "ST7CheckBox"
        Me.ST7CheckBox.Size = New System.Drawing.Size(182, 24)
        Me.ST7CheckBox.TabIndex = 13
        Me.ST7CheckBox.Text = "Etat des Achats/Produit"
        Me.ST7CheckBox.UseVisualStyleBackColor = True
        '
        'ST6CheckBox
        '
        Me.ST6CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "ST6", True))
        Me.ST6CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ST6CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ST6CheckBox.Location = New System.Drawing.Point(234, 119)
        Me.ST6CheckBox.Name = "ST6CheckBox"
        Me.ST6CheckBox.Size = New System.Drawing.Size(198, 24)
        Me.ST6CheckBox.TabIndex = 11
        Me.ST6CheckBox.Text = "Etat des Achats/Fournisseur"
        Me.ST6CheckBox.UseVisualStyleBackColor = True
        '
        'ST5CheckBox
        '
        Me.ST5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "ST5", True))
        Me.ST5CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ST5CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ST5CheckBox.Location = New System.Drawing.Point(234, 73)
        Me.ST5CheckBox.Name = "ST5CheckBox"
        Me.ST5CheckBox.Size = New System.Drawing.Size(198, 24)
        Me.ST5CheckBox.TabIndex = 9
        Me.ST5CheckBox.Text = "Etat des Ventes/Zone"
        Me.ST5CheckBox.UseVisualStyleBackColor = True
        '
        'ST4CheckBox
        '
        Me.ST4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "ST4", True))
        Me.ST4CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ST4CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ST4CheckBox.Location = New System.Drawing.Point(234, 27)
        Me.ST4CheckBox.Name = "ST4CheckBox"
        Me.ST4CheckBox.Size = New System.Drawing.Size(198, 24)
        Me.ST4CheckBox.TabIndex = 7
        Me.ST4CheckBox.Text = "Etat des Ventes/Wilaya"
        Me.ST4CheckBox.UseVisualStyleBackColor = True
        '
        'ST3CheckBox
        '
        Me.ST3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "ST3", True))
        Me.ST3CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ST3CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ST3CheckBox.Location = New System.Drawing.Point(35, 119)
        Me.ST3CheckBox.Name = "ST3CheckBox"
        Me.ST3CheckBox.Size = New System.Drawing.Size(215, 24)
        Me.ST3CheckBox.TabIndex = 5
        Me.ST3CheckBox.Text = "Etat des Ventes/Famille"
        Me.ST3CheckBox.UseVisualStyleBackColor = True
        '
        'ST2CheckBox
        '
        Me.ST2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "ST2", True))
        Me.ST2CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ST2CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ST2CheckBox.Location = New System.Drawing.Point(35, 73)
        Me.ST2CheckBox.Name = "ST2CheckBox"
        Me.ST2CheckBox.Size = New System.Drawing.Size(213, 24)
        Me.ST2CheckBox.TabIndex = 3
        Me.ST2CheckBox.Text = "Etat des Ventes/Produit"
        Me.ST2CheckBox.UseVisualStyleBackColor = True
        '
        'ST1CheckBox
        '
        Me.ST1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UtilisateurBindingSource, "ST1", True))
        Me.ST1CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ST1CheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ST1CheckBox.Location = New System.Drawing.Point(35, 27)
        Me.ST1CheckBox.Name = "ST1CheckBox"
        Me.ST1CheckBox.Size = New System.Drawing.Size(220, 24)
        Me.ST1CheckBox.TabIndex = 1
        Me.ST1CheckBox.Text = "Etat des Ventes/Client"
        Me.ST1CheckBox.UseVisualStyleBackColor = True
        '
        'RechTextBox
        '
        Me.RechTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RechTextBox.Location = New System.Drawing.Point(186, 18)
        Me.RechTextBox.Name = "RechTextBox"
        Me.RechTextBox.Size = New System.Drawing.Size(409, 23)
        Me.RechTextBox.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(25, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(139, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Rech./Utilisateur :"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ok_Button, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(676, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(200, 58)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'cancel_Button
        '
        Me.cancel_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cancel_Button.Image = CType(resources.GetObject("cancel_Button.Image"), System.Drawing.Image)
        Me.cancel_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cancel_Button.Location = New System.Drawing.Point(104, 6)
        Me.cancel_Button.Name = "cancel_Button"
        Me.cancel_Button.Size = New System.Drawing.Size(90, 46)
        Me.cancel_Button.TabIndex = 1
        Me.cancel_Button.Text = "&Fermer"
        Me.cancel_Button.UseVisualStyleBackColor = True
        '
        'ok_Button
        '
        Me.ok_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ok_Button.Image = CType(resources.GetObject("ok_Button.Image"), System.Drawing.Image)
        Me.ok_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ok_Button.Location = New System.Drawing.Point(6, 6)
        Me.ok_Button.Name = "ok_Button"
        Me.ok_Button.Size = New System.Drawing.Size(89, 46)
        Me.ok_Button.TabIndex = 0
        Me.ok_Button.Text = "&OK"
        Me.ok_Button.UseVisualStyleBackColor = True
        '
        'UtilisateurTableAdapter
        '
        Me.UtilisateurTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.famille_produitTableAdapter = Nothing
        Me.TableAdapterManager.fournisseurTableAdapter = Nothing
        Me.TableAdapterManager.ImputationTableAdapter = Nothing
        Me.TableAdapterManager.magasinsTableAdapter = Nothing
        Me.TableAdapterManager.Mode_facturationTableAdapter = Nothing
        Me.TableAdapterManager.mode_pmtTableAdapter = Nothing
        Me.TableAdapterManager.Mouvements_DetailTableAdapter = Nothing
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
        Me.TableAdapterManager.utilisateurTableAdapter = Me.UtilisateurTableAdapter
        Me.TableAdapterManager.wilayaTableAdapter = Nothing
        Me.TableAdapterManager.ZoneTableAdapter = Nothing
        '
        'DataSet_tiers
        '
        Me.DataSet_tiers.DataSetName = "DataSet_tiers"
        Me.DataSet_tiers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.Connection = Nothing
        Me.TableAdapterManager1.Liste_fournisseursTableAdapter = Nothing
        Me.TableAdapterManager1.MouvementsTableAdapter = Nothing
        Me.TableAdapterManager1.Un_clientTableAdapter = Nothing
        Me.TableAdapterManager1.un_fournisseurTableAdapter = Nothing
        Me.TableAdapterManager1.UN_produitTableAdapter = Nothing
        Me.TableAdapterManager1.un_utilisateurTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = IxroRa.DataSet_tiersTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Utilisateur_Form
        '
        Me.AcceptButton = Me.ok_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(880, 553)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ClientBindingNavigator)
        Me.Name = "Utilisateur_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Utilisateurs"
        CType(Me.ClientBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientBindingNavigator.ResumeLayout(False)
        Me.ClientBindingNavigator.PerformLayout()
        CType(Me.UtilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.barre_outils.ResumeLayout(False)
        Me.Fichier.ResumeLayout(False)
        Me.Ventes.ResumeLayout(False)
        Me.achats.ResumeLayout(False)
        Me.donnee.ResumeLayout(False)
        Me.stock.ResumeLayout(False)
        Me.tresorerie.ResumeLayout(False)
        Me.statistiques.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
