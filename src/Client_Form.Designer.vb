<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Client_Form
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
        Dim Code_clientLabel As System.Windows.Forms.Label
        Dim Nom_clientLabel As System.Windows.Forms.Label
        Dim Adresse_clientLabel As System.Windows.Forms.Label
        Dim Tel_clientLabel As System.Windows.Forms.Label
        Dim Fax_clientLabel As System.Windows.Forms.Label
        Dim Email_clientLabel As System.Windows.Forms.Label
        Dim Contact_clientLabel As System.Windows.Forms.Label
        Dim Activite_clientLabel As System.Windows.Forms.Label
        Dim Banque_clientLabel As System.Windows.Forms.Label
        Dim Compte_clientLabel As System.Windows.Forms.Label
        Dim Registre_clientLabel As System.Windows.Forms.Label
        Dim Mf_clientLabel As System.Windows.Forms.Label
        Dim Ai_clientLabel As System.Windows.Forms.Label
        Dim Idf_catLabel As System.Windows.Forms.Label
        Dim Code_mfLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Credit_maxLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Client_Form))
        Me.tabcontrol = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.ClientDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
        Me.RechTextBox = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Annuler_select = New System.Windows.Forms.PictureBox()
        Me.Four_Button = New System.Windows.Forms.Button()
        Me.FournisseurComboBox = New System.Windows.Forms.ComboBox()
        Me.FournisseurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.valider = New System.Windows.Forms.Button()
        Me.initialiser = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ZoneBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.WilayaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.nature_Button = New System.Windows.Forms.Button()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.CategorieclientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Renvora2017DataSet1 = New IxroRa.Renvora2017DataSet()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ModefacturationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Code_clientTextBox = New System.Windows.Forms.TextBox()
        Me.Nom_clientTextBox = New System.Windows.Forms.TextBox()
        Me.Adresse_clientTextBox = New System.Windows.Forms.TextBox()
        Me.Tel_clientTextBox = New System.Windows.Forms.TextBox()
        Me.Fax_clientTextBox = New System.Windows.Forms.TextBox()
        Me.Email_clientTextBox = New System.Windows.Forms.TextBox()
        Me.Contact_clientTextBox = New System.Windows.Forms.TextBox()
        Me.Activite_clientTextBox = New System.Windows.Forms.TextBox()
        Me.Banque_clientTextBox = New System.Windows.Forms.TextBox()
        Me.Compte_clientTextBox = New System.Windows.Forms.TextBox()
        Me.Registre_clientTextBox = New System.Windows.Forms.TextBox()
        Me.Mf_clientTextBox = New System.Windows.Forms.TextBox()
        Me.Ai_clientTextBox = New System.Windows.Forms.TextBox()
        Me.Exoneration_tvaCheckBox = New System.Windows.Forms.CheckBox()
        Me.Credit_maxTextBox = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.cancel_Button = New System.Windows.Forms.Button()
        Me.ok_Button = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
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
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.imp_liste_client_button = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.actualiser = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ClientTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.clientTableAdapter()
        Me.TableAdapterManager = New IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager()
        Me.Categorie_clientTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.categorie_clientTableAdapter()
        Me.Mode_facturationTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.Mode_facturationTableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DataSet_tiers = New IxroRa.DataSet_tiers()
        Me.Super_codeClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Super_codeClientTableAdapter = New IxroRa.DataSet_tiersTableAdapters.super_codeClientTableAdapter()
        Me.TableAdapterManager1 = New IxroRa.DataSet_tiersTableAdapters.TableAdapterManager()
        Me.WilayaTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.wilayaTableAdapter()
        Me.ZoneTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.ZoneTableAdapter()
        Me.PreferencesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PreferencesTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter()
        Me.Un_utilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Un_utilisateurTableAdapter = New IxroRa.DataSet_tiersTableAdapters.un_utilisateurTableAdapter()
        Me.FournisseurTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.fournisseurTableAdapter()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Code_clientLabel = New System.Windows.Forms.Label()
        Nom_clientLabel = New System.Windows.Forms.Label()
        Adresse_clientLabel = New System.Windows.Forms.Label()
        Tel_clientLabel = New System.Windows.Forms.Label()
        Fax_clientLabel = New System.Windows.Forms.Label()
        Email_clientLabel = New System.Windows.Forms.Label()
        Contact_clientLabel = New System.Windows.Forms.Label()
        Activite_clientLabel = New System.Windows.Forms.Label()
        Banque_clientLabel = New System.Windows.Forms.Label()
        Compte_clientLabel = New System.Windows.Forms.Label()
        Registre_clientLabel = New System.Windows.Forms.Label()
        Mf_clientLabel = New System.Windows.Forms.Label()
        Ai_clientLabel = New System.Windows.Forms.Label()
        Idf_catLabel = New System.Windows.Forms.Label()
        Code_mfLabel = New System.Windows.Forms.Label()
        Credit_maxLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Me.tabcontrol.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.ClientDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.Annuler_select, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FournisseurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZoneBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WilayaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategorieclientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renvora2017DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModefacturationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.ClientBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientBindingNavigator.SuspendLayout()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Super_codeClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PreferencesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Un_utilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Code_clientLabel
        '
        Code_clientLabel.AutoSize = True
        Code_clientLabel.Location = New System.Drawing.Point(12, 14)
        Code_clientLabel.Name = "Code_clientLabel"
        Code_clientLabel.Size = New System.Drawing.Size(67, 13)
        Code_clientLabel.TabIndex = 2
        Code_clientLabel.Text = "Code Client :"
        '
        'Nom_clientLabel
        '
        Nom_clientLabel.AutoSize = True
        Nom_clientLabel.Location = New System.Drawing.Point(12, 53)
        Nom_clientLabel.Name = "Nom_clientLabel"
        Nom_clientLabel.Size = New System.Drawing.Size(63, 13)
        Nom_clientLabel.TabIndex = 4
        Nom_clientLabel.Text = "Nom client :"
        Me.ToolTip1.SetToolTip(Nom_clientLabel, "Le nom du client ou Raison social")
        '
        'Adresse_clientLabel
        '
        Adresse_clientLabel.AutoSize = True
        Adresse_clientLabel.Location = New System.Drawing.Point(12, 92)
        Adresse_clientLabel.Name = "Adresse_clientLabel"
        Adresse_clientLabel.Size = New System.Drawing.Size(51, 13)
        Adresse_clientLabel.TabIndex = 6
        Adresse_clientLabel.Text = "Adresse :"
        Me.ToolTip1.SetToolTip(Adresse_clientLabel, "Adresse client")
        '
        'Tel_clientLabel
        '
        Tel_clientLabel.AutoSize = True
        Tel_clientLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tel_clientLabel.ForeColor = System.Drawing.Color.Blue
        Tel_clientLabel.Location = New System.Drawing.Point(12, 322)
        Tel_clientLabel.Name = "Tel_clientLabel"
        Tel_clientLabel.Size = New System.Drawing.Size(63, 13)
        Tel_clientLabel.TabIndex = 8
        Tel_clientLabel.Text = "Tel/Mob :"
        Me.ToolTip1.SetToolTip(Tel_clientLabel, "Numéro de téléphone")
        '
        'Fax_clientLabel
        '
        Fax_clientLabel.AutoSize = True
        Fax_clientLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Fax_clientLabel.ForeColor = System.Drawing.Color.Blue
        Fax_clientLabel.Location = New System.Drawing.Point(282, 322)
        Fax_clientLabel.Name = "Fax_clientLabel"
        Fax_clientLabel.Size = New System.Drawing.Size(35, 13)
        Fax_clientLabel.TabIndex = 10
        Fax_clientLabel.Text = "Fax :"
        Me.ToolTip1.SetToolTip(Fax_clientLabel, "Fax client")
        '
        'Email_clientLabel
        '
        Email_clientLabel.AutoSize = True
        Email_clientLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Email_clientLabel.ForeColor = System.Drawing.Color.Blue
        Email_clientLabel.Location = New System.Drawing.Point(476, 322)
        Email_clientLabel.Name = "Email_clientLabel"
        Email_clientLabel.Size = New System.Drawing.Size(49, 13)
        Email_clientLabel.TabIndex = 12
        Email_clientLabel.Text = "E-mail :"
        Me.ToolTip1.SetToolTip(Email_clientLabel, "e-mail client")
        '
        'Contact_clientLabel
        '
        Contact_clientLabel.AutoSize = True
        Contact_clientLabel.Location = New System.Drawing.Point(12, 170)
        Contact_clientLabel.Name = "Contact_clientLabel"
        Contact_clientLabel.Size = New System.Drawing.Size(79, 13)
        Contact_clientLabel.TabIndex = 14
        Contact_clientLabel.Text = "Contact Client :"
        '
        'Activite_clientLabel
        '
        Activite_clientLabel.AutoSize = True
        Activite_clientLabel.Location = New System.Drawing.Point(12, 131)
        Activite_clientLabel.Name = "Activite_clientLabel"
        Activite_clientLabel.Size = New System.Drawing.Size(48, 13)
        Activite_clientLabel.TabIndex = 16
        Activite_clientLabel.Text = "Activité :"
        '
        'Banque_clientLabel
        '
        Banque_clientLabel.AutoSize = True
        Banque_clientLabel.Location = New System.Drawing.Point(12, 209)
        Banque_clientLabel.Name = "Banque_clientLabel"
        Banque_clientLabel.Size = New System.Drawing.Size(50, 13)
        Banque_clientLabel.TabIndex = 18
        Banque_clientLabel.Text = "Banque :"
        '
        'Compte_clientLabel
        '
        Compte_clientLabel.AutoSize = True
        Compte_clientLabel.Location = New System.Drawing.Point(376, 209)
        Compte_clientLabel.Name = "Compte_clientLabel"
        Compte_clientLabel.Size = New System.Drawing.Size(49, 13)
        Compte_clientLabel.TabIndex = 20
        Compte_clientLabel.Text = "Compte :"
        '
        'Registre_clientLabel
        '
        Registre_clientLabel.AutoSize = True
        Registre_clientLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Registre_clientLabel.ForeColor = System.Drawing.Color.Black
        Registre_clientLabel.Location = New System.Drawing.Point(12, 352)
        Registre_clientLabel.Name = "Registre_clientLabel"
        Registre_clientLabel.Size = New System.Drawing.Size(44, 13)
        Registre_clientLabel.TabIndex = 22
        Registre_clientLabel.Text = "R. C. :"
        Me.ToolTip1.SetToolTip(Registre_clientLabel, "N° de registre commercial")
        '
        'Mf_clientLabel
        '
        Mf_clientLabel.AutoSize = True
        Mf_clientLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Mf_clientLabel.ForeColor = System.Drawing.Color.Black
        Mf_clientLabel.Location = New System.Drawing.Point(12, 385)
        Mf_clientLabel.Name = "Mf_clientLabel"
        Mf_clientLabel.Size = New System.Drawing.Size(35, 13)
        Mf_clientLabel.TabIndex = 24
        Mf_clientLabel.Text = "NIF :"
        Me.ToolTip1.SetToolTip(Mf_clientLabel, "N° du matricule fiscal")
        '
        'Ai_clientLabel
        '
        Ai_clientLabel.AutoSize = True
        Ai_clientLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Ai_clientLabel.ForeColor = System.Drawing.Color.Black
        Ai_clientLabel.Location = New System.Drawing.Point(417, 352)
        Ai_clientLabel.Name = "Ai_clientLabel"
        Ai_clientLabel.Size = New System.Drawing.Size(53, 13)
        Ai_clientLabel.TabIndex = 26
        Ai_clientLabel.Text = "N° Art. :"
        Me.ToolTip1.SetToolTip(Ai_clientLabel, "N° de l'article des impositions")
        '
        'Idf_catLabel
        '
        Idf_catLabel.AutoSize = True
        Idf_catLabel.Location = New System.Drawing.Point(376, 131)
        Idf_catLabel.Name = "Idf_catLabel"
        Idf_catLabel.Size = New System.Drawing.Size(102, 13)
        Idf_catLabel.TabIndex = 28
        Idf_catLabel.Text = "Catégorie de Client :"
        '
        'Code_mfLabel
        '
        Code_mfLabel.AutoSize = True
        Code_mfLabel.Location = New System.Drawing.Point(376, 170)
        Code_mfLabel.Name = "Code_mfLabel"
        Code_mfLabel.Size = New System.Drawing.Size(93, 13)
        Code_mfLabel.TabIndex = 32
        Code_mfLabel.Text = "Mode Facturaion :"
        '
        'Credit_maxLabel
        '
        Credit_maxLabel.AutoSize = True
        Credit_maxLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Credit_maxLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Credit_maxLabel.Location = New System.Drawing.Point(12, 248)
        Credit_maxLabel.Name = "Credit_maxLabel"
        Credit_maxLabel.Size = New System.Drawing.Size(124, 15)
        Credit_maxLabel.TabIndex = 34
        Credit_maxLabel.Text = "Seuil de Crédit -->"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(11, 285)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(45, 13)
        Label2.TabIndex = 37
        Label2.Text = "Wilaya :"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(376, 285)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(80, 13)
        Label3.TabIndex = 39
        Label3.Text = "Zone/ Région :"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.Black
        Label4.Location = New System.Drawing.Point(417, 385)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(36, 13)
        Label4.TabIndex = 43
        Label4.Text = "NIS :"
        Me.ToolTip1.SetToolTip(Label4, "N° du matricule fiscal")
        '
        'tabcontrol
        '
        Me.tabcontrol.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tabcontrol.Controls.Add(Me.TabPage1)
        Me.tabcontrol.Controls.Add(Me.TabPage2)
        Me.tabcontrol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabcontrol.Location = New System.Drawing.Point(0, 38)
        Me.tabcontrol.Name = "tabcontrol"
        Me.tabcontrol.SelectedIndex = 0
        Me.tabcontrol.Size = New System.Drawing.Size(793, 523)
        Me.tabcontrol.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.SplitContainer2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(785, 494)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "      Vue Liste     "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.AutoScroll = True
        Me.SplitContainer2.Panel1.Controls.Add(Me.ClientDataGridView)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.RechTextBox)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label19)
        Me.SplitContainer2.Size = New System.Drawing.Size(775, 484)
        Me.SplitContainer2.SplitterDistance = 422
        Me.SplitContainer2.TabIndex = 1
        '
        'ClientDataGridView
        '
        Me.ClientDataGridView.AllowUserToAddRows = False
        Me.ClientDataGridView.AllowUserToDeleteRows = False
        Me.ClientDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.ClientDataGridView.AutoGenerateColumns = False
        Me.ClientDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ClientDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ClientDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.ClientDataGridView.DataSource = Me.ClientBindingSource
        Me.ClientDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ClientDataGridView.Name = "ClientDataGridView"
        Me.ClientDataGridView.ReadOnly = True
        Me.ClientDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ClientDataGridView.Size = New System.Drawing.Size(771, 418)
        Me.ClientDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "code_client"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Code Cli. "
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 77
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "nom_client"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Nom ou Raison Sociale"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "tel_client"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Tél"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 47
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "fax_client"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Fax"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 49
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "email_client"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Email"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 57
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
        'RechTextBox
        '
        Me.RechTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RechTextBox.Location = New System.Drawing.Point(183, 17)
        Me.RechTextBox.Name = "RechTextBox"
        Me.RechTextBox.Size = New System.Drawing.Size(503, 21)
        Me.RechTextBox.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(84, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(93, 15)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Rechercher ?"
        Me.ToolTip1.SetToolTip(Me.Label19, "Recherche par client")
        '
        'TabPage2
        '
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.SplitContainer1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(785, 494)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = " Ajouter/Modifier "
        Me.TabPage2.UseVisualStyleBackColor = True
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
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button9)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Annuler_select)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Four_Button)
        Me.SplitContainer1.Panel1.Controls.Add(Me.FournisseurComboBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.valider)
        Me.SplitContainer1.Panel1.Controls.Add(Me.initialiser)
        Me.SplitContainer1.Panel1.Controls.Add(Label4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox4)
        Me.SplitContainer1.Panel1.Controls.Add(Label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox3)
        Me.SplitContainer1.Panel1.Controls.Add(Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.nature_Button)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Code_clientLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Code_clientTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Nom_clientLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Nom_clientTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Adresse_clientLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Adresse_clientTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Tel_clientLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Tel_clientTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Fax_clientLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Fax_clientTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Email_clientLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Email_clientTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Contact_clientLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Contact_clientTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Activite_clientLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Activite_clientTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Banque_clientLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Banque_clientTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Compte_clientLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Compte_clientTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Registre_clientLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Registre_clientTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Mf_clientLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Mf_clientTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Ai_clientLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Ai_clientTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Idf_catLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Exoneration_tvaCheckBox)
        Me.SplitContainer1.Panel1.Controls.Add(Code_mfLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Credit_maxLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Credit_maxTextBox)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TextBox1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Size = New System.Drawing.Size(775, 484)
        Me.SplitContainer1.SplitterDistance = 444
        Me.SplitContainer1.TabIndex = 0
        '
        'Annuler_select
        '
        Me.Annuler_select.Image = CType(resources.GetObject("Annuler_select.Image"), System.Drawing.Image)
        Me.Annuler_select.Location = New System.Drawing.Point(580, 406)
        Me.Annuler_select.Name = "Annuler_select"
        Me.Annuler_select.Size = New System.Drawing.Size(21, 23)
        Me.Annuler_select.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Annuler_select.TabIndex = 56
        Me.Annuler_select.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Annuler_select, "Annuler la Selection")
        Me.Annuler_select.Visible = False
        '
        'Four_Button
        '
        Me.Four_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Four_Button.ForeColor = System.Drawing.Color.Green
        Me.Four_Button.Location = New System.Drawing.Point(148, 408)
        Me.Four_Button.Name = "Four_Button"
        Me.Four_Button.Size = New System.Drawing.Size(98, 21)
        Me.Four_Button.TabIndex = 55
        Me.Four_Button.Text = "Fournisseur :"
        Me.Four_Button.UseVisualStyleBackColor = True
        Me.Four_Button.Visible = False
        '
        'FournisseurComboBox
        '
        Me.FournisseurComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.FournisseurComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.FournisseurComboBox.BackColor = System.Drawing.Color.Silver
        Me.FournisseurComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ClientBindingSource, "idf_four", True))
        Me.FournisseurComboBox.DataSource = Me.FournisseurBindingSource
        Me.FournisseurComboBox.DisplayMember = "nom_four"
        Me.FournisseurComboBox.Enabled = False
        Me.FournisseurComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FournisseurComboBox.FormattingEnabled = True
        Me.FournisseurComboBox.Location = New System.Drawing.Point(249, 408)
        Me.FournisseurComboBox.Name = "FournisseurComboBox"
        Me.FournisseurComboBox.Size = New System.Drawing.Size(325, 21)
        Me.FournisseurComboBox.TabIndex = 54
        Me.FournisseurComboBox.ValueMember = "idf_four"
        '
        'FournisseurBindingSource
        '
        Me.FournisseurBindingSource.DataMember = "fournisseur"
        Me.FournisseurBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(654, 280)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(21, 23)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 53
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(235, 282)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 52
        Me.PictureBox2.TabStop = False
        '
        'valider
        '
        Me.valider.Location = New System.Drawing.Point(381, 243)
        Me.valider.Name = "valider"
        Me.valider.Size = New System.Drawing.Size(75, 23)
        Me.valider.TabIndex = 45
        Me.valider.Text = "&Valider"
        Me.valider.UseVisualStyleBackColor = True
        Me.valider.Visible = False
        '
        'initialiser
        '
        Me.initialiser.Location = New System.Drawing.Point(379, 243)
        Me.initialiser.Name = "initialiser"
        Me.initialiser.Size = New System.Drawing.Size(75, 23)
        Me.initialiser.TabIndex = 44
        Me.initialiser.Text = "&Initialiser"
        Me.initialiser.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "Nis", True))
        Me.TextBox2.Location = New System.Drawing.Point(481, 382)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(280, 20)
        Me.TextBox2.TabIndex = 18
        '
        'Button2
        '
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(267, 280)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(83, 23)
        Me.Button2.TabIndex = 41
        Me.Button2.Text = "    Nouveau"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(678, 280)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(83, 23)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "    Nouveau"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ComboBox4
        '
        Me.ComboBox4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox4.BackColor = System.Drawing.Color.White
        Me.ComboBox4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ClientBindingSource, "code_zone", True))
        Me.ComboBox4.DataSource = Me.ZoneBindingSource
        Me.ComboBox4.DisplayMember = "libelle"
        Me.ComboBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(460, 282)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(191, 21)
        Me.ComboBox4.TabIndex = 11
        Me.ComboBox4.ValueMember = "code_zone"
        '
        'ZoneBindingSource
        '
        Me.ZoneBindingSource.DataMember = "Zone"
        Me.ZoneBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'ComboBox3
        '
        Me.ComboBox3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox3.BackColor = System.Drawing.Color.White
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ClientBindingSource, "wil_idf", True))
        Me.ComboBox3.DataSource = Me.WilayaBindingSource
        Me.ComboBox3.DisplayMember = "lib_wil"
        Me.ComboBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(56, 282)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(174, 21)
        Me.ComboBox3.TabIndex = 10
        Me.ComboBox3.ValueMember = "wil_idf"
        '
        'WilayaBindingSource
        '
        Me.WilayaBindingSource.DataMember = "wilaya"
        Me.WilayaBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'nature_Button
        '
        Me.nature_Button.Image = CType(resources.GetObject("nature_Button.Image"), System.Drawing.Image)
        Me.nature_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.nature_Button.Location = New System.Drawing.Point(678, 126)
        Me.nature_Button.Name = "nature_Button"
        Me.nature_Button.Size = New System.Drawing.Size(83, 23)
        Me.nature_Button.TabIndex = 35
        Me.nature_Button.Text = "    Nouveau"
        Me.nature_Button.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ClientBindingSource, "Idf_cat", True))
        Me.ComboBox2.DataSource = Me.CategorieclientBindingSource
        Me.ComboBox2.DisplayMember = "Lib_cat"
        Me.ComboBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(481, 128)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox2.TabIndex = 3
        Me.ComboBox2.ValueMember = "Idf_cat"
        '
        'CategorieclientBindingSource
        '
        Me.CategorieclientBindingSource.DataMember = "categorie_client"
        Me.CategorieclientBindingSource.DataSource = Me.Renvora2017DataSet1
        '
        'Renvora2017DataSet1
        '
        Me.Renvora2017DataSet1.DataSetName = "Renvora2017DataSet"
        Me.Renvora2017DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ClientBindingSource, "code_mf", True))
        Me.ComboBox1.DataSource = Me.ModefacturationBindingSource
        Me.ComboBox1.DisplayMember = "lib_mf"
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(481, 167)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox1.TabIndex = 5
        Me.ComboBox1.ValueMember = "code_mf"
        '
        'ModefacturationBindingSource
        '
        Me.ModefacturationBindingSource.DataMember = "Mode_facturation"
        Me.ModefacturationBindingSource.DataSource = Me.Renvora2017DataSet1
        '
        'Code_clientTextBox
        '
        Me.Code_clientTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "code_client", True))
        Me.Code_clientTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Code_clientTextBox.Location = New System.Drawing.Point(100, 11)
        Me.Code_clientTextBox.Name = "Code_clientTextBox"
        Me.Code_clientTextBox.Size = New System.Drawing.Size(156, 20)
        Me.Code_clientTextBox.TabIndex = 18
        '
        'Nom_clientTextBox
        '
        Me.Nom_clientTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Nom_clientTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "nom_client", True))
        Me.Nom_clientTextBox.Location = New System.Drawing.Point(100, 50)
        Me.Nom_clientTextBox.Name = "Nom_clientTextBox"
        Me.Nom_clientTextBox.Size = New System.Drawing.Size(661, 20)
        Me.Nom_clientTextBox.TabIndex = 0
        '
        'Adresse_clientTextBox
        '
        Me.Adresse_clientTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Adresse_clientTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "adresse_client", True))
        Me.Adresse_clientTextBox.Location = New System.Drawing.Point(100, 89)
        Me.Adresse_clientTextBox.Name = "Adresse_clientTextBox"
        Me.Adresse_clientTextBox.Size = New System.Drawing.Size(661, 20)
        Me.Adresse_clientTextBox.TabIndex = 1
        '
        'Tel_clientTextBox
        '
        Me.Tel_clientTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "tel_client", True))
        Me.Tel_clientTextBox.Location = New System.Drawing.Point(81, 319)
        Me.Tel_clientTextBox.Name = "Tel_clientTextBox"
        Me.Tel_clientTextBox.Size = New System.Drawing.Size(195, 20)
        Me.Tel_clientTextBox.TabIndex = 12
        '
        'Fax_clientTextBox
        '
        Me.Fax_clientTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "fax_client", True))
        Me.Fax_clientTextBox.Location = New System.Drawing.Point(321, 319)
        Me.Fax_clientTextBox.Name = "Fax_clientTextBox"
        Me.Fax_clientTextBox.Size = New System.Drawing.Size(151, 20)
        Me.Fax_clientTextBox.TabIndex = 13
        '
        'Email_clientTextBox
        '
        Me.Email_clientTextBox.BackColor = System.Drawing.Color.Beige
        Me.Email_clientTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "email_client", True))
        Me.Email_clientTextBox.Location = New System.Drawing.Point(525, 319)
        Me.Email_clientTextBox.Name = "Email_clientTextBox"
        Me.Email_clientTextBox.Size = New System.Drawing.Size(236, 20)
        Me.Email_clientTextBox.TabIndex = 14
        '
        'Contact_clientTextBox
        '
        Me.Contact_clientTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Contact_clientTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "contact_client", True))
        Me.Contact_clientTextBox.Location = New System.Drawing.Point(100, 167)
        Me.Contact_clientTextBox.Name = "Contact_clientTextBox"
        Me.Contact_clientTextBox.Size = New System.Drawing.Size(263, 20)
        Me.Contact_clientTextBox.TabIndex = 4
        '
        'Activite_clientTextBox
        '
        Me.Activite_clientTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Activite_clientTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "activite_client", True))
        Me.Activite_clientTextBox.Location = New System.Drawing.Point(100, 128)
        Me.Activite_clientTextBox.Name = "Activite_clientTextBox"
        Me.Activite_clientTextBox.Size = New System.Drawing.Size(263, 20)
        Me.Activite_clientTextBox.TabIndex = 2
        '
        'Banque_clientTextBox
        '
        Me.Banque_clientTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "banque_client", True))
        Me.Banque_clientTextBox.Location = New System.Drawing.Point(100, 206)
        Me.Banque_clientTextBox.Name = "Banque_clientTextBox"
        Me.Banque_clientTextBox.Size = New System.Drawing.Size(263, 20)
        Me.Banque_clientTextBox.TabIndex = 6
        '
        'Compte_clientTextBox
        '
        Me.Compte_clientTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "compte_client", True))
        Me.Compte_clientTextBox.Location = New System.Drawing.Point(481, 206)
        Me.Compte_clientTextBox.Name = "Compte_clientTextBox"
        Me.Compte_clientTextBox.Size = New System.Drawing.Size(191, 20)
        Me.Compte_clientTextBox.TabIndex = 7
        '
        'Registre_clientTextBox
        '
        Me.Registre_clientTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "registre_client", True))
        Me.Registre_clientTextBox.Location = New System.Drawing.Point(56, 349)
        Me.Registre_clientTextBox.Name = "Registre_clientTextBox"
        Me.Registre_clientTextBox.Size = New System.Drawing.Size(307, 20)
        Me.Registre_clientTextBox.TabIndex = 15
        '
        'Mf_clientTextBox
        '
        Me.Mf_clientTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "mf_client", True))
        Me.Mf_clientTextBox.Location = New System.Drawing.Point(56, 382)
        Me.Mf_clientTextBox.Name = "Mf_clientTextBox"
        Me.Mf_clientTextBox.Size = New System.Drawing.Size(307, 20)
        Me.Mf_clientTextBox.TabIndex = 17
        '
        'Ai_clientTextBox
        '
        Me.Ai_clientTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "ai_client", True))
        Me.Ai_clientTextBox.Location = New System.Drawing.Point(481, 349)
        Me.Ai_clientTextBox.Name = "Ai_clientTextBox"
        Me.Ai_clientTextBox.Size = New System.Drawing.Size(280, 20)
        Me.Ai_clientTextBox.TabIndex = 16
        '
        'Exoneration_tvaCheckBox
        '
        Me.Exoneration_tvaCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ClientBindingSource, "exoneration_tva", True))
        Me.Exoneration_tvaCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Exoneration_tvaCheckBox.ForeColor = System.Drawing.Color.Red
        Me.Exoneration_tvaCheckBox.Location = New System.Drawing.Point(22, 406)
        Me.Exoneration_tvaCheckBox.Name = "Exoneration_tvaCheckBox"
        Me.Exoneration_tvaCheckBox.Size = New System.Drawing.Size(143, 24)
        Me.Exoneration_tvaCheckBox.TabIndex = 9
        Me.Exoneration_tvaCheckBox.Text = "Client-Fournisseur"
        Me.Exoneration_tvaCheckBox.UseVisualStyleBackColor = True
        '
        'Credit_maxTextBox
        '
        Me.Credit_maxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "credit_max", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.Credit_maxTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Credit_maxTextBox.ForeColor = System.Drawing.Color.Red
        Me.Credit_maxTextBox.Location = New System.Drawing.Point(148, 245)
        Me.Credit_maxTextBox.Name = "Credit_maxTextBox"
        Me.Credit_maxTextBox.ReadOnly = True
        Me.Credit_maxTextBox.Size = New System.Drawing.Size(215, 21)
        Me.Credit_maxTextBox.TabIndex = 8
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(601, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(170, 32)
        Me.TableLayoutPanel1.TabIndex = 5
        '
        'cancel_Button
        '
        Me.cancel_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cancel_Button.Image = CType(resources.GetObject("cancel_Button.Image"), System.Drawing.Image)
        Me.cancel_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cancel_Button.Location = New System.Drawing.Point(89, 6)
        Me.cancel_Button.Name = "cancel_Button"
        Me.cancel_Button.Size = New System.Drawing.Size(75, 20)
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
        Me.ok_Button.Size = New System.Drawing.Size(74, 20)
        Me.ok_Button.TabIndex = 0
        Me.ok_Button.Text = "   &OK"
        Me.ok_Button.UseVisualStyleBackColor = True
        Me.ok_Button.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(109, 9)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(416, 21)
        Me.TextBox1.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Rechercher ?"
        Me.ToolTip1.SetToolTip(Me.Label1, "Recherche par client")
        '
        'ClientBindingNavigator
        '
        Me.ClientBindingNavigator.AddNewItem = Nothing
        Me.ClientBindingNavigator.BindingSource = Me.ClientBindingSource
        Me.ClientBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ClientBindingNavigator.DeleteItem = Nothing
        Me.ClientBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.Nouveau_btn, Me.ToolStripSeparator1, Me.supprimer_btn, Me.ToolStripSeparator2, Me.enregistrer_btn, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripSeparator6, Me.imp_liste_client_button, Me.ToolStripSeparator4, Me.actualiser, Me.ToolStripSeparator5, Me.ToolStripButton2})
        Me.ClientBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ClientBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ClientBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ClientBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ClientBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ClientBindingNavigator.Name = "ClientBindingNavigator"
        Me.ClientBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ClientBindingNavigator.Size = New System.Drawing.Size(793, 38)
        Me.ClientBindingNavigator.TabIndex = 2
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
        'imp_liste_client_button
        '
        Me.imp_liste_client_button.Image = CType(resources.GetObject("imp_liste_client_button.Image"), System.Drawing.Image)
        Me.imp_liste_client_button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.imp_liste_client_button.Name = "imp_liste_client_button"
        Me.imp_liste_client_button.Size = New System.Drawing.Size(88, 35)
        Me.imp_liste_client_button.Text = "Liste des client"
        Me.imp_liste_client_button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.imp_liste_client_button.ToolTipText = "Imprimer la Liste des Locataires"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 38)
        '
        'actualiser
        '
        Me.actualiser.Image = CType(resources.GetObject("actualiser.Image"), System.Drawing.Image)
        Me.actualiser.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.actualiser.Name = "actualiser"
        Me.actualiser.Size = New System.Drawing.Size(63, 35)
        Me.actualiser.Text = "Actualiser"
        Me.actualiser.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 38)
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
        'ClientTableAdapter
        '
        Me.ClientTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.caisses_entrepriseTableAdapter = Nothing
        Me.TableAdapterManager.categorie_clientTableAdapter = Nothing
        Me.TableAdapterManager.chargesTableAdapter = Nothing
        Me.TableAdapterManager.chauffeurTableAdapter = Nothing
        Me.TableAdapterManager.clientTableAdapter = Me.ClientTableAdapter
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
        Me.TableAdapterManager.utilisateurTableAdapter = Nothing
        Me.TableAdapterManager.wilayaTableAdapter = Nothing
        Me.TableAdapterManager.ZoneTableAdapter = Nothing
        '
        'Categorie_clientTableAdapter
        '
        Me.Categorie_clientTableAdapter.ClearBeforeFill = True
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
        'Super_codeClientBindingSource
        '
        Me.Super_codeClientBindingSource.DataMember = "super_codeClient"
        Me.Super_codeClientBindingSource.DataSource = Me.DataSet_tiers
        '
        'Super_codeClientTableAdapter
        '
        Me.Super_codeClientTableAdapter.ClearBeforeFill = True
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
        'WilayaTableAdapter
        '
        Me.WilayaTableAdapter.ClearBeforeFill = True
        '
        'ZoneTableAdapter
        '
        Me.ZoneTableAdapter.ClearBeforeFill = True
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
        'Un_utilisateurBindingSource
        '
        Me.Un_utilisateurBindingSource.DataMember = "un_utilisateur"
        Me.Un_utilisateurBindingSource.DataSource = Me.DataSet_tiers
        '
        'Un_utilisateurTableAdapter
        '
        Me.Un_utilisateurTableAdapter.ClearBeforeFill = True
        '
        'FournisseurTableAdapter
        '
        Me.FournisseurTableAdapter.ClearBeforeFill = True
        '
        'Button9
        '
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.Location = New System.Drawing.Point(654, 126)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(27, 23)
        Me.Button9.TabIndex = 57
        Me.Button9.Text = "    "
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(654, 167)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(27, 23)
        Me.Button3.TabIndex = 58
        Me.Button3.Text = "    "
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Client_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(793, 561)
        Me.Controls.Add(Me.tabcontrol)
        Me.Controls.Add(Me.ClientBindingNavigator)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Client_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client"
        Me.tabcontrol.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.ClientDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.Annuler_select, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FournisseurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZoneBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WilayaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategorieclientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renvora2017DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModefacturationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.ClientBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientBindingNavigator.ResumeLayout(False)
        Me.ClientBindingNavigator.PerformLayout()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Super_codeClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PreferencesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Un_utilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tabcontrol As System.Windows.Forms.TabControl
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
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents imp_liste_client_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Renvora2017DataSet As IxroRa.Renvora2017DataSet
    Friend WithEvents ClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.clientTableAdapter
    Friend WithEvents TableAdapterManager As IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager
    Friend WithEvents ClientDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Code_clientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nom_clientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Adresse_clientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tel_clientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fax_clientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Email_clientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Contact_clientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Activite_clientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Banque_clientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Compte_clientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Registre_clientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Mf_clientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ai_clientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Exoneration_tvaCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Credit_maxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Renvora2017DataSet1 As IxroRa.Renvora2017DataSet
    Friend WithEvents CategorieclientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Categorie_clientTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.categorie_clientTableAdapter
    Friend WithEvents ModefacturationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mode_facturationTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.Mode_facturationTableAdapter
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents DataSet_tiers As IxroRa.DataSet_tiers
    Friend WithEvents Super_codeClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Super_codeClientTableAdapter As IxroRa.DataSet_tiersTableAdapters.super_codeClientTableAdapter
    Friend WithEvents TableAdapterManager1 As IxroRa.DataSet_tiersTableAdapters.TableAdapterManager
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents RechTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cancel_Button As System.Windows.Forms.Button
    Friend WithEvents ok_Button As System.Windows.Forms.Button
    Friend WithEvents nature_Button As System.Windows.Forms.Button
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents WilayaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WilayaTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.wilayaTableAdapter
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ZoneBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZoneTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.ZoneTableAdapter
    Friend WithEvents actualiser As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PreferencesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PreferencesTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter
    Friend WithEvents valider As System.Windows.Forms.Button
    Friend WithEvents initialiser As System.Windows.Forms.Button
    Friend WithEvents Un_utilisateurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Un_utilisateurTableAdapter As IxroRa.DataSet_tiersTableAdapters.un_utilisateurTableAdapter
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents FournisseurComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FournisseurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FournisseurTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.fournisseurTableAdapter
    Friend WithEvents Four_Button As System.Windows.Forms.Button
    Friend WithEvents Annuler_select As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
End Class
