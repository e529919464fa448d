<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Parametre_Form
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
        Dim ExLabel As System.Windows.Forms.Label
        Dim Date_jourLabel As System.Windows.Forms.Label
        Dim Chemin_sauvegardeLabel As System.Windows.Forms.Label
        Dim Font_ecranLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Parametre_Form))
        Dim Tva_minLabel As System.Windows.Forms.Label
        Dim Tva_maxLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.PreferencesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Tva_maxTextBox = New System.Windows.Forms.TextBox()
        Me.Tva_minTextBox = New System.Windows.Forms.TextBox()
        Me.Identif_chauffCheckBox = New System.Windows.Forms.CheckBox()
        Me.Arr_planButton = New System.Windows.Forms.Button()
        Me.sauvegarde_Button = New System.Windows.Forms.Button()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.ExTextBox = New System.Windows.Forms.TextBox()
        Me.Chemin_sauvegardeTextBox = New System.Windows.Forms.TextBox()
        Me.chemin_Text_Box = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.cancel_Button = New System.Windows.Forms.Button()
        Me.ok_Button = New System.Windows.Forms.Button()
        Me.PreferencesTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter()
        Me.TableAdapterManager = New IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        ExLabel = New System.Windows.Forms.Label()
        Date_jourLabel = New System.Windows.Forms.Label()
        Chemin_sauvegardeLabel = New System.Windows.Forms.Label()
        Font_ecranLabel = New System.Windows.Forms.Label()
        Tva_minLabel = New System.Windows.Forms.Label()
        Tva_maxLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.PreferencesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ExLabel
        '
        ExLabel.AutoSize = True
        ExLabel.Location = New System.Drawing.Point(10, 22)
        ExLabel.Name = "ExLabel"
        ExLabel.Size = New System.Drawing.Size(98, 13)
        ExLabel.TabIndex = 0
        ExLabel.Text = "Exercice en cours :"
        '
        'Date_jourLabel
        '
        Date_jourLabel.AutoSize = True
        Date_jourLabel.Location = New System.Drawing.Point(311, 22)
        Date_jourLabel.Name = "Date_jourLabel"
        Date_jourLabel.Size = New System.Drawing.Size(56, 13)
        Date_jourLabel.TabIndex = 18
        Date_jourLabel.Text = "Date  jour "
        '
        'Chemin_sauvegardeLabel
        '
        Chemin_sauvegardeLabel.AutoSize = True
        Chemin_sauvegardeLabel.Location = New System.Drawing.Point(10, 189)
        Chemin_sauvegardeLabel.Name = "Chemin_sauvegardeLabel"
        Chemin_sauvegardeLabel.Size = New System.Drawing.Size(119, 13)
        Chemin_sauvegardeLabel.TabIndex = 22
        Chemin_sauvegardeLabel.Text = "Chemin de sauvegarde "
        '
        'Font_ecranLabel
        '
        Font_ecranLabel.AutoSize = True
        Font_ecranLabel.Location = New System.Drawing.Point(10, 232)
        Font_ecranLabel.Name = "Font_ecranLabel"
        Font_ecranLabel.Size = New System.Drawing.Size(100, 13)
        Font_ecranLabel.TabIndex = 26
        Font_ecranLabel.Text = "Arréire Plan Logiciel"
        '
        'Tva_minLabel
        '
        Tva_minLabel.AutoSize = True
        Tva_minLabel.ForeColor = System.Drawing.Color.OrangeRed
        Tva_minLabel.Location = New System.Drawing.Point(15, 22)
        Tva_minLabel.Name = "Tva_minLabel"
        Tva_minLabel.Size = New System.Drawing.Size(54, 13)
        Tva_minLabel.TabIndex = 0
        Tva_minLabel.Text = "Valeur 1"
        '
        'Tva_maxLabel
        '
        Tva_maxLabel.AutoSize = True
        Tva_maxLabel.ForeColor = System.Drawing.Color.OrangeRed
        Tva_maxLabel.Location = New System.Drawing.Point(15, 53)
        Tva_maxLabel.Name = "Tva_maxLabel"
        Tva_maxLabel.Size = New System.Drawing.Size(54, 13)
        Tva_maxLabel.TabIndex = 2
        Tva_maxLabel.Text = "Valeur 2"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.Red
        Label1.Location = New System.Drawing.Point(234, 288)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(276, 13)
        Label1.TabIndex = 4
        Label1.Text = "( Pour Plus d'informations Appelez le N° : 0555 01 02 03 )"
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
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer1.Panel1.Controls.Add(Me.CheckBox4)
        Me.SplitContainer1.Panel1.Controls.Add(Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CheckBox3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CheckBox2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CheckBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Identif_chauffCheckBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Arr_planButton)
        Me.SplitContainer1.Panel1.Controls.Add(Me.sauvegarde_Button)
        Me.SplitContainer1.Panel1.Controls.Add(Me.MaskedTextBox1)
        Me.SplitContainer1.Panel1.Controls.Add(ExLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ExTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Date_jourLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Chemin_sauvegardeLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Chemin_sauvegardeTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Font_ecranLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.chemin_Text_Box)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(840, 545)
        Me.SplitContainer1.SplitterDistance = 486
        Me.SplitContainer1.TabIndex = 0
        '
        'CheckBox4
        '
        Me.CheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PreferencesBindingSource, "format_un", True))
        Me.CheckBox4.Font = New System.Drawing.Font("Calibri", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.ForeColor = System.Drawing.Color.Red
        Me.CheckBox4.Location = New System.Drawing.Point(13, 134)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(274, 24)
        Me.CheckBox4.TabIndex = 46
        Me.CheckBox4.Text = "Appliquer la recherche par référence"
        Me.ToolTip1.SetToolTip(Me.CheckBox4, "Identification du Chauffeur Lors de la vente")
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'PreferencesBindingSource
        '
        Me.PreferencesBindingSource.DataMember = "preferences"
        Me.PreferencesBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Renvora2017DataSet
        '
        Me.Renvora2017DataSet.DataSetName = "Renvora2017DataSet"
        Me.Renvora2017DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CheckBox3
        '
        Me.CheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PreferencesBindingSource, "format_zero", True))
        Me.CheckBox3.Font = New System.Drawing.Font("Calibri", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.ForeColor = System.Drawing.Color.Black
        Me.CheckBox3.Location = New System.Drawing.Point(13, 279)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(257, 32)
        Me.CheckBox3.TabIndex = 45
        Me.CheckBox3.Text = "Activer l'option Client/Fournisseur "
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PreferencesBindingSource, "format_deux", True))
        Me.CheckBox2.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.Green
        Me.CheckBox2.Location = New System.Drawing.Point(13, 106)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(223, 24)
        Me.CheckBox2.TabIndex = 44
        Me.CheckBox2.Text = "Regime Forfaitaire"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox4.Controls.Add(Me.RadioButton8)
        Me.GroupBox4.Controls.Add(Me.RadioButton9)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(13, 327)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(257, 133)
        Me.GroupBox4.TabIndex = 43
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Code Article"
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PreferencesBindingSource, "code_prod_auto", True))
        Me.RadioButton8.Location = New System.Drawing.Point(30, 93)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(166, 17)
        Me.RadioButton8.TabIndex = 8
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "Codification Automatique"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PreferencesBindingSource, "code_prod_man", True))
        Me.RadioButton9.Location = New System.Drawing.Point(30, 43)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(137, 17)
        Me.RadioButton9.TabIndex = 7
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "Codification Manuel"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Beige
        Me.GroupBox5.Controls.Add(Me.RadioButton12)
        Me.GroupBox5.Controls.Add(Me.RadioButton13)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Green
        Me.GroupBox5.Location = New System.Drawing.Point(572, 327)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(248, 133)
        Me.GroupBox5.TabIndex = 43
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Code Fournisseur"
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PreferencesBindingSource, "code_four_Auto", True))
        Me.RadioButton12.Location = New System.Drawing.Point(39, 93)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(166, 17)
        Me.RadioButton12.TabIndex = 8
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "Codification Automatique"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PreferencesBindingSource, "code_four_man", True))
        Me.RadioButton13.Location = New System.Drawing.Point(39, 43)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(137, 17)
        Me.RadioButton13.TabIndex = 7
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "Codification Manuel"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox6.Controls.Add(Me.RadioButton10)
        Me.GroupBox6.Controls.Add(Me.RadioButton11)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Location = New System.Drawing.Point(289, 327)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(257, 133)
        Me.GroupBox6.TabIndex = 42
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Code Client"
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PreferencesBindingSource, "code_cli_auto", True))
        Me.RadioButton10.Location = New System.Drawing.Point(30, 93)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(166, 17)
        Me.RadioButton10.TabIndex = 8
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "Codification Automatique"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PreferencesBindingSource, "code_cli_man", True))
        Me.RadioButton11.Location = New System.Drawing.Point(30, 43)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(137, 17)
        Me.RadioButton11.TabIndex = 7
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "Codification Manuel"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox3.Controls.Add(Me.RadioButton7)
        Me.GroupBox3.Controls.Add(Me.RadioButton6)
        Me.GroupBox3.Controls.Add(Me.RadioButton5)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(549, 19)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(271, 254)
        Me.GroupBox3.TabIndex = 40
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Màj Prix"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PreferencesBindingSource, "pv_manuel", True))
        Me.RadioButton7.ForeColor = System.Drawing.Color.RoyalBlue
        Me.RadioButton7.Location = New System.Drawing.Point(36, 209)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(119, 17)
        Me.RadioButton7.TabIndex = 4
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Prix Màj Manuel "
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PreferencesBindingSource, "pv_pmp", True))
        Me.RadioButton6.ForeColor = System.Drawing.Color.RoyalBlue
        Me.RadioButton6.Location = New System.Drawing.Point(36, 49)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(51, 17)
        Me.RadioButton6.TabIndex = 3
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "PMP"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PreferencesBindingSource, "pv_pachat", True))
        Me.RadioButton5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.RadioButton5.Location = New System.Drawing.Point(36, 129)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(148, 17)
        Me.RadioButton5.TabIndex = 2
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Màj avec Prix d'achat"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PreferencesBindingSource, "format_trois", True))
        Me.CheckBox1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Red
        Me.CheckBox1.Location = New System.Drawing.Point(13, 78)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(223, 24)
        Me.CheckBox1.TabIndex = 39
        Me.CheckBox1.Text = "Afficher Solde Client"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Linen
        Me.GroupBox2.Controls.Add(Tva_maxLabel)
        Me.GroupBox2.Controls.Add(Me.Tva_maxTextBox)
        Me.GroupBox2.Controls.Add(Tva_minLabel)
        Me.GroupBox2.Controls.Add(Me.Tva_minTextBox)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(305, 49)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(226, 78)
        Me.GroupBox2.TabIndex = 38
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Valeur de TVA %"
        '
        'Tva_maxTextBox
        '
        Me.Tva_maxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PreferencesBindingSource, "tva_max", True))
        Me.Tva_maxTextBox.Location = New System.Drawing.Point(105, 50)
        Me.Tva_maxTextBox.Name = "Tva_maxTextBox"
        Me.Tva_maxTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Tva_maxTextBox.TabIndex = 3
        '
        'Tva_minTextBox
        '
        Me.Tva_minTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PreferencesBindingSource, "tva_min", True))
        Me.Tva_minTextBox.Location = New System.Drawing.Point(105, 19)
        Me.Tva_minTextBox.Name = "Tva_minTextBox"
        Me.Tva_minTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Tva_minTextBox.TabIndex = 1
        '
        'Identif_chauffCheckBox
        '
        Me.Identif_chauffCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PreferencesBindingSource, "identif_chauff", True))
        Me.Identif_chauffCheckBox.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Identif_chauffCheckBox.ForeColor = System.Drawing.Color.Blue
        Me.Identif_chauffCheckBox.Location = New System.Drawing.Point(13, 50)
        Me.Identif_chauffCheckBox.Name = "Identif_chauffCheckBox"
        Me.Identif_chauffCheckBox.Size = New System.Drawing.Size(257, 24)
        Me.Identif_chauffCheckBox.TabIndex = 37
        Me.Identif_chauffCheckBox.Text = "Identification du Chauffeur "
        Me.Identif_chauffCheckBox.UseVisualStyleBackColor = True
        '
        'Arr_planButton
        '
        Me.Arr_planButton.Image = CType(resources.GetObject("Arr_planButton.Image"), System.Drawing.Image)
        Me.Arr_planButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Arr_planButton.Location = New System.Drawing.Point(452, 227)
        Me.Arr_planButton.Name = "Arr_planButton"
        Me.Arr_planButton.Size = New System.Drawing.Size(79, 23)
        Me.Arr_planButton.TabIndex = 33
        Me.Arr_planButton.Text = "   Définir"
        Me.Arr_planButton.UseVisualStyleBackColor = True
        '
        'sauvegarde_Button
        '
        Me.sauvegarde_Button.Image = CType(resources.GetObject("sauvegarde_Button.Image"), System.Drawing.Image)
        Me.sauvegarde_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.sauvegarde_Button.Location = New System.Drawing.Point(452, 184)
        Me.sauvegarde_Button.Name = "sauvegarde_Button"
        Me.sauvegarde_Button.Size = New System.Drawing.Size(79, 23)
        Me.sauvegarde_Button.TabIndex = 32
        Me.sauvegarde_Button.Text = "   Définir"
        Me.sauvegarde_Button.UseVisualStyleBackColor = True
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PreferencesBindingSource, "date_jour", True))
        Me.MaskedTextBox1.Enabled = False
        Me.MaskedTextBox1.ForeColor = System.Drawing.Color.Blue
        Me.MaskedTextBox1.Location = New System.Drawing.Point(404, 19)
        Me.MaskedTextBox1.Mask = "00/00/0000"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.ReadOnly = True
        Me.MaskedTextBox1.Size = New System.Drawing.Size(127, 20)
        Me.MaskedTextBox1.TabIndex = 31
        Me.MaskedTextBox1.ValidatingType = GetType(Date)
        '
        'ExTextBox
        '
        Me.ExTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PreferencesBindingSource, "ex", True))
        Me.ExTextBox.Location = New System.Drawing.Point(127, 19)
        Me.ExTextBox.Name = "ExTextBox"
        Me.ExTextBox.ReadOnly = True
        Me.ExTextBox.Size = New System.Drawing.Size(127, 20)
        Me.ExTextBox.TabIndex = 1
        '
        'Chemin_sauvegardeTextBox
        '
        Me.Chemin_sauvegardeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PreferencesBindingSource, "chemin_sauvegarde", True))
        Me.Chemin_sauvegardeTextBox.Enabled = False
        Me.Chemin_sauvegardeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chemin_sauvegardeTextBox.Location = New System.Drawing.Point(143, 184)
        Me.Chemin_sauvegardeTextBox.Name = "Chemin_sauvegardeTextBox"
        Me.Chemin_sauvegardeTextBox.Size = New System.Drawing.Size(302, 23)
        Me.Chemin_sauvegardeTextBox.TabIndex = 23
        '
        'chemin_Text_Box
        '
        Me.chemin_Text_Box.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PreferencesBindingSource, "font_ecran", True))
        Me.chemin_Text_Box.Enabled = False
        Me.chemin_Text_Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chemin_Text_Box.Location = New System.Drawing.Point(143, 227)
        Me.chemin_Text_Box.Name = "chemin_Text_Box"
        Me.chemin_Text_Box.Size = New System.Drawing.Size(302, 23)
        Me.chemin_Text_Box.TabIndex = 27
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.InsetDouble
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ok_Button, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(641, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(195, 51)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'cancel_Button
        '
        Me.cancel_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cancel_Button.Image = CType(resources.GetObject("cancel_Button.Image"), System.Drawing.Image)
        Me.cancel_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cancel_Button.Location = New System.Drawing.Point(102, 6)
        Me.cancel_Button.Name = "cancel_Button"
        Me.cancel_Button.Size = New System.Drawing.Size(87, 39)
        Me.cancel_Button.TabIndex = 1
        Me.cancel_Button.Text = "&Annuler"
        Me.cancel_Button.UseVisualStyleBackColor = True
        '
        'ok_Button
        '
        Me.ok_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ok_Button.Image = CType(resources.GetObject("ok_Button.Image"), System.Drawing.Image)
        Me.ok_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ok_Button.Location = New System.Drawing.Point(6, 6)
        Me.ok_Button.Name = "ok_Button"
        Me.ok_Button.Size = New System.Drawing.Size(87, 39)
        Me.ok_Button.TabIndex = 0
        Me.ok_Button.Text = "&Ok"
        Me.ok_Button.UseVisualStyleBackColor = True
        '
        'PreferencesTableAdapter
        '
        Me.PreferencesTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.preferencesTableAdapter = Me.PreferencesTableAdapter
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
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Parametre_Form
        '
        Me.AcceptButton = Me.ok_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(840, 545)
        Me.Controls.Add(Me.SplitContainer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Parametre_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Paramétres"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.PreferencesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Renvora2017DataSet As IxroRa.Renvora2017DataSet
    Friend WithEvents PreferencesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PreferencesTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter
    Friend WithEvents TableAdapterManager As IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager
    Friend WithEvents ExTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Chemin_sauvegardeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents chemin_Text_Box As System.Windows.Forms.TextBox
    Friend WithEvents sauvegarde_Button As System.Windows.Forms.Button
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Arr_planButton As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cancel_Button As System.Windows.Forms.Button
    Friend WithEvents ok_Button As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Identif_chauffCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Tva_maxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tva_minTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
End Class
