Partial Class Demmarage_Form
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Demmarage_Form))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.F1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.F2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.F3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.F4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.f5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.f6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.f7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator()
        Me.ChangerLaSession = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AchatsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.A7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator35 = New System.Windows.Forms.ToolStripSeparator()
        Me.A8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.A1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.A2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.A3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator()
        Me.A5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.A4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.A6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VentesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.v1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.v2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.v3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.v4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.v14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.v5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.v6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.v7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.bellenix = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.v8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator36 = New System.Windows.Forms.ToolStripSeparator()
        Me.v9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.v10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.v11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.v12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.v13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bon_production_Menue = New System.Windows.Forms.ToolStripMenuItem()
        Me.E1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.E2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.E3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ST11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.E4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.E5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BT = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator34 = New System.Windows.Forms.ToolStripSeparator()
        Me.ST8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.BAv = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrésorerieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.T1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.T2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.T3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.T4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.T5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.T9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.T6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.T7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator32 = New System.Windows.Forms.ToolStripSeparator()
        Me.T8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ST1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ST2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ST3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ST4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ST5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator33 = New System.Windows.Forms.ToolStripSeparator()
        Me.ST6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ST7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator37 = New System.Windows.Forms.ToolStripSeparator()
        Me.ST9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ST10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ETF = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiversToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.D1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.D3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.D4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.D5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.D6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.D7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.D8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.D9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.D10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.D11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.D12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.D13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalendrierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculatriceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThémesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AcheterLicenceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AProposToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.bt1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.bt2 = New System.Windows.Forms.ToolStripButton()
        Me.bt3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.bt6 = New System.Windows.Forms.ToolStripButton()
        Me.btn13 = New System.Windows.Forms.ToolStripButton()
        Me.bt5 = New System.Windows.Forms.ToolStripButton()
        Me.bt4 = New System.Windows.Forms.ToolStripButton()
        Me.bt7 = New System.Windows.Forms.ToolStripButton()
        Me.bt8 = New System.Windows.Forms.ToolStripButton()
        Me.bt9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.bt12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel8 = New System.Windows.Forms.ToolStripLabel()
        Me.date_temp = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel9 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel10 = New System.Windows.Forms.ToolStripLabel()
        Me.terminer = New System.Windows.Forms.ToolStripButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.prod_min = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tab_bord = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pied1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pied2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Exercice = New System.Windows.Forms.ToolStripStatusLabel()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox = New System.Windows.Forms.PictureBox()
        Me.Tableau_BordPanel = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.op8 = New System.Windows.Forms.PictureBox()
        Me.op7 = New System.Windows.Forms.PictureBox()
        Me.bl_non_livrer = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.op6 = New System.Windows.Forms.PictureBox()
        Me.op5 = New System.Windows.Forms.PictureBox()
        Me.prod_max = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.op4 = New System.Windows.Forms.PictureBox()
        Me.op3 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.op2 = New System.Windows.Forms.PictureBox()
        Me.op1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.cmd_depasse_Label = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.op9 = New System.Windows.Forms.PictureBox()
        Me.op10 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.cmd_actives_Label = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Un_utilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_tiers = New IxroRa.DataSet_tiers()
        Me.Un_utilisateurTableAdapter = New IxroRa.DataSet_tiersTableAdapters.un_utilisateurTableAdapter()
        Me.TableAdapterManager2 = New IxroRa.DataSet_tiersTableAdapters.TableAdapterManager()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.DosseirBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DossierDataSet = New IxroRa.DossierDataSet()
        Me.DosseirTableAdapter = New IxroRa.DossierDataSetTableAdapters.DosseirTableAdapter()
        Me.TableAdapterManager = New IxroRa.DossierDataSetTableAdapters.TableAdapterManager()
        Me.Commandes_depasseesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Divers = New IxroRa.DataSet_Divers()
        Me.Commandes_activesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Commandes_activesTableAdapter = New IxroRa.DataSet_DiversTableAdapters.commandes_activesTableAdapter()
        Me.TableAdapterManager3 = New IxroRa.DataSet_DiversTableAdapters.TableAdapterManager()
        Me.Commandes_depasseesTableAdapter = New IxroRa.DataSet_DiversTableAdapters.commandes_depasseesTableAdapter()
        Me.Produits_en_ruptureBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Produits_en_ruptureTableAdapter = New IxroRa.DataSet_DiversTableAdapters.Produits_en_ruptureTableAdapter()
        Me.BLs_non_LivrerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BLs_non_LivrerTableAdapter = New IxroRa.DataSet_DiversTableAdapters.BLs_non_LivrerTableAdapter()
        Me.Produit_inferieur_MinBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Produit_inferieur_MinTableAdapter = New IxroRa.DataSet_DiversTableAdapters.produit_inferieur_MinTableAdapter()
        Me.Produits_superieur_MaxBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Produits_superieur_MaxTableAdapter = New IxroRa.DataSet_DiversTableAdapters.produits_superieur_MaxTableAdapter()
        Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
        Me.PreferencesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PreferencesTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter()
        Me.TableAdapterManager1 = New IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager()
        Me.ExerciceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExerciceTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.ExerciceTableAdapter()
        Me.dossierLabel = New System.Windows.Forms.Label()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tableau_BordPanel.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.op8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.op7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.op6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.op5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.op4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.op3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.op2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.op1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.op9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.op10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.Un_utilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DosseirBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DossierDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Commandes_depasseesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Divers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Commandes_activesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Produits_en_ruptureBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BLs_non_LivrerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Produit_inferieur_MinBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Produits_superieur_MaxBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PreferencesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExerciceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Gray
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.AchatsToolStripMenuItem, Me.VentesToolStripMenuItem, Me.Bon_production_Menue, Me.TrésorerieToolStripMenuItem, Me.ToolStripMenuItem1, Me.DiversToolStripMenuItem1, Me.ExtraToolStripMenuItem, Me.AideToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1354, 28)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.F1, Me.F2, Me.F3, Me.ToolStripSeparator1, Me.F4, Me.ToolStripSeparator12, Me.f5, Me.f6, Me.f7, Me.ToolStripSeparator30, Me.ChangerLaSession, Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(67, 24)
        Me.FichierToolStripMenuItem.Text = "&Fichier"
        '
        'F1
        '
        Me.F1.Image = CType(resources.GetObject("F1.Image"), System.Drawing.Image)
        Me.F1.Name = "F1"
        Me.F1.Size = New System.Drawing.Size(273, 24)
        Me.F1.Text = "Dossiers ..."
        '
        'F2
        '
        Me.F2.BackColor = System.Drawing.SystemColors.Control
        Me.F2.Image = CType(resources.GetObject("F2.Image"), System.Drawing.Image)
        Me.F2.Name = "F2"
        Me.F2.Size = New System.Drawing.Size(273, 24)
        Me.F2.Text = "Paramétrage ..."
        '
        'F3
        '
        Me.F3.Image = CType(resources.GetObject("F3.Image"), System.Drawing.Image)
        Me.F3.Name = "F3"
        Me.F3.Size = New System.Drawing.Size(273, 24)
        Me.F3.Text = "Identification ..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(270, 6)
        '
        'F4
        '
        Me.F4.BackColor = System.Drawing.SystemColors.Control
        Me.F4.Image = CType(resources.GetObject("F4.Image"), System.Drawing.Image)
        Me.F4.Name = "F4"
        Me.F4.Size = New System.Drawing.Size(273, 24)
        Me.F4.Text = "&Utilisateurs"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(270, 6)
        '
        'f5
        '
        Me.f5.BackColor = System.Drawing.Color.Red
        Me.f5.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.f5.ForeColor = System.Drawing.Color.White
        Me.f5.Image = CType(resources.GetObject("f5.Image"), System.Drawing.Image)
        Me.f5.Name = "f5"
        Me.f5.Size = New System.Drawing.Size(273, 24)
        Me.f5.Text = "&Cloture Annuelle "
        '
        'f6
        '
        Me.f6.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.f6.Image = CType(resources.GetObject("f6.Image"), System.Drawing.Image)
        Me.f6.Name = "f6"
        Me.f6.Size = New System.Drawing.Size(273, 24)
        Me.f6.Text = "&Changement de l'Année"
        '
        'f7
        '
        Me.f7.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.f7.Image = CType(resources.GetObject("f7.Image"), System.Drawing.Image)
        Me.f7.Name = "f7"
        Me.f7.Size = New System.Drawing.Size(273, 24)
        Me.f7.Text = "Changement de la Date"
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(270, 6)
        '
        'ChangerLaSession
        '
        Me.ChangerLaSession.BackColor = System.Drawing.SystemColors.Control
        Me.ChangerLaSession.Image = CType(resources.GetObject("ChangerLaSession.Image"), System.Drawing.Image)
        Me.ChangerLaSession.Name = "ChangerLaSession"
        Me.ChangerLaSession.Size = New System.Drawing.Size(273, 24)
        Me.ChangerLaSession.Text = "&Connection d'un Utilisateur "
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Image = CType(resources.GetObject("QuitterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(273, 24)
        Me.QuitterToolStripMenuItem.Text = "&Quitter le Logiciel"
        '
        'AchatsToolStripMenuItem
        '
        Me.AchatsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.A7, Me.ToolStripSeparator35, Me.A8, Me.A1, Me.A2, Me.ToolStripSeparator23, Me.A3, Me.ToolStripSeparator31, Me.A5, Me.A4, Me.A6})
        Me.AchatsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.AchatsToolStripMenuItem.Name = "AchatsToolStripMenuItem"
        Me.AchatsToolStripMenuItem.Size = New System.Drawing.Size(69, 24)
        Me.AchatsToolStripMenuItem.Text = "&Achats"
        '
        'A7
        '
        Me.A7.Image = CType(resources.GetObject("A7.Image"), System.Drawing.Image)
        Me.A7.Name = "A7"
        Me.A7.Size = New System.Drawing.Size(297, 24)
        Me.A7.Text = "&Demande Achat"
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        Me.ToolStripSeparator35.Size = New System.Drawing.Size(294, 6)
        '
        'A8
        '
        Me.A8.Image = CType(resources.GetObject("A8.Image"), System.Drawing.Image)
        Me.A8.Name = "A8"
        Me.A8.Size = New System.Drawing.Size(297, 24)
        Me.A8.Text = "&Bon de Commande Fournisseur"
        '
        'A1
        '
        Me.A1.Image = CType(resources.GetObject("A1.Image"), System.Drawing.Image)
        Me.A1.Name = "A1"
        Me.A1.Size = New System.Drawing.Size(297, 24)
        Me.A1.Text = "&Bon de Réception"
        '
        'A2
        '
        Me.A2.Image = CType(resources.GetObject("A2.Image"), System.Drawing.Image)
        Me.A2.Name = "A2"
        Me.A2.Size = New System.Drawing.Size(297, 24)
        Me.A2.Text = "&Retour Fournisseur"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(294, 6)
        '
        'A3
        '
        Me.A3.BackColor = System.Drawing.Color.Red
        Me.A3.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.A3.ForeColor = System.Drawing.Color.White
        Me.A3.Name = "A3"
        Me.A3.Size = New System.Drawing.Size(297, 24)
        Me.A3.Text = "&Journal des Achats"
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.ToolStripSeparator31.Size = New System.Drawing.Size(294, 6)
        '
        'A5
        '
        Me.A5.BackColor = System.Drawing.Color.Red
        Me.A5.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.A5.ForeColor = System.Drawing.Color.White
        Me.A5.Name = "A5"
        Me.A5.Size = New System.Drawing.Size(297, 24)
        Me.A5.Text = "&Etat des Achats/Fournisseur"
        '
        'A4
        '
        Me.A4.Name = "A4"
        Me.A4.Size = New System.Drawing.Size(297, 24)
        Me.A4.Text = "&Etat des Achats/Produit"
        '
        'A6
        '
        Me.A6.Name = "A6"
        Me.A6.Size = New System.Drawing.Size(297, 24)
        Me.A6.Text = "&Etat des Achts/Famille"
        '
        'VentesToolStripMenuItem
        '
        Me.VentesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.v1, Me.ToolStripSeparator28, Me.v2, Me.v3, Me.ToolStripSeparator27, Me.v4, Me.v14, Me.ToolStripSeparator26, Me.v5, Me.ToolStripSeparator2, Me.v6, Me.v7, Me.bellenix, Me.ToolStripSeparator24, Me.v8, Me.ToolStripSeparator36, Me.v9, Me.v10, Me.v11, Me.v12, Me.v13})
        Me.VentesToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.VentesToolStripMenuItem.Name = "VentesToolStripMenuItem"
        Me.VentesToolStripMenuItem.Size = New System.Drawing.Size(68, 24)
        Me.VentesToolStripMenuItem.Text = "&Ventes"
        '
        'v1
        '
        Me.v1.Image = CType(resources.GetObject("v1.Image"), System.Drawing.Image)
        Me.v1.Name = "v1"
        Me.v1.Size = New System.Drawing.Size(244, 24)
        Me.v1.Text = "&Commandes Clients"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(241, 6)
        '
        'v2
        '
        Me.v2.Image = CType(resources.GetObject("v2.Image"), System.Drawing.Image)
        Me.v2.Name = "v2"
        Me.v2.Size = New System.Drawing.Size(244, 24)
        Me.v2.Text = "&Bon de Livraison"
        '
        'v3
        '
        Me.v3.BackColor = System.Drawing.Color.Red
        Me.v3.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.v3.ForeColor = System.Drawing.Color.White
        Me.v3.Image = CType(resources.GetObject("v3.Image"), System.Drawing.Image)
        Me.v3.Name = "v3"
        Me.v3.Size = New System.Drawing.Size(244, 24)
        Me.v3.Text = "&Vente au comptoir"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(241, 6)
        '
        'v4
        '
        Me.v4.Image = CType(resources.GetObject("v4.Image"), System.Drawing.Image)
        Me.v4.Name = "v4"
        Me.v4.Size = New System.Drawing.Size(244, 24)
        Me.v4.Text = "&Facture de Vente"
        '
        'v14
        '
        Me.v14.Image = CType(resources.GetObject("v14.Image"), System.Drawing.Image)
        Me.v14.Name = "v14"
        Me.v14.Size = New System.Drawing.Size(244, 24)
        Me.v14.Text = "&Facture d'avoir"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(241, 6)
        '
        'v5
        '
        Me.v5.Image = CType(resources.GetObject("v5.Image"), System.Drawing.Image)
        Me.v5.Name = "v5"
        Me.v5.Size = New System.Drawing.Size(244, 24)
        Me.v5.Text = "&Retour Client"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(241, 6)
        '
        'v6
        '
        Me.v6.Image = CType(resources.GetObject("v6.Image"), System.Drawing.Image)
        Me.v6.Name = "v6"
        Me.v6.Size = New System.Drawing.Size(244, 24)
        Me.v6.Text = "&Facture Proforma"
        '
        'v7
        '
        Me.v7.BackColor = System.Drawing.Color.Red
        Me.v7.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.v7.ForeColor = System.Drawing.Color.White
        Me.v7.Name = "v7"
        Me.v7.Size = New System.Drawing.Size(244, 24)
        Me.v7.Text = "&Facture Provisoire"
        '
        'bellenix
        '
        Me.bellenix.BackColor = System.Drawing.Color.Red
        Me.bellenix.ForeColor = System.Drawing.Color.White
        Me.bellenix.Name = "bellenix"
        Me.bellenix.Size = New System.Drawing.Size(244, 24)
        Me.bellenix.Text = "&Facture de Vente Détail"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(241, 6)
        '
        'v8
        '
        Me.v8.Name = "v8"
        Me.v8.Size = New System.Drawing.Size(244, 24)
        Me.v8.Text = "&Journal des Ventes"
        '
        'ToolStripSeparator36
        '
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        Me.ToolStripSeparator36.Size = New System.Drawing.Size(241, 6)
        '
        'v9
        '
        Me.v9.BackColor = System.Drawing.Color.Red
        Me.v9.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.v9.ForeColor = System.Drawing.Color.White
        Me.v9.Name = "v9"
        Me.v9.Size = New System.Drawing.Size(244, 24)
        Me.v9.Text = "&Etat des Ventes/Client"
        '
        'v10
        '
        Me.v10.Name = "v10"
        Me.v10.Size = New System.Drawing.Size(244, 24)
        Me.v10.Text = "&Etat des Ventes/Produit"
        '
        'v11
        '
        Me.v11.Name = "v11"
        Me.v11.Size = New System.Drawing.Size(244, 24)
        Me.v11.Text = "&Etat des Ventes/Famille"
        '
        'v12
        '
        Me.v12.Name = "v12"
        Me.v12.Size = New System.Drawing.Size(244, 24)
        Me.v12.Text = "&Etat des Ventes/Wilaya"
        '
        'v13
        '
        Me.v13.Name = "v13"
        Me.v13.Size = New System.Drawing.Size(244, 24)
        Me.v13.Text = "&Etat des Ventes/Zone"
        '
        'Bon_production_Menue
        '
        Me.Bon_production_Menue.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.E1, Me.ToolStripSeparator13, Me.E2, Me.E3, Me.ST11, Me.ToolStripSeparator16, Me.E4, Me.E5, Me.BT, Me.ToolStripSeparator34, Me.ST8, Me.ToolStripSeparator29, Me.BAv})
        Me.Bon_production_Menue.ForeColor = System.Drawing.Color.White
        Me.Bon_production_Menue.Name = "Bon_production_Menue"
        Me.Bon_production_Menue.Size = New System.Drawing.Size(59, 24)
        Me.Bon_production_Menue.Text = "&Stock"
        '
        'E1
        '
        Me.E1.Image = CType(resources.GetObject("E1.Image"), System.Drawing.Image)
        Me.E1.Name = "E1"
        Me.E1.Size = New System.Drawing.Size(309, 24)
        Me.E1.Text = "&Etat de Stock par article"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(306, 6)
        '
        'E2
        '
        Me.E2.BackColor = System.Drawing.Color.Red
        Me.E2.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.E2.ForeColor = System.Drawing.Color.White
        Me.E2.Name = "E2"
        Me.E2.Size = New System.Drawing.Size(309, 24)
        Me.E2.Text = "&Inventaire Initial"
        '
        'E3
        '
        Me.E3.Name = "E3"
        Me.E3.Size = New System.Drawing.Size(309, 24)
        Me.E3.Text = "&Fiche de Stock Produit"
        '
        'ST11
        '
        Me.ST11.Name = "ST11"
        Me.ST11.Size = New System.Drawing.Size(309, 24)
        Me.ST11.Text = "Etat des Mouvements de Stock"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(306, 6)
        '
        'E4
        '
        Me.E4.Name = "E4"
        Me.E4.Size = New System.Drawing.Size(309, 24)
        Me.E4.Text = "&Bon d'Entrée en stock"
        '
        'E5
        '
        Me.E5.Name = "E5"
        Me.E5.Size = New System.Drawing.Size(309, 24)
        Me.E5.Text = "&Bon de Sortie de stock"
        '
        'BT
        '
        Me.BT.Name = "BT"
        Me.BT.Size = New System.Drawing.Size(309, 24)
        Me.BT.Text = "&Bon de Transfert"
        '
        'ToolStripSeparator34
        '
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        Me.ToolStripSeparator34.Size = New System.Drawing.Size(306, 6)
        '
        'ST8
        '
        Me.ST8.Name = "ST8"
        Me.ST8.Size = New System.Drawing.Size(309, 24)
        Me.ST8.Text = "&Bon de Régularisation des Stocks"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(306, 6)
        '
        'BAv
        '
        Me.BAv.Name = "BAv"
        Me.BAv.Size = New System.Drawing.Size(309, 24)
        Me.BAv.Text = "&Bon des produits avaries"
        '
        'TrésorerieToolStripMenuItem
        '
        Me.TrésorerieToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.T1, Me.T2, Me.T3, Me.ToolStripSeparator11, Me.T4, Me.T5, Me.T9, Me.ToolStripSeparator17, Me.T6, Me.T7, Me.ToolStripSeparator32, Me.T8})
        Me.TrésorerieToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.TrésorerieToolStripMenuItem.Name = "TrésorerieToolStripMenuItem"
        Me.TrésorerieToolStripMenuItem.Size = New System.Drawing.Size(91, 24)
        Me.TrésorerieToolStripMenuItem.Text = "&Trésorerie"
        '
        'T1
        '
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(290, 24)
        Me.T1.Text = "&Etat des Créances "
        '
        'T2
        '
        Me.T2.Name = "T2"
        Me.T2.Size = New System.Drawing.Size(290, 24)
        Me.T2.Text = "&Etat des Dettes "
        '
        'T3
        '
        Me.T3.Name = "T3"
        Me.T3.Size = New System.Drawing.Size(290, 24)
        Me.T3.Text = "&Dépenses"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(287, 6)
        '
        'T4
        '
        Me.T4.Name = "T4"
        Me.T4.Size = New System.Drawing.Size(290, 24)
        Me.T4.Text = "&Caisses d' Entreprise"
        '
        'T5
        '
        Me.T5.Name = "T5"
        Me.T5.Size = New System.Drawing.Size(290, 24)
        Me.T5.Text = "&Dépot et Retrait"
        '
        'T9
        '
        Me.T9.Name = "T9"
        Me.T9.Size = New System.Drawing.Size(290, 24)
        Me.T9.Text = "&Transfert Entre Comptes"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(287, 6)
        '
        'T6
        '
        Me.T6.Name = "T6"
        Me.T6.Size = New System.Drawing.Size(290, 24)
        Me.T6.Text = "&Liste Versements Clients"
        '
        'T7
        '
        Me.T7.Name = "T7"
        Me.T7.Size = New System.Drawing.Size(290, 24)
        Me.T7.Text = "&Liste Versements Fournisseurs"
        '
        'ToolStripSeparator32
        '
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        Me.ToolStripSeparator32.Size = New System.Drawing.Size(287, 6)
        '
        'T8
        '
        Me.T8.BackColor = System.Drawing.Color.Red
        Me.T8.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.T8.ForeColor = System.Drawing.Color.White
        Me.T8.Name = "T8"
        Me.T8.Size = New System.Drawing.Size(290, 24)
        Me.T8.Text = "&Recette Journalière"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ST1, Me.ST2, Me.ST3, Me.ST4, Me.ST5, Me.ToolStripSeparator33, Me.ST6, Me.ST7, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripSeparator37, Me.ST9, Me.ST10, Me.ETF})
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(103, 24)
        Me.ToolStripMenuItem1.Text = "&Statistiques"
        '
        'ST1
        '
        Me.ST1.BackColor = System.Drawing.Color.Red
        Me.ST1.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.ST1.ForeColor = System.Drawing.Color.White
        Me.ST1.Name = "ST1"
        Me.ST1.Size = New System.Drawing.Size(299, 24)
        Me.ST1.Text = "&Etat des Ventes/Client"
        '
        'ST2
        '
        Me.ST2.Name = "ST2"
        Me.ST2.Size = New System.Drawing.Size(299, 24)
        Me.ST2.Text = "&Etat des Ventes/Produit"
        '
        'ST3
        '
        Me.ST3.Name = "ST3"
        Me.ST3.Size = New System.Drawing.Size(299, 24)
        Me.ST3.Text = "&Etat des Ventes/Famille"
        '
        'ST4
        '
        Me.ST4.Name = "ST4"
        Me.ST4.Size = New System.Drawing.Size(299, 24)
        Me.ST4.Text = "&Etat des Ventes/Wilaya"
        '
        'ST5
        '
        Me.ST5.Name = "ST5"
        Me.ST5.Size = New System.Drawing.Size(299, 24)
        Me.ST5.Text = "&Etat des Ventes/Zone"
        '
        'ToolStripSeparator33
        '
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        Me.ToolStripSeparator33.Size = New System.Drawing.Size(296, 6)
        '
        'ST6
        '
        Me.ST6.BackColor = System.Drawing.Color.Red
        Me.ST6.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.ST6.ForeColor = System.Drawing.Color.White
        Me.ST6.Name = "ST6"
        Me.ST6.Size = New System.Drawing.Size(299, 24)
        Me.ST6.Text = "&Etat des Achats/Fournisseur"
        '
        'ST7
        '
        Me.ST7.Name = "ST7"
        Me.ST7.Size = New System.Drawing.Size(299, 24)
        Me.ST7.Text = "&Etat des Achats/Produit"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(299, 24)
        Me.ToolStripMenuItem3.Text = "&Etat de consommation / Date"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(299, 24)
        Me.ToolStripMenuItem4.Text = "&Etat de consommation /Produit"
        '
        'ToolStripSeparator37
        '
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        Me.ToolStripSeparator37.Size = New System.Drawing.Size(296, 6)
        '
        'ST9
        '
        Me.ST9.BackColor = System.Drawing.Color.Red
        Me.ST9.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.ST9.ForeColor = System.Drawing.Color.White
        Me.ST9.Name = "ST9"
        Me.ST9.Size = New System.Drawing.Size(299, 24)
        Me.ST9.Text = "Etat des clients 104"
        '
        'ST10
        '
        Me.ST10.BackColor = System.Drawing.Color.Red
        Me.ST10.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.ST10.ForeColor = System.Drawing.Color.White
        Me.ST10.Name = "ST10"
        Me.ST10.Size = New System.Drawing.Size(299, 24)
        Me.ST10.Text = "Déclaration de la  G 50"
        '
        'ETF
        '
        Me.ETF.BackColor = System.Drawing.Color.Red
        Me.ETF.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.ETF.ForeColor = System.Drawing.Color.White
        Me.ETF.Name = "ETF"
        Me.ETF.Size = New System.Drawing.Size(299, 24)
        Me.ETF.Text = "&Etat de Timbre Fiscal"
        '
        'DiversToolStripMenuItem1
        '
        Me.DiversToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.D1, Me.D3, Me.ToolStripSeparator10, Me.D4, Me.D5, Me.ToolStripSeparator8, Me.D6, Me.ToolStripSeparator7, Me.D7, Me.D8, Me.D9, Me.D10, Me.D11, Me.ToolStripSeparator9, Me.D12, Me.D13})
        Me.DiversToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.DiversToolStripMenuItem1.Name = "DiversToolStripMenuItem1"
        Me.DiversToolStripMenuItem1.Size = New System.Drawing.Size(82, 24)
        Me.DiversToolStripMenuItem1.Text = "&Données"
        '
        'D1
        '
        Me.D1.BackColor = System.Drawing.Color.Beige
        Me.D1.Image = CType(resources.GetObject("D1.Image"), System.Drawing.Image)
        Me.D1.Name = "D1"
        Me.D1.Size = New System.Drawing.Size(230, 24)
        Me.D1.Text = "&Familles de Produit"
        '
        'D3
        '
        Me.D3.BackColor = System.Drawing.Color.Beige
        Me.D3.Image = CType(resources.GetObject("D3.Image"), System.Drawing.Image)
        Me.D3.Name = "D3"
        Me.D3.Size = New System.Drawing.Size(230, 24)
        Me.D3.Text = "&Articles"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.BackColor = System.Drawing.Color.Beige
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(227, 6)
        '
        'D4
        '
        Me.D4.BackColor = System.Drawing.Color.Beige
        Me.D4.Image = CType(resources.GetObject("D4.Image"), System.Drawing.Image)
        Me.D4.Name = "D4"
        Me.D4.Size = New System.Drawing.Size(230, 24)
        Me.D4.Text = "&Clients"
        '
        'D5
        '
        Me.D5.BackColor = System.Drawing.Color.Beige
        Me.D5.Name = "D5"
        Me.D5.Size = New System.Drawing.Size(230, 24)
        Me.D5.Text = "&Catégories client"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.BackColor = System.Drawing.Color.Beige
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(227, 6)
        '
        'D6
        '
        Me.D6.BackColor = System.Drawing.Color.Beige
        Me.D6.Image = CType(resources.GetObject("D6.Image"), System.Drawing.Image)
        Me.D6.Name = "D6"
        Me.D6.Size = New System.Drawing.Size(230, 24)
        Me.D6.Text = "&Fournisseurs"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.BackColor = System.Drawing.Color.Beige
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(227, 6)
        '
        'D7
        '
        Me.D7.BackColor = System.Drawing.Color.Beige
        Me.D7.Name = "D7"
        Me.D7.Size = New System.Drawing.Size(230, 24)
        Me.D7.Text = "&Unité de Mesure"
        '
        'D8
        '
        Me.D8.BackColor = System.Drawing.Color.Beige
        Me.D8.Name = "D8"
        Me.D8.Size = New System.Drawing.Size(230, 24)
        Me.D8.Text = "&Modes de Paiements"
        '
        'D9
        '
        Me.D9.BackColor = System.Drawing.Color.Beige
        Me.D9.Name = "D9"
        Me.D9.Size = New System.Drawing.Size(230, 24)
        Me.D9.Text = "&Nature des Charges"
        '
        'D10
        '
        Me.D10.BackColor = System.Drawing.Color.Beige
        Me.D10.Name = "D10"
        Me.D10.Size = New System.Drawing.Size(230, 24)
        Me.D10.Text = "&Modes de Facturation"
        '
        'D11
        '
        Me.D11.BackColor = System.Drawing.Color.Beige
        Me.D11.Name = "D11"
        Me.D11.Size = New System.Drawing.Size(230, 24)
        Me.D11.Text = "&Imputation"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.BackColor = System.Drawing.Color.Beige
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(227, 6)
        '
        'D12
        '
        Me.D12.BackColor = System.Drawing.Color.Beige
        Me.D12.Name = "D12"
        Me.D12.Size = New System.Drawing.Size(230, 24)
        Me.D12.Text = "&Wilaya"
        '
        'D13
        '
        Me.D13.BackColor = System.Drawing.Color.Beige
        Me.D13.Name = "D13"
        Me.D13.Size = New System.Drawing.Size(230, 24)
        Me.D13.Text = "&Zone"
        '
        'ExtraToolStripMenuItem
        '
        Me.ExtraToolStripMenuItem.BackColor = System.Drawing.Color.Gray
        Me.ExtraToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalendrierToolStripMenuItem, Me.CalculatriceToolStripMenuItem, Me.ThémesToolStripMenuItem, Me.AcheterLicenceToolStripMenuItem})
        Me.ExtraToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ExtraToolStripMenuItem.Name = "ExtraToolStripMenuItem"
        Me.ExtraToolStripMenuItem.Size = New System.Drawing.Size(62, 24)
        Me.ExtraToolStripMenuItem.Text = "&Outils"
        '
        'CalendrierToolStripMenuItem
        '
        Me.CalendrierToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CalendrierToolStripMenuItem.Image = CType(resources.GetObject("CalendrierToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CalendrierToolStripMenuItem.Name = "CalendrierToolStripMenuItem"
        Me.CalendrierToolStripMenuItem.Size = New System.Drawing.Size(228, 24)
        Me.CalendrierToolStripMenuItem.Text = "&Calendrier"
        '
        'CalculatriceToolStripMenuItem
        '
        Me.CalculatriceToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CalculatriceToolStripMenuItem.Image = CType(resources.GetObject("CalculatriceToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CalculatriceToolStripMenuItem.Name = "CalculatriceToolStripMenuItem"
        Me.CalculatriceToolStripMenuItem.Size = New System.Drawing.Size(228, 24)
        Me.CalculatriceToolStripMenuItem.Text = "&Calculatrice"
        '
        'ThémesToolStripMenuItem
        '
        Me.ThémesToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ThémesToolStripMenuItem.Image = CType(resources.GetObject("ThémesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ThémesToolStripMenuItem.Name = "ThémesToolStripMenuItem"
        Me.ThémesToolStripMenuItem.Size = New System.Drawing.Size(228, 24)
        Me.ThémesToolStripMenuItem.Text = "&Thémes"
        '
        'AcheterLicenceToolStripMenuItem
        '
        Me.AcheterLicenceToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AcheterLicenceToolStripMenuItem.Image = CType(resources.GetObject("AcheterLicenceToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AcheterLicenceToolStripMenuItem.Name = "AcheterLicenceToolStripMenuItem"
        Me.AcheterLicenceToolStripMenuItem.Size = New System.Drawing.Size(228, 24)
        Me.AcheterLicenceToolStripMenuItem.Text = "&Activation de Logiciel"
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AProposToolStripMenuItem})
        Me.AideToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(53, 24)
        Me.AideToolStripMenuItem.Text = "&Aide"
        '
        'AProposToolStripMenuItem
        '
        Me.AProposToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AProposToolStripMenuItem.Image = CType(resources.GetObject("AProposToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AProposToolStripMenuItem.Name = "AProposToolStripMenuItem"
        Me.AProposToolStripMenuItem.Size = New System.Drawing.Size(142, 24)
        Me.AProposToolStripMenuItem.Text = "&A Propos"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.White
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.bt1, Me.ToolStripLabel4, Me.bt2, Me.bt3, Me.ToolStripSeparator3, Me.ToolStripLabel1, Me.bt6, Me.btn13, Me.bt5, Me.bt4, Me.bt7, Me.bt8, Me.bt9, Me.ToolStripLabel2, Me.ToolStripLabel3, Me.bt12, Me.ToolStripSeparator15, Me.ToolStripLabel8, Me.date_temp, Me.ToolStripLabel6, Me.ToolStripLabel9, Me.ToolStripButton1, Me.ToolStripLabel10, Me.terminer})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 28)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1354, 79)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'bt1
        '
        Me.bt1.AutoSize = False
        Me.bt1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.bt1.Image = CType(resources.GetObject("bt1.Image"), System.Drawing.Image)
        Me.bt1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.bt1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bt1.Name = "bt1"
        Me.bt1.Size = New System.Drawing.Size(76, 76)
        Me.bt1.Text = "&Articles"
        Me.bt1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bt1.ToolTipText = "Ajouter ou Modifier des Articles"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.AutoSize = False
        Me.ToolStripLabel4.BackColor = System.Drawing.Color.Silver
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(5, 76)
        '
        'bt2
        '
        Me.bt2.AutoSize = False
        Me.bt2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.bt2.Image = CType(resources.GetObject("bt2.Image"), System.Drawing.Image)
        Me.bt2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.bt2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bt2.Name = "bt2"
        Me.bt2.Size = New System.Drawing.Size(76, 76)
        Me.bt2.Text = "&B. Réception"
        Me.bt2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bt2.ToolTipText = "Bon de Réception"
        '
        'bt3
        '
        Me.bt3.AutoSize = False
        Me.bt3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.bt3.Image = CType(resources.GetObject("bt3.Image"), System.Drawing.Image)
        Me.bt3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.bt3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bt3.Name = "bt3"
        Me.bt3.Size = New System.Drawing.Size(76, 76)
        Me.bt3.Text = "Fiche Four."
        Me.bt3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bt3.ToolTipText = "Fiche de Crédit Fournisseur"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 79)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.AutoSize = False
        Me.ToolStripLabel1.BackColor = System.Drawing.Color.Silver
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(5, 76)
        Me.ToolStripLabel1.Text = "   "
        '
        'bt6
        '
        Me.bt6.AutoSize = False
        Me.bt6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.bt6.Image = CType(resources.GetObject("bt6.Image"), System.Drawing.Image)
        Me.bt6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.bt6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bt6.Name = "bt6"
        Me.bt6.Size = New System.Drawing.Size(76, 76)
        Me.bt6.Text = "Bon Cmd."
        Me.bt6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bt6.ToolTipText = "Bon de Commande Client"
        '
        'btn13
        '
        Me.btn13.AutoSize = False
        Me.btn13.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btn13.Image = CType(resources.GetObject("btn13.Image"), System.Drawing.Image)
        Me.btn13.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn13.Name = "btn13"
        Me.btn13.Size = New System.Drawing.Size(76, 76)
        Me.btn13.Text = "V. Comptoir"
        Me.btn13.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn13.ToolTipText = "Ticket de Caisse"
        '
        'bt5
        '
        Me.bt5.AutoSize = False
        Me.bt5.BackColor = System.Drawing.Color.White
        Me.bt5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.bt5.Image = CType(resources.GetObject("bt5.Image"), System.Drawing.Image)
        Me.bt5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.bt5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bt5.Name = "bt5"
        Me.bt5.Size = New System.Drawing.Size(76, 76)
        Me.bt5.Text = "B. Livraison"
        Me.bt5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bt5.ToolTipText = "Bon de Livraison"
        '
        'bt4
        '
        Me.bt4.AutoSize = False
        Me.bt4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.bt4.Image = CType(resources.GetObject("bt4.Image"), System.Drawing.Image)
        Me.bt4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.bt4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bt4.Name = "bt4"
        Me.bt4.Size = New System.Drawing.Size(76, 76)
        Me.bt4.Text = "Facturation"
        Me.bt4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bt4.ToolTipText = "Facture de Vente client"
        '
        'bt7
        '
        Me.bt7.AutoSize = False
        Me.bt7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.bt7.Image = CType(resources.GetObject("bt7.Image"), System.Drawing.Image)
        Me.bt7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.bt7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bt7.Name = "bt7"
        Me.bt7.Size = New System.Drawing.Size(76, 76)
        Me.bt7.Text = "Fiche Cli."
        Me.bt7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bt7.ToolTipText = "Fiche de Crédit Client"
        '
        'bt8
        '
        Me.bt8.AutoSize = False
        Me.bt8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.bt8.Image = CType(resources.GetObject("bt8.Image"), System.Drawing.Image)
        Me.bt8.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.bt8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bt8.Name = "bt8"
        Me.bt8.Size = New System.Drawing.Size(76, 76)
        Me.bt8.Text = "Retour Cli."
        Me.bt8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bt8.ToolTipText = "Bon de Retour Client"
        '
        'bt9
        '
        Me.bt9.AutoSize = False
        Me.bt9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.bt9.Image = CType(resources.GetObject("bt9.Image"), System.Drawing.Image)
        Me.bt9.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.bt9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bt9.Name = "bt9"
        Me.bt9.Size = New System.Drawing.Size(76, 76)
        Me.bt9.Text = "&Stock"
        Me.bt9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bt9.ToolTipText = "Etat de Stock"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(0, 76)
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.AutoSize = False
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(5, 76)
        '
        'bt12
        '
        Me.bt12.AutoSize = False
        Me.bt12.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.bt12.Image = CType(resources.GetObject("bt12.Image"), System.Drawing.Image)
        Me.bt12.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.bt12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bt12.Name = "bt12"
        Me.bt12.Size = New System.Drawing.Size(71, 71)
        Me.bt12.Text = "Dépenses"
        Me.bt12.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bt12.ToolTipText = "Charges et Dépenses de l'Entreprise"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 79)
        '
        'ToolStripLabel8
        '
        Me.ToolStripLabel8.BackColor = System.Drawing.Color.Black
        Me.ToolStripLabel8.Name = "ToolStripLabel8"
        Me.ToolStripLabel8.Size = New System.Drawing.Size(22, 76)
        Me.ToolStripLabel8.Text = "     "
        '
        'date_temp
        '
        Me.date_temp.BackColor = System.Drawing.Color.White
        Me.date_temp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.date_temp.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold)
        Me.date_temp.ForeColor = System.Drawing.Color.SteelBlue
        Me.date_temp.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.date_temp.MergeAction = System.Windows.Forms.MergeAction.Replace
        Me.date_temp.Name = "date_temp"
        Me.date_temp.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.date_temp.Size = New System.Drawing.Size(150, 76)
        Me.date_temp.Text = "                       "
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.AutoSize = False
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Size = New System.Drawing.Size(5, 76)
        Me.ToolStripLabel6.Text = "             "
        '
        'ToolStripLabel9
        '
        Me.ToolStripLabel9.Name = "ToolStripLabel9"
        Me.ToolStripLabel9.Size = New System.Drawing.Size(22, 76)
        Me.ToolStripLabel9.Text = "     "
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.AutoSize = False
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(71, 71)
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton1.ToolTipText = "Machine à Calculer"
        '
        'ToolStripLabel10
        '
        Me.ToolStripLabel10.Name = "ToolStripLabel10"
        Me.ToolStripLabel10.Size = New System.Drawing.Size(16, 76)
        Me.ToolStripLabel10.Text = "   "
        '
        'terminer
        '
        Me.terminer.AutoSize = False
        Me.terminer.Image = CType(resources.GetObject("terminer.Image"), System.Drawing.Image)
        Me.terminer.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.terminer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.terminer.Name = "terminer"
        Me.terminer.Size = New System.Drawing.Size(76, 76)
        Me.terminer.ToolTipText = "Quitter le Logiciel"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(129, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(135, 29)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "J. des Achats"
        Me.ToolTip1.SetToolTip(Me.Button2, "Journal des Achats+")
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(6, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(114, 29)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "J. des Ventes"
        Me.ToolTip1.SetToolTip(Me.Button1, "Journal des ventes")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(6, 48)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 1
        Me.PictureBox7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox7, "Imprimer la liste")
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(32, 33)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 0
        Me.PictureBox8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox8, "consulter la liste ")
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(6, 45)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 1
        Me.PictureBox5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox5, "Imprimer la liste")
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(32, 30)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 0
        Me.PictureBox6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox6, "consulter la liste ")
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(6, 48)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 1
        Me.PictureBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3, "Imprimer la liste")
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(32, 33)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox4, "consulter la liste ")
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(6, 48)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "Imprimer la liste")
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 33)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "consulter la liste ")
        '
        'prod_min
        '
        Me.prod_min.AutoSize = True
        Me.prod_min.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod_min.Location = New System.Drawing.Point(9, 40)
        Me.prod_min.Name = "prod_min"
        Me.prod_min.Size = New System.Drawing.Size(44, 16)
        Me.prod_min.TabIndex = 3
        Me.prod_min.Text = ". . . . ."
        Me.ToolTip1.SetToolTip(Me.prod_min, "un produit en Rupture c-à-d la Quantite = 0")
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(6, 48)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 1
        Me.PictureBox9.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox9, "Imprimer la liste")
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(32, 33)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 0
        Me.PictureBox10.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox10, "consulter la liste ")
        '
        'StatusStrip1
        '
        Me.StatusStrip1.AutoSize = False
        Me.StatusStrip1.BackColor = System.Drawing.Color.Silver
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tab_bord, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel6, Me.pied1, Me.ToolStripStatusLabel3, Me.pied2, Me.ToolStripStatusLabel1, Me.Exercice})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 696)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1354, 35)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tab_bord
        '
        Me.tab_bord.AutoSize = False
        Me.tab_bord.BackColor = System.Drawing.Color.White
        Me.tab_bord.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tab_bord.BorderStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.tab_bord.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_bord.Name = "tab_bord"
        Me.tab_bord.Size = New System.Drawing.Size(482, 30)
        Me.tab_bord.Text = "Tableau de Bord"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.AutoSize = False
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(10, 30)
        Me.ToolStripStatusLabel5.Text = " "
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel2.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel2.Font = New System.Drawing.Font("Times New Roman", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.Color.Blue
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(204, 30)
        Me.ToolStripStatusLabel2.Text = "RalriTra Logiciels Vers. 04-2020"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.AutoSize = False
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(20, 30)
        Me.ToolStripStatusLabel6.Text = "     "
        '
        'pied1
        '
        Me.pied1.BackColor = System.Drawing.Color.White
        Me.pied1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.pied1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.pied1.ForeColor = System.Drawing.Color.Maroon
        Me.pied1.Image = CType(resources.GetObject("pied1.Image"), System.Drawing.Image)
        Me.pied1.Name = "pied1"
        Me.pied1.Size = New System.Drawing.Size(297, 30)
        Me.pied1.Text = "MOB : 0600 00 00 01  / 0500 00 00 02    "
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.AutoSize = False
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(20, 30)
        Me.ToolStripStatusLabel3.Text = "                         "
        '
        'pied2
        '
        Me.pied2.BackColor = System.Drawing.Color.White
        Me.pied2.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.pied2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pied2.ForeColor = System.Drawing.Color.Red
        Me.pied2.Image = CType(resources.GetObject("pied2.Image"), System.Drawing.Image)
        Me.pied2.Name = "pied2"
        Me.pied2.Size = New System.Drawing.Size(92, 30)
        Me.pied2.Text = "AnyDesk"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.AutoSize = False
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(20, 30)
        Me.ToolStripStatusLabel1.Text = "        "
        '
        'Exercice
        '
        Me.Exercice.BackColor = System.Drawing.Color.White
        Me.Exercice.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.Exercice.BorderStyle = System.Windows.Forms.Border3DStyle.RaisedOuter
        Me.Exercice.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Exercice.ForeColor = System.Drawing.Color.Maroon
        Me.Exercice.Name = "Exercice"
        Me.Exercice.Size = New System.Drawing.Size(117, 30)
        Me.Exercice.Text = "Année en Cours"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'PictureBox
        '
        Me.PictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox.Image = CType(resources.GetObject("PictureBox.Image"), System.Drawing.Image)
        Me.PictureBox.Location = New System.Drawing.Point(0, 107)
        Me.PictureBox.Name = "PictureBox"
        Me.PictureBox.Size = New System.Drawing.Size(1354, 589)
        Me.PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox.TabIndex = 3
        Me.PictureBox.TabStop = False
        '
        'Tableau_BordPanel
        '
        Me.Tableau_BordPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Tableau_BordPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Tableau_BordPanel.Controls.Add(Me.Panel5)
        Me.Tableau_BordPanel.Controls.Add(Me.Panel4)
        Me.Tableau_BordPanel.Controls.Add(Me.Panel3)
        Me.Tableau_BordPanel.Controls.Add(Me.Panel2)
        Me.Tableau_BordPanel.Controls.Add(Me.Panel1)
        Me.Tableau_BordPanel.Controls.Add(Me.TableLayoutPanel1)
        Me.Tableau_BordPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.Tableau_BordPanel.Location = New System.Drawing.Point(0, 107)
        Me.Tableau_BordPanel.Name = "Tableau_BordPanel"
        Me.Tableau_BordPanel.Size = New System.Drawing.Size(483, 589)
        Me.Tableau_BordPanel.TabIndex = 4
        Me.Tableau_BordPanel.Visible = False
        '
        'Panel5
        '
        Me.Panel5.AutoScroll = True
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.op8)
        Me.Panel5.Controls.Add(Me.op7)
        Me.Panel5.Controls.Add(Me.bl_non_livrer)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.TableLayoutPanel6)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 352)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(479, 88)
        Me.Panel5.TabIndex = 6
        '
        'op8
        '
        Me.op8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.op8.Image = CType(resources.GetObject("op8.Image"), System.Drawing.Image)
        Me.op8.Location = New System.Drawing.Point(365, 15)
        Me.op8.Name = "op8"
        Me.op8.Size = New System.Drawing.Size(60, 41)
        Me.op8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.op8.TabIndex = 7
        Me.op8.TabStop = False
        '
        'op7
        '
        Me.op7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.op7.Image = CType(resources.GetObject("op7.Image"), System.Drawing.Image)
        Me.op7.Location = New System.Drawing.Point(365, 15)
        Me.op7.Name = "op7"
        Me.op7.Size = New System.Drawing.Size(60, 41)
        Me.op7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.op7.TabIndex = 6
        Me.op7.TabStop = False
        '
        'bl_non_livrer
        '
        Me.bl_non_livrer.AutoSize = True
        Me.bl_non_livrer.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bl_non_livrer.Location = New System.Drawing.Point(10, 40)
        Me.bl_non_livrer.Name = "bl_non_livrer"
        Me.bl_non_livrer.Size = New System.Drawing.Size(44, 16)
        Me.bl_non_livrer.TabIndex = 5
        Me.bl_non_livrer.Text = ". . . . ."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(3, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(188, 16)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "La liste des BL non Livrés"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.PictureBox9, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.PictureBox10, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(433, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 51.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 49.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(44, 86)
        Me.TableLayoutPanel6.TabIndex = 3
        '
        'Panel4
        '
        Me.Panel4.AutoScroll = True
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.op6)
        Me.Panel4.Controls.Add(Me.op5)
        Me.Panel4.Controls.Add(Me.prod_max)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.TableLayoutPanel5)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 264)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(479, 88)
        Me.Panel4.TabIndex = 4
        '
        'op6
        '
        Me.op6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.op6.Image = CType(resources.GetObject("op6.Image"), System.Drawing.Image)
        Me.op6.Location = New System.Drawing.Point(365, 23)
        Me.op6.Name = "op6"
        Me.op6.Size = New System.Drawing.Size(60, 41)
        Me.op6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.op6.TabIndex = 7
        Me.op6.TabStop = False
        '
        'op5
        '
        Me.op5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.op5.Image = CType(resources.GetObject("op5.Image"), System.Drawing.Image)
        Me.op5.Location = New System.Drawing.Point(365, 23)
        Me.op5.Name = "op5"
        Me.op5.Size = New System.Drawing.Size(60, 41)
        Me.op5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.op5.TabIndex = 6
        Me.op5.TabStop = False
        '
        'prod_max
        '
        Me.prod_max.AutoSize = True
        Me.prod_max.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod_max.Location = New System.Drawing.Point(10, 40)
        Me.prod_max.Name = "prod_max"
        Me.prod_max.Size = New System.Drawing.Size(44, 16)
        Me.prod_max.TabIndex = 5
        Me.prod_max.Text = ". . . . ."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(3, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(289, 16)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Stock Produits supperieur au Stock Max"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.PictureBox7, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.PictureBox8, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(433, 0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 51.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 49.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(44, 86)
        Me.TableLayoutPanel5.TabIndex = 3
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.op4)
        Me.Panel3.Controls.Add(Me.op3)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel4)
        Me.Panel3.Controls.Add(Me.prod_min)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 176)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(479, 88)
        Me.Panel3.TabIndex = 3
        '
        'op4
        '
        Me.op4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.op4.Image = CType(resources.GetObject("op4.Image"), System.Drawing.Image)
        Me.op4.Location = New System.Drawing.Point(365, 15)
        Me.op4.Name = "op4"
        Me.op4.Size = New System.Drawing.Size(60, 41)
        Me.op4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.op4.TabIndex = 6
        Me.op4.TabStop = False
        '
        'op3
        '
        Me.op3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.op3.Image = CType(resources.GetObject("op3.Image"), System.Drawing.Image)
        Me.op3.Location = New System.Drawing.Point(365, 15)
        Me.op3.Name = "op3"
        Me.op3.Size = New System.Drawing.Size(60, 41)
        Me.op3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.op3.TabIndex = 5
        Me.op3.TabStop = False
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.Linen
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox5, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox6, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(433, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 48.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 52.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(44, 86)
        Me.TableLayoutPanel4.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(2, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(269, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Stock Produits Inferieur au Stock Min"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.op2)
        Me.Panel2.Controls.Add(Me.op1)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel2.Controls.Add(Me.cmd_depasse_Label)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 88)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(479, 88)
        Me.Panel2.TabIndex = 2
        '
        'op2
        '
        Me.op2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.op2.Image = CType(resources.GetObject("op2.Image"), System.Drawing.Image)
        Me.op2.Location = New System.Drawing.Point(365, 5)
        Me.op2.Name = "op2"
        Me.op2.Size = New System.Drawing.Size(60, 41)
        Me.op2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.op2.TabIndex = 6
        Me.op2.TabStop = False
        '
        'op1
        '
        Me.op1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.op1.Image = CType(resources.GetObject("op1.Image"), System.Drawing.Image)
        Me.op1.Location = New System.Drawing.Point(365, 5)
        Me.op1.Name = "op1"
        Me.op1.Size = New System.Drawing.Size(60, 41)
        Me.op1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.op1.TabIndex = 5
        Me.op1.TabStop = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.PictureBox3, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.PictureBox4, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(433, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 51.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 49.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(44, 86)
        Me.TableLayoutPanel3.TabIndex = 3
        '
        'cmd_depasse_Label
        '
        Me.cmd_depasse_Label.AutoSize = True
        Me.cmd_depasse_Label.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_depasse_Label.Location = New System.Drawing.Point(9, 42)
        Me.cmd_depasse_Label.Name = "cmd_depasse_Label"
        Me.cmd_depasse_Label.Size = New System.Drawing.Size(44, 16)
        Me.cmd_depasse_Label.TabIndex = 2
        Me.cmd_depasse_Label.Text = ". . . . ."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(3, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(261, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "La liste des commandes en Retard..."
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.op9)
        Me.Panel1.Controls.Add(Me.op10)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel1.Controls.Add(Me.cmd_actives_Label)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(479, 88)
        Me.Panel1.TabIndex = 1
        '
        'op9
        '
        Me.op9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.op9.Image = CType(resources.GetObject("op9.Image"), System.Drawing.Image)
        Me.op9.Location = New System.Drawing.Point(365, 6)
        Me.op9.Name = "op9"
        Me.op9.Size = New System.Drawing.Size(60, 41)
        Me.op9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.op9.TabIndex = 8
        Me.op9.TabStop = False
        '
        'op10
        '
        Me.op10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.op10.Image = CType(resources.GetObject("op10.Image"), System.Drawing.Image)
        Me.op10.Location = New System.Drawing.Point(365, 6)
        Me.op10.Name = "op10"
        Me.op10.Size = New System.Drawing.Size(60, 41)
        Me.op10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.op10.TabIndex = 7
        Me.op10.TabStop = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Linen
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox2, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox1, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(433, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 51.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 49.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(44, 86)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'cmd_actives_Label
        '
        Me.cmd_actives_Label.AutoSize = True
        Me.cmd_actives_Label.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_actives_Label.Location = New System.Drawing.Point(9, 45)
        Me.cmd_actives_Label.Name = "cmd_actives_Label"
        Me.cmd_actives_Label.Size = New System.Drawing.Size(44, 16)
        Me.cmd_actives_Label.TabIndex = 1
        Me.cmd_actives_Label.Text = ". . . . ."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(2, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(231, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "La liste des commandes Actives"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 46.1039!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 53.8961!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 205.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Button6, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button5, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button4, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.ForeColor = System.Drawing.Color.Blue
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 505)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(479, 80)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button6.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button6.ForeColor = System.Drawing.Color.Red
        Me.Button6.Location = New System.Drawing.Point(273, 44)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(200, 30)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Etat des Réglements client"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button5.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button5.ForeColor = System.Drawing.Color.Red
        Me.Button5.Location = New System.Drawing.Point(129, 44)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(135, 30)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Recette Caisse"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button4.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(6, 44)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(114, 30)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Etat des Dettes"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(273, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(200, 29)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Etat des Créances"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 1200
        '
        'Un_utilisateurBindingSource
        '
        Me.Un_utilisateurBindingSource.DataMember = "un_utilisateur"
        Me.Un_utilisateurBindingSource.DataSource = Me.DataSet_tiers
        '
        'DataSet_tiers
        '
        Me.DataSet_tiers.DataSetName = "DataSet_tiers"
        Me.DataSet_tiers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Un_utilisateurTableAdapter
        '
        Me.Un_utilisateurTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.Liste_fournisseursTableAdapter = Nothing
        Me.TableAdapterManager2.MouvementsTableAdapter = Nothing
        Me.TableAdapterManager2.Un_clientTableAdapter = Nothing
        Me.TableAdapterManager2.un_fournisseurTableAdapter = Nothing
        Me.TableAdapterManager2.UN_produitTableAdapter = Nothing
        Me.TableAdapterManager2.un_utilisateurTableAdapter = Me.Un_utilisateurTableAdapter
        Me.TableAdapterManager2.UpdateOrder = IxroRa.DataSet_tiersTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'DosseirBindingSource
        '
        Me.DosseirBindingSource.DataMember = "Dosseir"
        Me.DosseirBindingSource.DataSource = Me.DossierDataSet
        '
        'DossierDataSet
        '
        Me.DossierDataSet.DataSetName = "DossierDataSet"
        Me.DossierDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DosseirTableAdapter
        '
        Me.DosseirTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DosseirTableAdapter = Me.DosseirTableAdapter
        Me.TableAdapterManager.UpdateOrder = IxroRa.DossierDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Commandes_depasseesBindingSource
        '
        Me.Commandes_depasseesBindingSource.DataMember = "commandes_depassees"
        Me.Commandes_depasseesBindingSource.DataSource = Me.DataSet_Divers
        '
        'DataSet_Divers
        '
        Me.DataSet_Divers.DataSetName = "DataSet_Divers"
        Me.DataSet_Divers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Commandes_activesBindingSource
        '
        Me.Commandes_activesBindingSource.DataMember = "commandes_actives"
        Me.Commandes_activesBindingSource.DataSource = Me.DataSet_Divers
        '
        'Commandes_activesTableAdapter
        '
        Me.Commandes_activesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager3
        '
        Me.TableAdapterManager3.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager3.code_docTableAdapter = Nothing
        Me.TableAdapterManager3.Connection = Nothing
        Me.TableAdapterManager3.Liste_FacturesTableAdapter = Nothing
        Me.TableAdapterManager3.MouvementsTableAdapter = Nothing
        Me.TableAdapterManager3.MVT_INVTableAdapter = Nothing
        Me.TableAdapterManager3.MVTTableAdapter = Nothing
        Me.TableAdapterManager3.UpdateOrder = IxroRa.DataSet_DiversTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Commandes_depasseesTableAdapter
        '
        Me.Commandes_depasseesTableAdapter.ClearBeforeFill = True
        '
        'Produits_en_ruptureBindingSource
        '
        Me.Produits_en_ruptureBindingSource.DataMember = "Produits_en_rupture"
        Me.Produits_en_ruptureBindingSource.DataSource = Me.DataSet_Divers
        '
        'Produits_en_ruptureTableAdapter
        '
        Me.Produits_en_ruptureTableAdapter.ClearBeforeFill = True
        '
        'BLs_non_LivrerBindingSource
        '
        Me.BLs_non_LivrerBindingSource.DataMember = "BLs_non_Livrer"
        Me.BLs_non_LivrerBindingSource.DataSource = Me.DataSet_Divers
        '
        'BLs_non_LivrerTableAdapter
        '
        Me.BLs_non_LivrerTableAdapter.ClearBeforeFill = True
        '
        'Produit_inferieur_MinBindingSource
        '
        Me.Produit_inferieur_MinBindingSource.DataMember = "produit_inferieur_Min"
        Me.Produit_inferieur_MinBindingSource.DataSource = Me.DataSet_Divers
        '
        'Produit_inferieur_MinTableAdapter
        '
        Me.Produit_inferieur_MinTableAdapter.ClearBeforeFill = True
        '
        'Produits_superieur_MaxBindingSource
        '
        Me.Produits_superieur_MaxBindingSource.DataMember = "produits_superieur_Max"
        Me.Produits_superieur_MaxBindingSource.DataSource = Me.DataSet_Divers
        '
        'Produits_superieur_MaxTableAdapter
        '
        Me.Produits_superieur_MaxTableAdapter.ClearBeforeFill = True
        '
        'Renvora2017DataSet
        '
        Me.Renvora2017DataSet.DataSetName = "Renvora2017DataSet"
        Me.Renvora2017DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.caisses_entrepriseTableAdapter = Nothing
        Me.TableAdapterManager1.categorie_clientTableAdapter = Nothing
        Me.TableAdapterManager1.chargesTableAdapter = Nothing
        Me.TableAdapterManager1.chauffeurTableAdapter = Nothing
        Me.TableAdapterManager1.clientTableAdapter = Nothing
        Me.TableAdapterManager1.credit_init_clientTableAdapter = Nothing
        Me.TableAdapterManager1.credit_init_fourTableAdapter = Nothing
        Me.TableAdapterManager1.EntrepriseTableAdapter = Nothing
        Me.TableAdapterManager1.ExerciceTableAdapter = Nothing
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
        Me.TableAdapterManager1.preferencesTableAdapter = Me.PreferencesTableAdapter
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
        'ExerciceBindingSource
        '
        Me.ExerciceBindingSource.DataMember = "Exercice"
        Me.ExerciceBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'ExerciceTableAdapter
        '
        Me.ExerciceTableAdapter.ClearBeforeFill = True
        '
        'dossierLabel
        '
        Me.dossierLabel.AutoSize = True
        Me.dossierLabel.BackColor = System.Drawing.Color.Transparent
        Me.dossierLabel.Dock = System.Windows.Forms.DockStyle.Right
        Me.dossierLabel.Font = New System.Drawing.Font("Times New Roman", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dossierLabel.ForeColor = System.Drawing.Color.Red
        Me.dossierLabel.Location = New System.Drawing.Point(1196, 107)
        Me.dossierLabel.Name = "dossierLabel"
        Me.dossierLabel.Size = New System.Drawing.Size(158, 33)
        Me.dossierLabel.TabIndex = 5
        Me.dossierLabel.Text = "Dossier ......."
        '
        'Timer4
        '
        Me.Timer4.Interval = 1800000
        '
        'Demmarage_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1354, 731)
        Me.Controls.Add(Me.dossierLabel)
        Me.Controls.Add(Me.Tableau_BordPanel)
        Me.Controls.Add(Me.PictureBox)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "Demmarage_Form"
        Me.Text = "[MSCOM] "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tableau_BordPanel.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.op8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.op7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.op6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.op5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.op4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.op3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.op2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.op1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.op9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.op10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.Un_utilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DosseirBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DossierDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Commandes_depasseesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Divers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Commandes_activesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Produits_en_ruptureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLs_non_LivrerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Produit_inferieur_MinBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Produits_superieur_MaxBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PreferencesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExerciceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
