<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fournisseur_Form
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
        Dim Idf_four_Label As System.Windows.Forms.Label
        Dim Nom_fourLabel As System.Windows.Forms.Label
        Dim Adresse_fourLabel As System.Windows.Forms.Label
        Dim Tel_fourLabel As System.Windows.Forms.Label
        Dim Fax_fourLabel As System.Windows.Forms.Label
        Dim Email_fourLabel As System.Windows.Forms.Label
        Dim Contact_fourLabel As System.Windows.Forms.Label
        Dim Activite_fourLabel As System.Windows.Forms.Label
        Dim Banque_fourLabel As System.Windows.Forms.Label
        Dim Compte_fourLabel As System.Windows.Forms.Label
        Dim Registre_fourLabel As System.Windows.Forms.Label
        Dim Mf_fourLabel As System.Windows.Forms.Label
        Dim Ai_fourLabel As System.Windows.Forms.Label
        Dim Idf_payLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fournisseur_Form))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ClientBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.FournisseurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.imp_liste_fournisseurs_button = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.tabcontrol = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ClientDataGridView = New System.Windows.Forms.DataGridView()
        Me.IdffourDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomfourDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelfourDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaxfourDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmailfourDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Code_FourTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ModefacturationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Nom_fourTextBox = New System.Windows.Forms.TextBox()
        Me.Adresse_fourTextBox = New System.Windows.Forms.TextBox()
        Me.Tel_fourTextBox = New System.Windows.Forms.TextBox()
        Me.Fax_fourTextBox = New System.Windows.Forms.TextBox()
        Me.Email_fourTextBox = New System.Windows.Forms.TextBox()
        Me.Contact_fourTextBox = New System.Windows.Forms.TextBox()
        Me.Activite_fourTextBox = New System.Windows.Forms.TextBox()
        Me.Banque_fourTextBox = New System.Windows.Forms.TextBox()
        Me.Compte_fourTextBox = New System.Windows.Forms.TextBox()
        Me.Registre_fourTextBox = New System.Windows.Forms.TextBox()
        Me.Mf_fourTextBox = New System.Windows.Forms.TextBox()
        Me.Ai_fourTextBox = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.cancel_Button = New System.Windows.Forms.Button()
        Me.ok_Button = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FournisseurTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.fournisseurTableAdapter()
        Me.TableAdapterManager = New IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Mode_facturationTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.Mode_facturationTableAdapter()
        Me.DataSet_tiers = New IxroRa.DataSet_tiers()
        Me.Super_code_FourBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Super_code_FourTableAdapter = New IxroRa.DataSet_tiersTableAdapters.super_code_FourTableAdapter()
        Me.TableAdapterManager1 = New IxroRa.DataSet_tiersTableAdapters.TableAdapterManager()
        Me.PreferencesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PreferencesTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter()
        Idf_four_Label = New System.Windows.Forms.Label()
        Nom_fourLabel = New System.Windows.Forms.Label()
        Adresse_fourLabel = New System.Windows.Forms.Label()
        Tel_fourLabel = New System.Windows.Forms.Label()
        Fax_fourLabel = New System.Windows.Forms.Label()
        Email_fourLabel = New System.Windows.Forms.Label()
        Contact_fourLabel = New System.Windows.Forms.Label()
        Activite_fourLabel = New System.Windows.Forms.Label()
        Banque_fourLabel = New System.Windows.Forms.Label()
        Compte_fourLabel = New System.Windows.Forms.Label()
        Registre_fourLabel = New System.Windows.Forms.Label()
        Mf_fourLabel = New System.Windows.Forms.Label()
        Ai_fourLabel = New System.Windows.Forms.Label()
        Idf_payLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.ClientBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientBindingNavigator.SuspendLayout()
        CType(Me.FournisseurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.tabcontrol.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.ClientDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.ModefacturationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Super_code_FourBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PreferencesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Idf_four_Label
        '
        Idf_four_Label.AutoSize = True
        Idf_four_Label.Location = New System.Drawing.Point(15, 28)
        Idf_four_Label.Name = "Idf_fourLabel"
        Idf_four_Label.Size = New System.Drawing.Size(65, 13)
        Idf_four_Label.TabIndex = 0
        Idf_four_Label.Text = "Code Four. :"
        '
        'Nom_fourLabel
        '
        Nom_fourLabel.AutoSize = True
        Nom_fourLabel.Location = New System.Drawing.Point(15, 61)
        Nom_fourLabel.Name = "Nom_fourLabel"
        Nom_fourLabel.Size = New System.Drawing.Size(76, 13)
        Nom_fourLabel.TabIndex = 2
        Nom_fourLabel.Text = "Raison social :"
        '
        'Adresse_fourLabel
        '
        Adresse_fourLabel.AutoSize = True
        Adresse_fourLabel.Location = New System.Drawing.Point(15, 94)
        Adresse_fourLabel.Name = "Adresse_fourLabel"
        Adresse_fourLabel.Size = New System.Drawing.Size(51, 13)
        Adresse_fourLabel.TabIndex = 4
        Adresse_fourLabel.Text = "Adresse :"
        '
        'Tel_fourLabel
        '
        Tel_fourLabel.AutoSize = True
        Tel_fourLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tel_fourLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Tel_fourLabel.Location = New System.Drawing.Point(15, 284)
        Tel_fourLabel.Name = "Tel_fourLabel"
        Tel_fourLabel.Size = New System.Drawing.Size(63, 13)
        Tel_fourLabel.TabIndex = 6
        Tel_fourLabel.Text = "Tel/Mob :"
        '
        'Fax_fourLabel
        '
        Fax_fourLabel.AutoSize = True
        Fax_fourLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Fax_fourLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Fax_fourLabel.Location = New System.Drawing.Point(300, 284)
        Fax_fourLabel.Name = "Fax_fourLabel"
        Fax_fourLabel.Size = New System.Drawing.Size(35, 13)
        Fax_fourLabel.TabIndex = 8
        Fax_fourLabel.Text = "Fax :"
        '
        'Email_fourLabel
        '
        Email_fourLabel.AutoSize = True
        Email_fourLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Email_fourLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Email_fourLabel.Location = New System.Drawing.Point(528, 284)
        Email_fourLabel.Name = "Email_fourLabel"
        Email_fourLabel.Size = New System.Drawing.Size(49, 13)
        Email_fourLabel.TabIndex = 10
        Email_fourLabel.Text = "E-mail :"
        '
        'Contact_fourLabel
        '
        Contact_fourLabel.AutoSize = True
        Contact_fourLabel.Location = New System.Drawing.Point(15, 160)
        Contact_fourLabel.Name = "Contact_fourLabel"
        Contact_fourLabel.Size = New System.Drawing.Size(50, 13)
        Contact_fourLabel.TabIndex = 12
        Contact_fourLabel.Text = "Contact :"
        '
        'Activite_fourLabel
        '
        Activite_fourLabel.AutoSize = True
        Activite_fourLabel.Location = New System.Drawing.Point(15, 127)
        Activite_fourLabel.Name = "Activite_fourLabel"
        Activite_fourLabel.Size = New System.Drawing.Size(48, 13)
        Activite_fourLabel.TabIndex = 14
        Activite_fourLabel.Text = "Activité :"
        '
        'Banque_fourLabel
        '
        Banque_fourLabel.AutoSize = True
        Banque_fourLabel.Location = New System.Drawing.Point(15, 193)
        Banque_fourLabel.Name = "Banque_fourLabel"
        Banque_fourLabel.Size = New System.Drawing.Size(50, 13)
        Banque_fourLabel.TabIndex = 16
        Banque_fourLabel.Text = "Banque :"
        '
        'Compte_fourLabel
        '
        Compte_fourLabel.AutoSize = True
        Compte_fourLabel.Location = New System.Drawing.Point(391, 193)
        Compte_fourLabel.Name = "Compte_fourLabel"
        Compte_fourLabel.Size = New System.Drawing.Size(49, 13)
        Compte_fourLabel.TabIndex = 18
        Compte_fourLabel.Text = "Compte :"
        '
        'Registre_fourLabel
        '
        Registre_fourLabel.AutoSize = True
        Registre_fourLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Registre_fourLabel.ForeColor = System.Drawing.Color.Red
        Registre_fourLabel.Location = New System.Drawing.Point(15, 337)
        Registre_fourLabel.Name = "Registre_fourLabel"
        Registre_fourLabel.Size = New System.Drawing.Size(44, 13)
        Registre_fourLabel.TabIndex = 20
        Registre_fourLabel.Text = "R. C. :"
        Me.ToolTip1.SetToolTip(Registre_fourLabel, "N° de registre commercial")
        '
        'Mf_fourLabel
        '
        Mf_fourLabel.AutoSize = True
        Mf_fourLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Mf_fourLabel.ForeColor = System.Drawing.Color.Red
        Mf_fourLabel.Location = New System.Drawing.Point(15, 376)
        Mf_fourLabel.Name = "Mf_fourLabel"
        Mf_fourLabel.Size = New System.Drawing.Size(35, 13)
        Mf_fourLabel.TabIndex = 22
        Mf_fourLabel.Text = "NIF :"
        Me.ToolTip1.SetToolTip(Mf_fourLabel, "N° de matricule Fiscal")
        '
        'Ai_fourLabel
        '
        Ai_fourLabel.AutoSize = True
        Ai_fourLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Ai_fourLabel.ForeColor = System.Drawing.Color.Red
        Ai_fourLabel.Location = New System.Drawing.Point(401, 337)
        Ai_fourLabel.Name = "Ai_fourLabel"
        Ai_fourLabel.Size = New System.Drawing.Size(53, 13)
        Ai_fourLabel.TabIndex = 24
        Ai_fourLabel.Text = "N° Art. :"
        Me.ToolTip1.SetToolTip(Ai_fourLabel, "N° d'article des impositions")
        '
        'Idf_payLabel
        '
        Idf_payLabel.AutoSize = True
        Idf_payLabel.Location = New System.Drawing.Point(15, 233)
        Idf_payLabel.Name = "Idf_payLabel"
        Idf_payLabel.Size = New System.Drawing.Size(67, 13)
        Idf_payLabel.TabIndex = 26
        Idf_payLabel.Text = "Mode Fact. :"
        Me.ToolTip1.SetToolTip(Idf_payLabel, "Mode de Facturation")
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.Color.Red
        Label2.Location = New System.Drawing.Point(401, 376)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(36, 13)
        Label2.TabIndex = 30
        Label2.Text = "NIS :"
        Me.ToolTip1.SetToolTip(Label2, "N° de matricule Fiscal")
        '
        'ClientBindingNavigator
        '
        Me.ClientBindingNavigator.AddNewItem = Nothing
        Me.ClientBindingNavigator.BindingSource = Me.FournisseurBindingSource
        Me.ClientBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ClientBindingNavigator.DeleteItem = Nothing
        Me.ClientBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.Nouveau_btn, Me.ToolStripSeparator1, Me.supprimer_btn, Me.ToolStripSeparator2, Me.enregistrer_btn, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripSeparator6, Me.imp_liste_fournisseurs_button, Me.ToolStripSeparator4, Me.ToolStripButton2})
        Me.ClientBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ClientBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ClientBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ClientBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ClientBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ClientBindingNavigator.Name = "ClientBindingNavigator"
        Me.ClientBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ClientBindingNavigator.Size = New System.Drawing.Size(793, 38)
        Me.ClientBindingNavigator.TabIndex = 3
        Me.ClientBindingNavigator.Text = "BindingNavigator1"
        '
        'FournisseurBindingSource
        '
        Me.FournisseurBindingSource.DataMember = "fournisseur"
        Me.FournisseurBindingSource.DataSource = Me.Renvora2017DataSet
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
        Me.enregistrer_btn.Size = New System.Drawing.Size(58, 35)
        Me.enregistrer_btn.Text = "  &Valider  "
        Me.enregistrer_btn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.enregistrer_btn.ToolTipText = "Enregistrer Client"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(102, 35)
        Me.ToolStripButton1.Text = "Envoyer Message"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton1.ToolTipText = "Envoyer Message vers un client"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 38)
        '
        'imp_liste_fournisseurs_button
        '
        Me.imp_liste_fournisseurs_button.Image = CType(resources.GetObject("imp_liste_fournisseurs_button.Image"), System.Drawing.Image)
        Me.imp_liste_fournisseurs_button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.imp_liste_fournisseurs_button.Name = "imp_liste_fournisseurs_button"
        Me.imp_liste_fournisseurs_button.Size = New System.Drawing.Size(125, 35)
        Me.imp_liste_fournisseurs_button.Text = "Liste des Fournisseurs"
        Me.imp_liste_fournisseurs_button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.imp_liste_fournisseurs_button.ToolTipText = "Imprimer la Liste des Locataires"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 38)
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.tabcontrol)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TextBox1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Size = New System.Drawing.Size(793, 523)
        Me.SplitContainer1.SplitterDistance = 462
        Me.SplitContainer1.TabIndex = 4
        '
        'tabcontrol
        '
        Me.tabcontrol.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tabcontrol.Controls.Add(Me.TabPage1)
        Me.tabcontrol.Controls.Add(Me.TabPage2)
        Me.tabcontrol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabcontrol.Location = New System.Drawing.Point(0, 0)
        Me.tabcontrol.Name = "tabcontrol"
        Me.tabcontrol.SelectedIndex = 0
        Me.tabcontrol.Size = New System.Drawing.Size(789, 458)
        Me.tabcontrol.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.ClientDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(781, 429)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "      Vue Liste     "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ClientDataGridView
        '
        Me.ClientDataGridView.AllowUserToAddRows = False
        Me.ClientDataGridView.AllowUserToDeleteRows = False
        Me.ClientDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ClientDataGridView.AutoGenerateColumns = False
        Me.ClientDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ClientDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ClientDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdffourDataGridViewTextBoxColumn, Me.NomfourDataGridViewTextBoxColumn, Me.TelfourDataGridViewTextBoxColumn, Me.FaxfourDataGridViewTextBoxColumn, Me.EmailfourDataGridViewTextBoxColumn})
        Me.ClientDataGridView.DataSource = Me.FournisseurBindingSource
        Me.ClientDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.ClientDataGridView.Name = "ClientDataGridView"
        Me.ClientDataGridView.ReadOnly = True
        Me.ClientDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ClientDataGridView.Size = New System.Drawing.Size(771, 419)
        Me.ClientDataGridView.TabIndex = 0
        '
        'IdffourDataGridViewTextBoxColumn
        '
        Me.IdffourDataGridViewTextBoxColumn.DataPropertyName = "code_Four"
        Me.IdffourDataGridViewTextBoxColumn.HeaderText = "Code Four."
        Me.IdffourDataGridViewTextBoxColumn.Name = "IdffourDataGridViewTextBoxColumn"
        Me.IdffourDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdffourDataGridViewTextBoxColumn.ToolTipText = "Le code de Fournisseur"
        Me.IdffourDataGridViewTextBoxColumn.Width = 84
        '
        'NomfourDataGridViewTextBoxColumn
        '
        Me.NomfourDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NomfourDataGridViewTextBoxColumn.DataPropertyName = "nom_four"
        Me.NomfourDataGridViewTextBoxColumn.HeaderText = "Nom ou Raison Social"
        Me.NomfourDataGridViewTextBoxColumn.Name = "NomfourDataGridViewTextBoxColumn"
        Me.NomfourDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TelfourDataGridViewTextBoxColumn
        '
        Me.TelfourDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.TelfourDataGridViewTextBoxColumn.DataPropertyName = "tel_four"
        Me.TelfourDataGridViewTextBoxColumn.HeaderText = "Tél"
        Me.TelfourDataGridViewTextBoxColumn.Name = "TelfourDataGridViewTextBoxColumn"
        Me.TelfourDataGridViewTextBoxColumn.ReadOnly = True
        Me.TelfourDataGridViewTextBoxColumn.Width = 47
        '
        'FaxfourDataGridViewTextBoxColumn
        '
        Me.FaxfourDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.FaxfourDataGridViewTextBoxColumn.DataPropertyName = "fax_four"
        Me.FaxfourDataGridViewTextBoxColumn.HeaderText = "Fax"
        Me.FaxfourDataGridViewTextBoxColumn.Name = "FaxfourDataGridViewTextBoxColumn"
        Me.FaxfourDataGridViewTextBoxColumn.ReadOnly = True
        Me.FaxfourDataGridViewTextBoxColumn.Width = 49
        '
        'EmailfourDataGridViewTextBoxColumn
        '
        Me.EmailfourDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.EmailfourDataGridViewTextBoxColumn.DataPropertyName = "email_four"
        Me.EmailfourDataGridViewTextBoxColumn.HeaderText = "E-mail"
        Me.EmailfourDataGridViewTextBoxColumn.Name = "EmailfourDataGridViewTextBoxColumn"
        Me.EmailfourDataGridViewTextBoxColumn.ReadOnly = True
        Me.EmailfourDataGridViewTextBoxColumn.Width = 60
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Label2)
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Controls.Add(Me.Code_FourTextBox)
        Me.TabPage2.Controls.Add(Me.ComboBox1)
        Me.TabPage2.Controls.Add(Idf_four_Label)
        Me.TabPage2.Controls.Add(Nom_fourLabel)
        Me.TabPage2.Controls.Add(Me.Nom_fourTextBox)
        Me.TabPage2.Controls.Add(Adresse_fourLabel)
        Me.TabPage2.Controls.Add(Me.Adresse_fourTextBox)
        Me.TabPage2.Controls.Add(Tel_fourLabel)
        Me.TabPage2.Controls.Add(Me.Tel_fourTextBox)
        Me.TabPage2.Controls.Add(Fax_fourLabel)
        Me.TabPage2.Controls.Add(Me.Fax_fourTextBox)
        Me.TabPage2.Controls.Add(Email_fourLabel)
        Me.TabPage2.Controls.Add(Me.Email_fourTextBox)
        Me.TabPage2.Controls.Add(Contact_fourLabel)
        Me.TabPage2.Controls.Add(Me.Contact_fourTextBox)
        Me.TabPage2.Controls.Add(Activite_fourLabel)
        Me.TabPage2.Controls.Add(Me.Activite_fourTextBox)
        Me.TabPage2.Controls.Add(Banque_fourLabel)
        Me.TabPage2.Controls.Add(Me.Banque_fourTextBox)
        Me.TabPage2.Controls.Add(Compte_fourLabel)
        Me.TabPage2.Controls.Add(Me.Compte_fourTextBox)
        Me.TabPage2.Controls.Add(Registre_fourLabel)
        Me.TabPage2.Controls.Add(Me.Registre_fourTextBox)
        Me.TabPage2.Controls.Add(Mf_fourLabel)
        Me.TabPage2.Controls.Add(Me.Mf_fourTextBox)
        Me.TabPage2.Controls.Add(Ai_fourLabel)
        Me.TabPage2.Controls.Add(Me.Ai_fourTextBox)
        Me.TabPage2.Controls.Add(Idf_payLabel)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(781, 429)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = " Ajouter/Modifier "
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FournisseurBindingSource, "Nis", True))
        Me.TextBox2.Location = New System.Drawing.Point(489, 373)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(267, 20)
        Me.TextBox2.TabIndex = 13
        '
        'Code_FourTextBox
        '
        Me.Code_FourTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FournisseurBindingSource, "code_Four", True))
        Me.Code_FourTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Code_FourTextBox.Location = New System.Drawing.Point(101, 25)
        Me.Code_FourTextBox.Name = "Code_FourTextBox"
        Me.Code_FourTextBox.Size = New System.Drawing.Size(160, 20)
        Me.Code_FourTextBox.TabIndex = 28
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.BackColor = System.Drawing.Color.White
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.FournisseurBindingSource, "idf_pay", True))
        Me.ComboBox1.DataSource = Me.ModefacturationBindingSource
        Me.ComboBox1.DisplayMember = "lib_mf"
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(101, 230)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(267, 21)
        Me.ComboBox1.TabIndex = 6
        Me.ComboBox1.ValueMember = "code_mf"
        '
        'ModefacturationBindingSource
        '
        Me.ModefacturationBindingSource.DataMember = "Mode_facturation"
        Me.ModefacturationBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Nom_fourTextBox
        '
        Me.Nom_fourTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Nom_fourTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FournisseurBindingSource, "nom_four", True))
        Me.Nom_fourTextBox.Location = New System.Drawing.Point(101, 58)
        Me.Nom_fourTextBox.Name = "Nom_fourTextBox"
        Me.Nom_fourTextBox.Size = New System.Drawing.Size(655, 20)
        Me.Nom_fourTextBox.TabIndex = 0
        '
        'Adresse_fourTextBox
        '
        Me.Adresse_fourTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Adresse_fourTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FournisseurBindingSource, "adresse_four", True))
        Me.Adresse_fourTextBox.Location = New System.Drawing.Point(101, 91)
        Me.Adresse_fourTextBox.Name = "Adresse_fourTextBox"
        Me.Adresse_fourTextBox.Size = New System.Drawing.Size(655, 20)
        Me.Adresse_fourTextBox.TabIndex = 1
        '
        'Tel_fourTextBox
        '
        Me.Tel_fourTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FournisseurBindingSource, "tel_four", True))
        Me.Tel_fourTextBox.Location = New System.Drawing.Point(101, 281)
        Me.Tel_fourTextBox.Name = "Tel_fourTextBox"
        Me.Tel_fourTextBox.Size = New System.Drawing.Size(177, 20)
        Me.Tel_fourTextBox.TabIndex = 7
        '
        'Fax_fourTextBox
        '
        Me.Fax_fourTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FournisseurBindingSource, "fax_four", True))
        Me.Fax_fourTextBox.Location = New System.Drawing.Point(348, 281)
        Me.Fax_fourTextBox.Name = "Fax_fourTextBox"
        Me.Fax_fourTextBox.Size = New System.Drawing.Size(177, 20)
        Me.Fax_fourTextBox.TabIndex = 8
        '
        'Email_fourTextBox
        '
        Me.Email_fourTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FournisseurBindingSource, "email_four", True))
        Me.Email_fourTextBox.Location = New System.Drawing.Point(583, 281)
        Me.Email_fourTextBox.Name = "Email_fourTextBox"
        Me.Email_fourTextBox.Size = New System.Drawing.Size(173, 20)
        Me.Email_fourTextBox.TabIndex = 9
        '
        'Contact_fourTextBox
        '
        Me.Contact_fourTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FournisseurBindingSource, "contact_four", True))
        Me.Contact_fourTextBox.Location = New System.Drawing.Point(101, 157)
        Me.Contact_fourTextBox.Name = "Contact_fourTextBox"
        Me.Contact_fourTextBox.Size = New System.Drawing.Size(382, 20)
        Me.Contact_fourTextBox.TabIndex = 3
        '
        'Activite_fourTextBox
        '
        Me.Activite_fourTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Activite_fourTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FournisseurBindingSource, "activite_four", True))
        Me.Activite_fourTextBox.Location = New System.Drawing.Point(101, 124)
        Me.Activite_fourTextBox.Name = "Activite_fourTextBox"
        Me.Activite_fourTextBox.Size = New System.Drawing.Size(382, 20)
        Me.Activite_fourTextBox.TabIndex = 2
        '
        'Banque_fourTextBox
        '
        Me.Banque_fourTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FournisseurBindingSource, "banque_four", True))
        Me.Banque_fourTextBox.Location = New System.Drawing.Point(101, 190)
        Me.Banque_fourTextBox.Name = "Banque_fourTextBox"
        Me.Banque_fourTextBox.Size = New System.Drawing.Size(267, 20)
        Me.Banque_fourTextBox.TabIndex = 4
        '
        'Compte_fourTextBox
        '
        Me.Compte_fourTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FournisseurBindingSource, "compte_four", True))
        Me.Compte_fourTextBox.Location = New System.Drawing.Point(459, 190)
        Me.Compte_fourTextBox.Name = "Compte_fourTextBox"
        Me.Compte_fourTextBox.Size = New System.Drawing.Size(297, 20)
        Me.Compte_fourTextBox.TabIndex = 5
        '
        'Registre_fourTextBox
        '
        Me.Registre_fourTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FournisseurBindingSource, "registre_four", True))
        Me.Registre_fourTextBox.Location = New System.Drawing.Point(101, 334)
        Me.Registre_fourTextBox.Name = "Registre_fourTextBox"
        Me.Registre_fourTextBox.Size = New System.Drawing.Size(267, 20)
        Me.Registre_fourTextBox.TabIndex = 10
        '
        'Mf_fourTextBox
        '
        Me.Mf_fourTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FournisseurBindingSource, "mf_four", True))
        Me.Mf_fourTextBox.Location = New System.Drawing.Point(101, 373)
        Me.Mf_fourTextBox.Name = "Mf_fourTextBox"
        Me.Mf_fourTextBox.Size = New System.Drawing.Size(267, 20)
        Me.Mf_fourTextBox.TabIndex = 12
        '
        'Ai_fourTextBox
        '
        Me.Ai_fourTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FournisseurBindingSource, "ai_four", True))
        Me.Ai_fourTextBox.Location = New System.Drawing.Point(489, 334)
        Me.Ai_fourTextBox.Name = "Ai_fourTextBox"
        Me.Ai_fourTextBox.Size = New System.Drawing.Size(267, 20)
        Me.Ai_fourTextBox.TabIndex = 11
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(603, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(186, 53)
        Me.TableLayoutPanel1.TabIndex = 4
        Me.TableLayoutPanel1.Visible = False
        '
        'cancel_Button
        '
        Me.cancel_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cancel_Button.Image = CType(resources.GetObject("cancel_Button.Image"), System.Drawing.Image)
        Me.cancel_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cancel_Button.Location = New System.Drawing.Point(97, 6)
        Me.cancel_Button.Name = "cancel_Button"
        Me.cancel_Button.Size = New System.Drawing.Size(83, 41)
        Me.cancel_Button.TabIndex = 1
        Me.cancel_Button.Text = "   &Annuler"
        Me.cancel_Button.UseVisualStyleBackColor = True
        Me.cancel_Button.Visible = False
        '
        'ok_Button
        '
        Me.ok_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ok_Button.Image = CType(resources.GetObject("ok_Button.Image"), System.Drawing.Image)
        Me.ok_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ok_Button.Location = New System.Drawing.Point(6, 6)
        Me.ok_Button.Name = "ok_Button"
        Me.ok_Button.Size = New System.Drawing.Size(82, 41)
        Me.ok_Button.TabIndex = 0
        Me.ok_Button.Text = "   &OK"
        Me.ok_Button.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(145, 16)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(409, 21)
        Me.TextBox1.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(46, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Rechercher ?"
        '
        'FournisseurTableAdapter
        '
        Me.FournisseurTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.fournisseurTableAdapter = Me.FournisseurTableAdapter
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
        Me.TableAdapterManager.utilisateurTableAdapter = Nothing
        Me.TableAdapterManager.wilayaTableAdapter = Nothing
        Me.TableAdapterManager.ZoneTableAdapter = Nothing
        '
        'Mode_facturationTableAdapter
        '
        Me.Mode_facturationTableAdapter.ClearBeforeFill = True
        '
        'DataSet_tiers
        '
        Me.DataSet_tiers.DataSetName = "DataSet_tiers"
        Me.DataSet_tiers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Super_code_FourBindingSource
        '
        Me.Super_code_FourBindingSource.DataMember = "super_code_Four"
        Me.Super_code_FourBindingSource.DataSource = Me.DataSet_tiers
        '
        'Super_code_FourTableAdapter
        '
        Me.Super_code_FourTableAdapter.ClearBeforeFill = True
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
        'PreferencesBindingSource
        '
        Me.PreferencesBindingSource.DataMember = "preferences"
        Me.PreferencesBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'PreferencesTableAdapter
        '
        Me.PreferencesTableAdapter.ClearBeforeFill = True
        '
        'Fournisseur_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(793, 561)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ClientBindingNavigator)
        Me.Name = "Fournisseur_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fournisseur"
        CType(Me.ClientBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientBindingNavigator.ResumeLayout(False)
        Me.ClientBindingNavigator.PerformLayout()
        CType(Me.FournisseurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.tabcontrol.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.ClientDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.ModefacturationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Super_code_FourBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PreferencesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents imp_liste_fournisseurs_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents tabcontrol As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ClientDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Renvora2017DataSet As IxroRa.Renvora2017DataSet
    Friend WithEvents FournisseurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FournisseurTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.fournisseurTableAdapter
    Friend WithEvents TableAdapterManager As IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Nom_fourTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Adresse_fourTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tel_fourTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fax_fourTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Email_fourTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Contact_fourTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Activite_fourTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Banque_fourTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Compte_fourTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Registre_fourTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Mf_fourTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ai_fourTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ModefacturationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mode_facturationTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.Mode_facturationTableAdapter
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cancel_Button As System.Windows.Forms.Button
    Friend WithEvents ok_Button As System.Windows.Forms.Button
    Friend WithEvents Code_FourTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataSet_tiers As IxroRa.DataSet_tiers
    Friend WithEvents Super_code_FourBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Super_code_FourTableAdapter As IxroRa.DataSet_tiersTableAdapters.super_code_FourTableAdapter
    Friend WithEvents TableAdapterManager1 As IxroRa.DataSet_tiersTableAdapters.TableAdapterManager
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents IdffourDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomfourDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TelfourDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FaxfourDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailfourDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PreferencesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PreferencesTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter
End Class
