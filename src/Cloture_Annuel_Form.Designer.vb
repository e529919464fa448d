<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cloture_Annuel_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Cloture_Annuel_Form))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cloture = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.exercice_cloturer_TextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.annuler_Button = New System.Windows.Forms.Button()
        Me.ok_Button = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
        Me.MouvementsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MouvementsTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.MouvementsTableAdapter()
        Me.TableAdapterManager = New IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager()
        Me.ExerciceTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.ExerciceTableAdapter()
        Me.Mouvements_DetailTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.Mouvements_DetailTableAdapter()
        Me.Mouvements_DetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tresorerie_DataSet = New IxroRa.Tresorerie_DataSet()
        Me.TableAdapterManager1 = New IxroRa.Tresorerie_DataSetTableAdapters.TableAdapterManager()
        Me.Etat_des_creances_globalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Etat_des_creances_globalTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.Etat_des_creances_globalTableAdapter()
        Me.Etat_des_dettes_GlobalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Etat_des_dettes_GlobalTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.Etat_des_dettes_GlobalTableAdapter()
        Me.ExerciceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Credit_init_fourBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Credit_init_fourTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.credit_init_fourTableAdapter()
        Me.Credit_init_clientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Credit_init_clientTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.credit_init_clientTableAdapter()
        Me.DataSet_tiers = New IxroRa.DataSet_tiers()
        Me.Etat_Stock_MFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Etat_Stock_MFTableAdapter = New IxroRa.DataSet_tiersTableAdapters.Etat_Stock_MFTableAdapter()
        Me.TableAdapterManager2 = New IxroRa.DataSet_tiersTableAdapters.TableAdapterManager()
        Me.Etat_Stock_PFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Etat_Stock_PFTableAdapter = New IxroRa.DataSet_tiersTableAdapters.Etat_Stock_PFTableAdapter()
        Me.Etat_stock_Tous_produits_sansParamBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Etat_stock_Tous_produits_sansParamTableAdapter = New IxroRa.DataSet_tiersTableAdapters.Etat_stock_Tous_produits_sansParamTableAdapter()
        Me.PreferencesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PreferencesTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MouvementsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mouvements_DetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_des_creances_globalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_des_dettes_GlobalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExerciceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Credit_init_fourBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Credit_init_clientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_Stock_MFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_Stock_PFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_stock_Tous_produits_sansParamBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PreferencesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.SystemColors.Info
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.cloture)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(584, 373)
        Me.SplitContainer1.SplitterDistance = 262
        Me.SplitContainer1.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(11, 71)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(210, 16)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "1.   Fixer --> l'année en cours"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(11, 221)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(377, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "4.  Transfert Automatique des créances et des dettes"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(11, 171)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(326, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "3.   Regénération automatique de l'inventaire "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 121)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(296, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "2.   Passage automatique --> l'année N + 1"
        '
        'cloture
        '
        Me.cloture.AutoSize = True
        Me.cloture.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cloture.ForeColor = System.Drawing.Color.Red
        Me.cloture.Location = New System.Drawing.Point(11, 46)
        Me.cloture.Name = "cloture"
        Me.cloture.Size = New System.Drawing.Size(336, 18)
        Me.cloture.TabIndex = 1
        Me.cloture.Text = "Une seule cloture programmer par Exercice"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Red
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(179, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(232, 33)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Cloture Annuelle"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.AutoScroll = True
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.Color.Gold
        Me.SplitContainer2.Panel1.Controls.Add(Me.exercice_cloturer_TextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label5)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer2.Size = New System.Drawing.Size(584, 107)
        Me.SplitContainer2.SplitterDistance = 383
        Me.SplitContainer2.TabIndex = 0
        '
        'exercice_cloturer_TextBox
        '
        Me.exercice_cloturer_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exercice_cloturer_TextBox.ForeColor = System.Drawing.Color.Red
        Me.exercice_cloturer_TextBox.Location = New System.Drawing.Point(14, 65)
        Me.exercice_cloturer_TextBox.Name = "exercice_cloturer_TextBox"
        Me.exercice_cloturer_TextBox.ReadOnly = True
        Me.exercice_cloturer_TextBox.Size = New System.Drawing.Size(166, 23)
        Me.exercice_cloturer_TextBox.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(10, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 19)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Exercice à Cloturer"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.Info
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.annuler_Button, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ok_Button, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(193, 103)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'annuler_Button
        '
        Me.annuler_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.annuler_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.annuler_Button.Image = CType(resources.GetObject("annuler_Button.Image"), System.Drawing.Image)
        Me.annuler_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.annuler_Button.Location = New System.Drawing.Point(6, 56)
        Me.annuler_Button.Name = "annuler_Button"
        Me.annuler_Button.Size = New System.Drawing.Size(181, 41)
        Me.annuler_Button.TabIndex = 1
        Me.annuler_Button.Text = "Annuler"
        Me.annuler_Button.UseVisualStyleBackColor = True
        '
        'ok_Button
        '
        Me.ok_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ok_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ok_Button.Image = CType(resources.GetObject("ok_Button.Image"), System.Drawing.Image)
        Me.ok_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ok_Button.Location = New System.Drawing.Point(6, 6)
        Me.ok_Button.Name = "ok_Button"
        Me.ok_Button.Size = New System.Drawing.Size(181, 41)
        Me.ok_Button.TabIndex = 0
        Me.ok_Button.Text = "Cloturer"
        Me.ok_Button.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Renvora2017DataSet
        '
        Me.Renvora2017DataSet.DataSetName = "Renvora2017DataSet"
        Me.Renvora2017DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MouvementsBindingSource
        '
        Me.MouvementsBindingSource.DataMember = "Mouvements"
        Me.MouvementsBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'MouvementsTableAdapter
        '
        Me.MouvementsTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ExerciceTableAdapter = Me.ExerciceTableAdapter
        Me.TableAdapterManager.famille_produitTableAdapter = Nothing
        Me.TableAdapterManager.fournisseurTableAdapter = Nothing
        Me.TableAdapterManager.ImputationTableAdapter = Nothing
        Me.TableAdapterManager.magasinsTableAdapter = Nothing
        Me.TableAdapterManager.Mode_facturationTableAdapter = Nothing
        Me.TableAdapterManager.mode_pmtTableAdapter = Nothing
        Me.TableAdapterManager.Mouvements_DetailTableAdapter = Me.Mouvements_DetailTableAdapter
        Me.TableAdapterManager.Mouvements_TotalTableAdapter = Nothing
        Me.TableAdapterManager.Mouvements_TousTableAdapter = Nothing
        Me.TableAdapterManager.MouvementsTableAdapter = Me.MouvementsTableAdapter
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
        'ExerciceTableAdapter
        '
        Me.ExerciceTableAdapter.ClearBeforeFill = True
        '
        'Mouvements_DetailTableAdapter
        '
        Me.Mouvements_DetailTableAdapter.ClearBeforeFill = True
        '
        'Mouvements_DetailBindingSource
        '
        Me.Mouvements_DetailBindingSource.DataMember = "Mouvements_Detail"
        Me.Mouvements_DetailBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Tresorerie_DataSet
        '
        Me.Tresorerie_DataSet.DataSetName = "Tresorerie_DataSet"
        Me.Tresorerie_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'Etat_des_creances_globalBindingSource
        '
        Me.Etat_des_creances_globalBindingSource.DataMember = "Etat_des_creances_global"
        Me.Etat_des_creances_globalBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Etat_des_creances_globalTableAdapter
        '
        Me.Etat_des_creances_globalTableAdapter.ClearBeforeFill = True
        '
        'Etat_des_dettes_GlobalBindingSource
        '
        Me.Etat_des_dettes_GlobalBindingSource.DataMember = "Etat_des_dettes_Global"
        Me.Etat_des_dettes_GlobalBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Etat_des_dettes_GlobalTableAdapter
        '
        Me.Etat_des_dettes_GlobalTableAdapter.ClearBeforeFill = True
        '
        'ExerciceBindingSource
        '
        Me.ExerciceBindingSource.DataMember = "Exercice"
        Me.ExerciceBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Credit_init_fourBindingSource
        '
        Me.Credit_init_fourBindingSource.DataMember = "credit_init_four"
        Me.Credit_init_fourBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Credit_init_fourTableAdapter
        '
        Me.Credit_init_fourTableAdapter.ClearBeforeFill = True
        '
        'Credit_init_clientBindingSource
        '
        Me.Credit_init_clientBindingSource.DataMember = "credit_init_client"
        Me.Credit_init_clientBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Credit_init_clientTableAdapter
        '
        Me.Credit_init_clientTableAdapter.ClearBeforeFill = True
        '
        'DataSet_tiers
        '
        Me.DataSet_tiers.DataSetName = "DataSet_tiers"
        Me.DataSet_tiers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Etat_Stock_MFBindingSource
        '
        Me.Etat_Stock_MFBindingSource.DataMember = "Etat_Stock_MF"
        Me.Etat_Stock_MFBindingSource.DataSource = Me.DataSet_tiers
        '
        'Etat_Stock_MFTableAdapter
        '
        Me.Etat_Stock_MFTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.Connection = Nothing
        Me.TableAdapterManager2.Liste_fournisseursTableAdapter = Nothing
        Me.TableAdapterManager2.MouvementsTableAdapter = Nothing
        Me.TableAdapterManager2.Un_clientTableAdapter = Nothing
        Me.TableAdapterManager2.un_fournisseurTableAdapter = Nothing
        Me.TableAdapterManager2.UN_produitTableAdapter = Nothing
        Me.TableAdapterManager2.un_utilisateurTableAdapter = Nothing
        Me.TableAdapterManager2.UpdateOrder = IxroRa.DataSet_tiersTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Etat_Stock_PFBindingSource
        '
        Me.Etat_Stock_PFBindingSource.DataMember = "Etat_Stock_PF"
        Me.Etat_Stock_PFBindingSource.DataSource = Me.DataSet_tiers
        '
        'Etat_Stock_PFTableAdapter
        '
        Me.Etat_Stock_PFTableAdapter.ClearBeforeFill = True
        '
        'Etat_stock_Tous_produits_sansParamBindingSource
        '
        Me.Etat_stock_Tous_produits_sansParamBindingSource.DataMember = "Etat_stock_Tous_produits_sansParam"
        Me.Etat_stock_Tous_produits_sansParamBindingSource.DataSource = Me.DataSet_tiers
        '
        'Etat_stock_Tous_produits_sansParamTableAdapter
        '
        Me.Etat_stock_Tous_produits_sansParamTableAdapter.ClearBeforeFill = True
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
        'Cloture_Annuel_Form
        '
        Me.AcceptButton = Me.ok_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 373)
        Me.Controls.Add(Me.SplitContainer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Cloture_Annuel_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cloture Annuelle"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MouvementsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mouvements_DetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_des_creances_globalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_des_dettes_GlobalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExerciceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Credit_init_fourBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Credit_init_clientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_Stock_MFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_Stock_PFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_stock_Tous_produits_sansParamBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PreferencesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cloture As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents exercice_cloturer_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents annuler_Button As System.Windows.Forms.Button
    Friend WithEvents ok_Button As System.Windows.Forms.Button
    Friend WithEvents Renvora2017DataSet As IxroRa.Renvora2017DataSet
    Friend WithEvents MouvementsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MouvementsTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.MouvementsTableAdapter
    Friend WithEvents TableAdapterManager As IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Mouvements_DetailTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.Mouvements_DetailTableAdapter
    Friend WithEvents Mouvements_DetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tresorerie_DataSet As IxroRa.Tresorerie_DataSet
    Friend WithEvents TableAdapterManager1 As IxroRa.Tresorerie_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Etat_des_creances_globalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Etat_des_creances_globalTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.Etat_des_creances_globalTableAdapter
    Friend WithEvents Etat_des_dettes_GlobalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Etat_des_dettes_GlobalTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.Etat_des_dettes_GlobalTableAdapter
    Friend WithEvents ExerciceTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.ExerciceTableAdapter
    Friend WithEvents ExerciceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Credit_init_fourBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Credit_init_fourTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.credit_init_fourTableAdapter
    Friend WithEvents Credit_init_clientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Credit_init_clientTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.credit_init_clientTableAdapter
    Friend WithEvents DataSet_tiers As IxroRa.DataSet_tiers
    Friend WithEvents Etat_Stock_MFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Etat_Stock_MFTableAdapter As IxroRa.DataSet_tiersTableAdapters.Etat_Stock_MFTableAdapter
    Friend WithEvents TableAdapterManager2 As IxroRa.DataSet_tiersTableAdapters.TableAdapterManager
    Friend WithEvents Etat_Stock_PFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Etat_Stock_PFTableAdapter As IxroRa.DataSet_tiersTableAdapters.Etat_Stock_PFTableAdapter
    Friend WithEvents Etat_stock_Tous_produits_sansParamBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Etat_stock_Tous_produits_sansParamTableAdapter As IxroRa.DataSet_tiersTableAdapters.Etat_stock_Tous_produits_sansParamTableAdapter
    Friend WithEvents PreferencesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PreferencesTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class
