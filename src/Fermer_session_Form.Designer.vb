<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fermer_session_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fermer_session_Form))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.p5 = New System.Windows.Forms.RadioButton()
        Me.p4 = New System.Windows.Forms.RadioButton()
        Me.p3 = New System.Windows.Forms.RadioButton()
        Me.p2 = New System.Windows.Forms.RadioButton()
        Me.p1 = New System.Windows.Forms.RadioButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.attentionLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DossierDataSet = New DossierDataSet()
        Me.DosseirBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DosseirTableAdapter = New DossierDataSetTableAdapters.DosseirTableAdapter()
        Me.TableAdapterManager = New DossierDataSetTableAdapters.TableAdapterManager()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Renvora2017DataSet = New Renvora2017DataSet()
        Me.PreferencesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PreferencesTableAdapter = New Renvora2017DataSetTableAdapters.preferencesTableAdapter()
        Me.TableAdapterManager1 = New Renvora2017DataSetTableAdapters.TableAdapterManager()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DossierDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DosseirBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(587, 458)
        Me.SplitContainer1.SplitterDistance = 261
        Me.SplitContainer1.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Wheat
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox1.Controls.Add(Me.p5)
        Me.GroupBox1.Controls.Add(Me.p4)
        Me.GroupBox1.Controls.Add(Me.p3)
        Me.GroupBox1.Controls.Add(Me.p2)
        Me.GroupBox1.Controls.Add(Me.p1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(10, 127)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(559, 60)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Emplacement de sauvegarde de la base de données :"
        Me.GroupBox1.Visible = False
        '
        'p5
        '
        Me.p5.AutoSize = True
        Me.p5.Location = New System.Drawing.Point(346, 20)
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(53, 21)
        Me.p5.TabIndex = 4
        Me.p5.Text = "G : \"
        Me.p5.UseVisualStyleBackColor = True
        '
        'p4
        '
        Me.p4.AutoSize = True
        Me.p4.Location = New System.Drawing.Point(458, 20)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(56, 21)
        Me.p4.TabIndex = 3
        Me.p4.Text = " H : \"
        Me.p4.UseVisualStyleBackColor = True
        '
        'p3
        '
        Me.p3.AutoSize = True
        Me.p3.Location = New System.Drawing.Point(237, 20)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(50, 21)
        Me.p3.TabIndex = 2
        Me.p3.Text = "F : \"
        Me.p3.UseVisualStyleBackColor = True
        '
        'p2
        '
        Me.p2.AutoSize = True
        Me.p2.Location = New System.Drawing.Point(127, 20)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(51, 21)
        Me.p2.TabIndex = 1
        Me.p2.Text = "E : \"
        Me.p2.UseVisualStyleBackColor = True
        '
        'p1
        '
        Me.p1.AutoSize = True
        Me.p1.Location = New System.Drawing.Point(16, 20)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(52, 21)
        Me.p1.TabIndex = 0
        Me.p1.Text = "D : \"
        Me.p1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(583, 257)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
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
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SplitContainer2.Panel1.Controls.Add(Me.attentionLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer2.Size = New System.Drawing.Size(587, 193)
        Me.SplitContainer2.SplitterDistance = 113
        Me.SplitContainer2.TabIndex = 0
        '
        'attentionLabel
        '
        Me.attentionLabel.AutoSize = True
        Me.attentionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.attentionLabel.ForeColor = System.Drawing.Color.Red
        Me.attentionLabel.Location = New System.Drawing.Point(10, 11)
        Me.attentionLabel.Name = "attentionLabel"
        Me.attentionLabel.Size = New System.Drawing.Size(91, 22)
        Me.attentionLabel.TabIndex = 1
        Me.attentionLabel.Text = "Attention !"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(10, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(564, 52)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nous vous recommandons d'effectuer régulièrement des " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sauvegardes sur " & _
    "un support externe"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Teal
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.35443!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 51.64557!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 181.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(583, 72)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Button3
        '
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(401, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(176, 60)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "               Quitter sans Archiver"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(197, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(195, 60)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "       Quitter et Archiver"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(6, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(182, 60)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "              Revenir au Logiciel"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DossierDataSet
        '
        Me.DossierDataSet.DataSetName = "DossierDataSet"
        Me.DossierDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DosseirBindingSource
        '
        Me.DosseirBindingSource.DataMember = "Dosseir"
        Me.DosseirBindingSource.DataSource = Me.DossierDataSet
        '
        'DosseirTableAdapter
        '
        Me.DosseirTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DosseirTableAdapter = Me.DosseirTableAdapter
        Me.TableAdapterManager.UpdateOrder = DossierDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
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
        Me.TableAdapterManager1.UpdateOrder = Renvora2017DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.utilisateurTableAdapter = Nothing
        Me.TableAdapterManager1.wilayaTableAdapter = Nothing
        Me.TableAdapterManager1.ZoneTableAdapter = Nothing
        '
        'Fermer_session_Form
        '
        Me.AcceptButton = Me.Button3
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(587, 458)
        Me.Controls.Add(Me.SplitContainer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Fermer_session_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fermer la session . . . "
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DossierDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DosseirBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PreferencesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents p5 As System.Windows.Forms.RadioButton
    Friend WithEvents p4 As System.Windows.Forms.RadioButton
    Friend WithEvents p3 As System.Windows.Forms.RadioButton
    Friend WithEvents p2 As System.Windows.Forms.RadioButton
    Friend WithEvents p1 As System.Windows.Forms.RadioButton
    Friend WithEvents attentionLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DossierDataSet As IxroRa.DossierDataSet
    Friend WithEvents DosseirBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DosseirTableAdapter As IxroRa.DossierDataSetTableAdapters.DosseirTableAdapter
    Friend WithEvents TableAdapterManager As IxroRa.DossierDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Renvora2017DataSet As IxroRa.Renvora2017DataSet
    Friend WithEvents PreferencesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PreferencesTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter
    Friend WithEvents TableAdapterManager1 As IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
