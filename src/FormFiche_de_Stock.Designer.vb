<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFiche_de_Stock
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Total_entree_par_prodLabel As System.Windows.Forms.Label
        Dim Total_sortie_par_prodLabel As System.Windows.Forms.Label
        Dim Qtite_restant_prodLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormFiche_de_Stock))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Article_TextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Fiche_StockDataGridView = New System.Windows.Forms.DataGridView()
        Me.Fiche_StockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_tiers = New IxroRa.DataSet_tiers()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Qtite_restant_prodTextBox = New System.Windows.Forms.TextBox()
        Me.Total_sortie_par_prodTextBox = New System.Windows.Forms.TextBox()
        Me.Tot_Sortie_ProdBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Total_entree_par_prodTextBox = New System.Windows.Forms.TextBox()
        Me.Tot_Entree_ProdBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qtite_restante_par_prodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Fiche_StockTableAdapter = New IxroRa.DataSet_tiersTableAdapters.Fiche_StockTableAdapter()
        Me.TableAdapterManager = New IxroRa.DataSet_tiersTableAdapters.TableAdapterManager()
        Me.Tot_Entree_ProdTableAdapter = New IxroRa.DataSet_tiersTableAdapters.Tot_Entree_ProdTableAdapter()
        Me.Tot_Sortie_ProdTableAdapter = New IxroRa.DataSet_tiersTableAdapters.Tot_Sortie_ProdTableAdapter()
        Me.Qtite_restante_par_prodTableAdapter = New IxroRa.DataSet_tiersTableAdapters.Qtite_restante_par_prodTableAdapter()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.code_doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Total_entree_par_prodLabel = New System.Windows.Forms.Label()
        Total_sortie_par_prodLabel = New System.Windows.Forms.Label()
        Qtite_restant_prodLabel = New System.Windows.Forms.Label()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.Fiche_StockDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fiche_StockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tot_Sortie_ProdBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tot_Entree_ProdBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qtite_restante_par_prodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Total_entree_par_prodLabel
        '
        Total_entree_par_prodLabel.AutoSize = True
        Total_entree_par_prodLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Total_entree_par_prodLabel.Location = New System.Drawing.Point(324, 21)
        Total_entree_par_prodLabel.Name = "Total_entree_par_prodLabel"
        Total_entree_par_prodLabel.Size = New System.Drawing.Size(100, 18)
        Total_entree_par_prodLabel.TabIndex = 2
        Total_entree_par_prodLabel.Text = "Total Entree"
        '
        'Total_sortie_par_prodLabel
        '
        Total_sortie_par_prodLabel.AutoSize = True
        Total_sortie_par_prodLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Total_sortie_par_prodLabel.Location = New System.Drawing.Point(324, 50)
        Total_sortie_par_prodLabel.Name = "Total_sortie_par_prodLabel"
        Total_sortie_par_prodLabel.Size = New System.Drawing.Size(96, 18)
        Total_sortie_par_prodLabel.TabIndex = 3
        Total_sortie_par_prodLabel.Text = "Total Sortie"
        '
        'Qtite_restant_prodLabel
        '
        Qtite_restant_prodLabel.AutoSize = True
        Qtite_restant_prodLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Qtite_restant_prodLabel.Location = New System.Drawing.Point(646, 21)
        Qtite_restant_prodLabel.Name = "Qtite_restant_prodLabel"
        Qtite_restant_prodLabel.Size = New System.Drawing.Size(138, 18)
        Qtite_restant_prodLabel.TabIndex = 4
        Qtite_restant_prodLabel.Text = "Restant en Stock"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.AliceBlue
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.Khaki
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Article_TextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1039, 562)
        Me.SplitContainer1.SplitterDistance = 58
        Me.SplitContainer1.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(911, 17)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(97, 26)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "     Imprimer"
        Me.ToolTip1.SetToolTip(Me.Button2, "Imprimer l'Etat de Stock")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(640, 17)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(97, 26)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "     Sélectionner"
        Me.ToolTip1.SetToolTip(Me.Button1, "Séléctionner un Article")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Article_TextBox
        '
        Me.Article_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Article_TextBox.ForeColor = System.Drawing.Color.Red
        Me.Article_TextBox.Location = New System.Drawing.Point(130, 17)
        Me.Article_TextBox.Name = "Article_TextBox"
        Me.Article_TextBox.ReadOnly = True
        Me.Article_TextBox.Size = New System.Drawing.Size(490, 26)
        Me.Article_TextBox.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(63, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Article :"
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.Fiche_StockDataGridView)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.AutoScroll = True
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.Color.Khaki
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button4)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer2.Panel2.Controls.Add(Qtite_restant_prodLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Qtite_restant_prodTextBox)
        Me.SplitContainer2.Panel2.Controls.Add(Total_sortie_par_prodLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Total_sortie_par_prodTextBox)
        Me.SplitContainer2.Panel2.Controls.Add(Total_entree_par_prodLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Total_entree_par_prodTextBox)
        Me.SplitContainer2.Size = New System.Drawing.Size(1039, 500)
        Me.SplitContainer2.SplitterDistance = 410
        Me.SplitContainer2.TabIndex = 0
        '
        'Fiche_StockDataGridView
        '
        Me.Fiche_StockDataGridView.AllowUserToAddRows = False
        Me.Fiche_StockDataGridView.AllowUserToDeleteRows = False
        Me.Fiche_StockDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Fiche_StockDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Fiche_StockDataGridView.AutoGenerateColumns = False
        Me.Fiche_StockDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Fiche_StockDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Fiche_StockDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn12, Me.code_doc})
        Me.Fiche_StockDataGridView.DataSource = Me.Fiche_StockBindingSource
        Me.Fiche_StockDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Fiche_StockDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Fiche_StockDataGridView.Name = "Fiche_StockDataGridView"
        Me.Fiche_StockDataGridView.ReadOnly = True
        Me.Fiche_StockDataGridView.Size = New System.Drawing.Size(1035, 406)
        Me.Fiche_StockDataGridView.TabIndex = 0
        '
        'Fiche_StockBindingSource
        '
        Me.Fiche_StockBindingSource.DataMember = "Fiche_Stock"
        Me.Fiche_StockBindingSource.DataSource = Me.DataSet_tiers
        '
        'DataSet_tiers
        '
        Me.DataSet_tiers.DataSetName = "DataSet_tiers"
        Me.DataSet_tiers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Button3.Location = New System.Drawing.Point(29, 48)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(26, 20)
        Me.Button3.TabIndex = 21
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.LightCoral
        Me.Button4.Location = New System.Drawing.Point(29, 22)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(26, 20)
        Me.Button4.TabIndex = 20
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(73, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 15)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Sortie de Stock"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(73, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 15)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Entrée en Stock"
        '
        'Qtite_restant_prodTextBox
        '
        Me.Qtite_restant_prodTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qtite_restant_prodTextBox.ForeColor = System.Drawing.Color.Blue
        Me.Qtite_restant_prodTextBox.Location = New System.Drawing.Point(807, 18)
        Me.Qtite_restant_prodTextBox.Name = "Qtite_restant_prodTextBox"
        Me.Qtite_restant_prodTextBox.Size = New System.Drawing.Size(169, 24)
        Me.Qtite_restant_prodTextBox.TabIndex = 5
        Me.Qtite_restant_prodTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Total_sortie_par_prodTextBox
        '
        Me.Total_sortie_par_prodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tot_Sortie_ProdBindingSource, "Total_sortie_par_prod", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N0"))
        Me.Total_sortie_par_prodTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_sortie_par_prodTextBox.ForeColor = System.Drawing.Color.Red
        Me.Total_sortie_par_prodTextBox.Location = New System.Drawing.Point(440, 47)
        Me.Total_sortie_par_prodTextBox.Name = "Total_sortie_par_prodTextBox"
        Me.Total_sortie_par_prodTextBox.Size = New System.Drawing.Size(182, 24)
        Me.Total_sortie_par_prodTextBox.TabIndex = 4
        Me.Total_sortie_par_prodTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tot_Sortie_ProdBindingSource
        '
        Me.Tot_Sortie_ProdBindingSource.DataMember = "Tot_Sortie_Prod"
        Me.Tot_Sortie_ProdBindingSource.DataSource = Me.DataSet_tiers
        '
        'Total_entree_par_prodTextBox
        '
        Me.Total_entree_par_prodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tot_Entree_ProdBindingSource, "Total_entree_par_prod", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N0"))
        Me.Total_entree_par_prodTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_entree_par_prodTextBox.ForeColor = System.Drawing.Color.Green
        Me.Total_entree_par_prodTextBox.Location = New System.Drawing.Point(440, 18)
        Me.Total_entree_par_prodTextBox.Name = "Total_entree_par_prodTextBox"
        Me.Total_entree_par_prodTextBox.Size = New System.Drawing.Size(180, 24)
        Me.Total_entree_par_prodTextBox.TabIndex = 3
        Me.Total_entree_par_prodTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tot_Entree_ProdBindingSource
        '
        Me.Tot_Entree_ProdBindingSource.DataMember = "Tot_Entree_Prod"
        Me.Tot_Entree_ProdBindingSource.DataSource = Me.DataSet_tiers
        '
        'Qtite_restante_par_prodBindingSource
        '
        Me.Qtite_restante_par_prodBindingSource.DataMember = "Qtite_restante_par_prod"
        Me.Qtite_restante_par_prodBindingSource.DataSource = Me.DataSet_tiers
        '
        'Fiche_StockTableAdapter
        '
        Me.Fiche_StockTableAdapter.ClearBeforeFill = True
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
        'Tot_Entree_ProdTableAdapter
        '
        Me.Tot_Entree_ProdTableAdapter.ClearBeforeFill = True
        '
        'Tot_Sortie_ProdTableAdapter
        '
        Me.Tot_Sortie_ProdTableAdapter.ClearBeforeFill = True
        '
        'Qtite_restante_par_prodTableAdapter
        '
        Me.Qtite_restante_par_prodTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "E_S"
        Me.DataGridViewTextBoxColumn15.HeaderText = "E/S"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 51
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "libelle_doc"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Type document"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 97
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "num_Bon"
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn2.HeaderText = "N° Bon"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 61
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "date_bon"
        DataGridViewCellStyle3.Format = "d"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn3.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Tiers"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Client/Fournisseur/Imput."
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "libelle_prod"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Désignation Produit"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Qtite"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn10.HeaderText = "Qtité"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "prix"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle5.Format = "n2"
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn12.HeaderText = "Prix"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 49
        '
        'code_doc
        '
        Me.code_doc.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.code_doc.DataPropertyName = "stock"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Blue
        Me.code_doc.DefaultCellStyle = DataGridViewCellStyle6
        Me.code_doc.HeaderText = "Stock Final"
        Me.code_doc.Name = "code_doc"
        Me.code_doc.ReadOnly = True
        Me.code_doc.Width = 78
        '
        'FormFiche_de_Stock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1039, 562)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "FormFiche_de_Stock"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fiche de Stock"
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
        CType(Me.Fiche_StockDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fiche_StockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tot_Sortie_ProdBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tot_Entree_ProdBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qtite_restante_par_prodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Article_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents DataSet_tiers As IxroRa.DataSet_tiers
    Friend WithEvents Fiche_StockBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fiche_StockTableAdapter As IxroRa.DataSet_tiersTableAdapters.Fiche_StockTableAdapter
    Friend WithEvents TableAdapterManager As IxroRa.DataSet_tiersTableAdapters.TableAdapterManager
    Friend WithEvents Fiche_StockDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Tot_Entree_ProdBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tot_Entree_ProdTableAdapter As IxroRa.DataSet_tiersTableAdapters.Tot_Entree_ProdTableAdapter
    Friend WithEvents Tot_Sortie_ProdBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tot_Sortie_ProdTableAdapter As IxroRa.DataSet_tiersTableAdapters.Tot_Sortie_ProdTableAdapter
    Friend WithEvents Qtite_restante_par_prodBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qtite_restante_par_prodTableAdapter As IxroRa.DataSet_tiersTableAdapters.Qtite_restante_par_prodTableAdapter
    Friend WithEvents Qtite_restant_prodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Total_sortie_par_prodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Total_entree_par_prodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents code_doc As DataGridViewTextBoxColumn
End Class
