<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Caisse_Journaliere_Form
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
        Dim Tot_encaissementLabel As System.Windows.Forms.Label
        Dim Tot_decaissementLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Caisse_Journaliere_Form))
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.valider_Button = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CaissesentrepriseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.d2 = New System.Windows.Forms.MaskedTextBox()
        Me.d1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Tot_recetteDataGridView = New System.Windows.Forms.DataGridView()
        Me.Tot_recetteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tresorerie_DataSet = New IxroRa.Tresorerie_DataSet()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.solde_init_TextBox = New System.Windows.Forms.TextBox()
        Me.recette_net_TextBox = New System.Windows.Forms.TextBox()
        Me.Tot_decaissementTextBox = New System.Windows.Forms.TextBox()
        Me.TotaldecaissementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tot_encaissementTextBox = New System.Windows.Forms.TextBox()
        Me.TotalencaissementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Caisses_entrepriseTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.caisses_entrepriseTableAdapter()
        Me.Tot_recetteTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.tot_recetteTableAdapter()
        Me.TableAdapterManager = New IxroRa.Tresorerie_DataSetTableAdapters.TableAdapterManager()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Solde_init_par_compteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Solde_init_par_compteTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.solde_init_par_compteTableAdapter()
        Me.Solde_avant_dateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Solde_avant_dateTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.solde_avant_dateTableAdapter()
        Me.Total_encaissementTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.total_encaissementTableAdapter()
        Me.Total_decaissementTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.total_decaissementTableAdapter()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Tot_encaissementLabel = New System.Windows.Forms.Label()
        Tot_decaissementLabel = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CaissesentrepriseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.Tot_recetteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tot_recetteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotaldecaissementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalencaissementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Solde_init_par_compteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Solde_avant_dateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tot_encaissementLabel
        '
        Tot_encaissementLabel.AutoSize = True
        Tot_encaissementLabel.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tot_encaissementLabel.Location = New System.Drawing.Point(323, 21)
        Tot_encaissementLabel.Name = "Tot_encaissementLabel"
        Tot_encaissementLabel.Size = New System.Drawing.Size(112, 17)
        Tot_encaissementLabel.TabIndex = 0
        Tot_encaissementLabel.Text = "Tot. Encaissment"
        '
        'Tot_decaissementLabel
        '
        Tot_decaissementLabel.AutoSize = True
        Tot_decaissementLabel.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Tot_decaissementLabel.Location = New System.Drawing.Point(661, 21)
        Tot_decaissementLabel.Name = "Tot_decaissementLabel"
        Tot_decaissementLabel.Size = New System.Drawing.Size(116, 17)
        Tot_decaissementLabel.TabIndex = 2
        Tot_decaissementLabel.Text = "Tot. Décaissment "
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.Red
        Label4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Label4.ForeColor = System.Drawing.Color.White
        Label4.Location = New System.Drawing.Point(1024, 25)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(109, 19)
        Label4.TabIndex = 4
        Label4.Text = "Total Recette :"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Label5.Location = New System.Drawing.Point(24, 21)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(83, 17)
        Label5.TabIndex = 4
        Label5.Text = "Solde Initial"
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.valider_Button)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.d2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.d1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1354, 661)
        Me.SplitContainer1.SplitterDistance = 54
        Me.SplitContainer1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1273, 7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Imprimer la Recette")
        '
        'valider_Button
        '
        Me.valider_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valider_Button.Image = CType(resources.GetObject("valider_Button.Image"), System.Drawing.Image)
        Me.valider_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.valider_Button.Location = New System.Drawing.Point(1098, 10)
        Me.valider_Button.Name = "valider_Button"
        Me.valider_Button.Size = New System.Drawing.Size(93, 30)
        Me.valider_Button.TabIndex = 6
        Me.valider_Button.Text = "  Valider"
        Me.valider_Button.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.CaissesentrepriseBindingSource
        Me.ComboBox1.DisplayMember = "libelle"
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(689, 15)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(380, 23)
        Me.ComboBox1.TabIndex = 5
        Me.ComboBox1.ValueMember = "caisse_idf"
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
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(537, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 18)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Caisse ou Compte ?"
        '
        'd2
        '
        Me.d2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d2.Location = New System.Drawing.Point(326, 16)
        Me.d2.Mask = "00/00/0000"
        Me.d2.Name = "d2"
        Me.d2.Size = New System.Drawing.Size(130, 21)
        Me.d2.TabIndex = 3
        Me.d2.ValidatingType = GetType(Date)
        '
        'd1
        '
        Me.d1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d1.Location = New System.Drawing.Point(125, 16)
        Me.d1.Mask = "00/00/0000"
        Me.d1.Name = "d1"
        Me.d1.Size = New System.Drawing.Size(130, 21)
        Me.d1.TabIndex = 2
        Me.d1.ValidatingType = GetType(Date)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(268, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Au :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Période du :"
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.Tot_recetteDataGridView)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.AutoScroll = True
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.Color.Khaki
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button4)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label6)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label7)
        Me.SplitContainer2.Panel2.Controls.Add(Label5)
        Me.SplitContainer2.Panel2.Controls.Add(Me.solde_init_TextBox)
        Me.SplitContainer2.Panel2.Controls.Add(Label4)
        Me.SplitContainer2.Panel2.Controls.Add(Me.recette_net_TextBox)
        Me.SplitContainer2.Panel2.Controls.Add(Tot_decaissementLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Tot_decaissementTextBox)
        Me.SplitContainer2.Panel2.Controls.Add(Tot_encaissementLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Tot_encaissementTextBox)
        Me.SplitContainer2.Size = New System.Drawing.Size(1354, 603)
        Me.SplitContainer2.SplitterDistance = 526
        Me.SplitContainer2.TabIndex = 0
        '
        'Tot_recetteDataGridView
        '
        Me.Tot_recetteDataGridView.AllowUserToAddRows = False
        Me.Tot_recetteDataGridView.AllowUserToDeleteRows = False
        Me.Tot_recetteDataGridView.AllowUserToOrderColumns = True
        Me.Tot_recetteDataGridView.AutoGenerateColumns = False
        Me.Tot_recetteDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Tot_recetteDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tot_recetteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7})
        Me.Tot_recetteDataGridView.DataSource = Me.Tot_recetteBindingSource
        Me.Tot_recetteDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tot_recetteDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Tot_recetteDataGridView.Name = "Tot_recetteDataGridView"
        Me.Tot_recetteDataGridView.ReadOnly = True
        Me.Tot_recetteDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Tot_recetteDataGridView.Size = New System.Drawing.Size(1350, 522)
        Me.Tot_recetteDataGridView.TabIndex = 0
        '
        'Tot_recetteBindingSource
        '
        Me.Tot_recetteBindingSource.DataMember = "tot_recette"
        Me.Tot_recetteBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Tresorerie_DataSet
        '
        Me.Tresorerie_DataSet.DataSetName = "Tresorerie_DataSet"
        Me.Tresorerie_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Button3.Location = New System.Drawing.Point(326, 48)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(26, 20)
        Me.Button3.TabIndex = 25
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.LightCoral
        Me.Button4.Location = New System.Drawing.Point(141, 48)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(26, 20)
        Me.Button4.TabIndex = 24
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(367, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 15)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Encaissements"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(183, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(92, 15)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Décaissements"
        '
        'solde_init_TextBox
        '
        Me.solde_init_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.solde_init_TextBox.Location = New System.Drawing.Point(141, 18)
        Me.solde_init_TextBox.Name = "solde_init_TextBox"
        Me.solde_init_TextBox.Size = New System.Drawing.Size(165, 24)
        Me.solde_init_TextBox.TabIndex = 5
        Me.solde_init_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'recette_net_TextBox
        '
        Me.recette_net_TextBox.BackColor = System.Drawing.Color.Red
        Me.recette_net_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.recette_net_TextBox.ForeColor = System.Drawing.Color.White
        Me.recette_net_TextBox.Location = New System.Drawing.Point(1139, 18)
        Me.recette_net_TextBox.Name = "recette_net_TextBox"
        Me.recette_net_TextBox.Size = New System.Drawing.Size(185, 29)
        Me.recette_net_TextBox.TabIndex = 5
        Me.recette_net_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tot_decaissementTextBox
        '
        Me.Tot_decaissementTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TotaldecaissementBindingSource, "tot_decaissement", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.Tot_decaissementTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tot_decaissementTextBox.ForeColor = System.Drawing.Color.Red
        Me.Tot_decaissementTextBox.Location = New System.Drawing.Point(817, 18)
        Me.Tot_decaissementTextBox.Name = "Tot_decaissementTextBox"
        Me.Tot_decaissementTextBox.Size = New System.Drawing.Size(173, 24)
        Me.Tot_decaissementTextBox.TabIndex = 3
        Me.Tot_decaissementTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotaldecaissementBindingSource
        '
        Me.TotaldecaissementBindingSource.DataMember = "total_decaissement"
        Me.TotaldecaissementBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Tot_encaissementTextBox
        '
        Me.Tot_encaissementTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TotalencaissementBindingSource, "tot_encaissement", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.Tot_encaissementTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tot_encaissementTextBox.ForeColor = System.Drawing.Color.Green
        Me.Tot_encaissementTextBox.Location = New System.Drawing.Point(469, 20)
        Me.Tot_encaissementTextBox.Name = "Tot_encaissementTextBox"
        Me.Tot_encaissementTextBox.Size = New System.Drawing.Size(173, 24)
        Me.Tot_encaissementTextBox.TabIndex = 1
        Me.Tot_encaissementTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalencaissementBindingSource
        '
        Me.TotalencaissementBindingSource.DataMember = "total_encaissement"
        Me.TotalencaissementBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Caisses_entrepriseTableAdapter
        '
        Me.Caisses_entrepriseTableAdapter.ClearBeforeFill = True
        '
        'Tot_recetteTableAdapter
        '
        Me.Tot_recetteTableAdapter.ClearBeforeFill = True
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
        'Solde_init_par_compteBindingSource
        '
        Me.Solde_init_par_compteBindingSource.DataMember = "solde_init_par_compte"
        Me.Solde_init_par_compteBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Solde_init_par_compteTableAdapter
        '
        Me.Solde_init_par_compteTableAdapter.ClearBeforeFill = True
        '
        'Solde_avant_dateBindingSource
        '
        Me.Solde_avant_dateBindingSource.DataMember = "solde_avant_date"
        Me.Solde_avant_dateBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Solde_avant_dateTableAdapter
        '
        Me.Solde_avant_dateTableAdapter.ClearBeforeFill = True
        '
        'Total_encaissementTableAdapter
        '
        Me.Total_encaissementTableAdapter.ClearBeforeFill = True
        '
        'Total_decaissementTableAdapter
        '
        Me.Total_decaissementTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "date_oper"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle21.Format = "d"
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn1.HeaderText = "Date "
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Tiers"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn2.HeaderText = "Tiers"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 454
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "mode_pmt"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Mode PMT"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Encais"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle23.Format = "n2"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn4.HeaderText = "Encaissement"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Decais"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle24.Format = "n2"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn5.HeaderText = "Décaissement"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Obs"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Observation"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 453
        '
        'Caisse_Journaliere_Form
        '
        Me.AcceptButton = Me.valider_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1354, 661)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "Caisse_Journaliere_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recette par caisse"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CaissesentrepriseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.Tot_recetteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tot_recetteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotaldecaissementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalencaissementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Solde_init_par_compteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Solde_avant_dateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents valider_Button As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents d2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents d1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Renvora2017DataSet As IxroRa.Renvora2017DataSet
    Friend WithEvents CaissesentrepriseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Caisses_entrepriseTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.caisses_entrepriseTableAdapter
    Friend WithEvents Tresorerie_DataSet As IxroRa.Tresorerie_DataSet
    Friend WithEvents Tot_recetteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tot_recetteTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.tot_recetteTableAdapter
    Friend WithEvents TableAdapterManager As IxroRa.Tresorerie_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Tot_recetteDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents solde_init_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents recette_net_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tot_decaissementTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tot_encaissementTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Solde_init_par_compteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Solde_init_par_compteTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.solde_init_par_compteTableAdapter
    Friend WithEvents Solde_avant_dateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Solde_avant_dateTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.solde_avant_dateTableAdapter
    Friend WithEvents TotaldecaissementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TotalencaissementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Total_encaissementTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.total_encaissementTableAdapter
    Friend WithEvents Total_decaissementTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.total_decaissementTableAdapter
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
