<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Identifier_Chauffeur_Form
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
        Dim Nom_chauffeurLabel As System.Windows.Forms.Label
        Dim Type_camionLabel As System.Windows.Forms.Label
        Dim MatriculeLabel As System.Windows.Forms.Label
        Dim Date_sortieLabel As System.Windows.Forms.Label
        Dim Livraison_p_routeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Identifier_Chauffeur_Form))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Annuler_Button = New System.Windows.Forms.Button()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.ChauffeurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
        Me.MatriculeTextBox = New System.Windows.Forms.TextBox()
        Me.Type_camionTextBox = New System.Windows.Forms.TextBox()
        Me.Livraison_p_routeTextBox = New System.Windows.Forms.TextBox()
        Me.Nom_chauffeurTextBox = New System.Windows.Forms.TextBox()
        Me.ChauffeurTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.chauffeurTableAdapter()
        Me.TableAdapterManager = New IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Nom_chauffeurLabel = New System.Windows.Forms.Label()
        Type_camionLabel = New System.Windows.Forms.Label()
        MatriculeLabel = New System.Windows.Forms.Label()
        Date_sortieLabel = New System.Windows.Forms.Label()
        Livraison_p_routeLabel = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.ChauffeurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Nom_chauffeurLabel
        '
        Nom_chauffeurLabel.AutoSize = True
        Nom_chauffeurLabel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Nom_chauffeurLabel.Location = New System.Drawing.Point(18, 20)
        Nom_chauffeurLabel.Name = "Nom_chauffeurLabel"
        Nom_chauffeurLabel.Size = New System.Drawing.Size(102, 14)
        Nom_chauffeurLabel.TabIndex = 0
        Nom_chauffeurLabel.Text = "Nom du Chauffeur :"
        '
        'Type_camionLabel
        '
        Type_camionLabel.AutoSize = True
        Type_camionLabel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Type_camionLabel.Location = New System.Drawing.Point(18, 118)
        Type_camionLabel.Name = "Type_camionLabel"
        Type_camionLabel.Size = New System.Drawing.Size(70, 14)
        Type_camionLabel.TabIndex = 4
        Type_camionLabel.Text = "Tpe Camion :"
        '
        'MatriculeLabel
        '
        MatriculeLabel.AutoSize = True
        MatriculeLabel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MatriculeLabel.Location = New System.Drawing.Point(18, 167)
        MatriculeLabel.Name = "MatriculeLabel"
        MatriculeLabel.Size = New System.Drawing.Size(60, 14)
        MatriculeLabel.TabIndex = 6
        MatriculeLabel.Text = "Matricule :"
        '
        'Date_sortieLabel
        '
        Date_sortieLabel.AutoSize = True
        Date_sortieLabel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Date_sortieLabel.Location = New System.Drawing.Point(18, 216)
        Date_sortieLabel.Name = "Date_sortieLabel"
        Date_sortieLabel.Size = New System.Drawing.Size(69, 14)
        Date_sortieLabel.TabIndex = 8
        Date_sortieLabel.Text = "Date Sortie :"
        '
        'Livraison_p_routeLabel
        '
        Livraison_p_routeLabel.AutoSize = True
        Livraison_p_routeLabel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Livraison_p_routeLabel.Location = New System.Drawing.Point(18, 69)
        Livraison_p_routeLabel.Name = "Livraison_p_routeLabel"
        Livraison_p_routeLabel.Size = New System.Drawing.Size(114, 14)
        Livraison_p_routeLabel.TabIndex = 2
        Livraison_p_routeLabel.Text = "N° et Date Permis C. :"
        Me.ToolTip1.SetToolTip(Livraison_p_routeLabel, "Le N° de Permis de conduire et la date de Livraison")
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.InsetDouble
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Annuler_Button, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(209, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(198, 45)
        Me.TableLayoutPanel1.TabIndex = 14
        '
        'OK_Button
        '
        Me.OK_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OK_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK_Button.Image = CType(resources.GetObject("OK_Button.Image"), System.Drawing.Image)
        Me.OK_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OK_Button.Location = New System.Drawing.Point(6, 6)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(88, 33)
        Me.OK_Button.TabIndex = 9
        Me.OK_Button.Text = "  OK"
        Me.OK_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'Annuler_Button
        '
        Me.Annuler_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Annuler_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Annuler_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Annuler_Button.Image = CType(resources.GetObject("Annuler_Button.Image"), System.Drawing.Image)
        Me.Annuler_Button.Location = New System.Drawing.Point(103, 6)
        Me.Annuler_Button.Name = "Annuler_Button"
        Me.Annuler_Button.Size = New System.Drawing.Size(89, 33)
        Me.Annuler_Button.TabIndex = 10
        Me.Annuler_Button.Text = " &Annuler"
        Me.Annuler_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Annuler_Button.UseVisualStyleBackColor = True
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
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel1.Controls.Add(Me.MaskedTextBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Date_sortieLabel)
        Me.SplitContainer1.Panel1.Controls.Add(MatriculeLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.MatriculeTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Type_camionLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Type_camionTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Livraison_p_routeLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Livraison_p_routeTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Nom_chauffeurLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Nom_chauffeurTextBox)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.AliceBlue
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(411, 317)
        Me.SplitContainer1.SplitterDistance = 264
        Me.SplitContainer1.TabIndex = 1
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChauffeurBindingSource, "date_sortie", True))
        Me.MaskedTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox1.Location = New System.Drawing.Point(137, 211)
        Me.MaskedTextBox1.Mask = "00/00/0000 00:00"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(149, 21)
        Me.MaskedTextBox1.TabIndex = 4
        Me.MaskedTextBox1.ValidatingType = GetType(Date)
        '
        'ChauffeurBindingSource
        '
        Me.ChauffeurBindingSource.DataMember = "chauffeur"
        Me.ChauffeurBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Renvora2017DataSet
        '
        Me.Renvora2017DataSet.DataSetName = "Renvora2017DataSet"
        Me.Renvora2017DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MatriculeTextBox
        '
        Me.MatriculeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChauffeurBindingSource, "matricule", True))
        Me.MatriculeTextBox.Location = New System.Drawing.Point(137, 164)
        Me.MatriculeTextBox.Name = "MatriculeTextBox"
        Me.MatriculeTextBox.Size = New System.Drawing.Size(257, 20)
        Me.MatriculeTextBox.TabIndex = 3
        '
        'Type_camionTextBox
        '
        Me.Type_camionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChauffeurBindingSource, "type_camion", True))
        Me.Type_camionTextBox.Location = New System.Drawing.Point(137, 115)
        Me.Type_camionTextBox.Name = "Type_camionTextBox"
        Me.Type_camionTextBox.Size = New System.Drawing.Size(257, 20)
        Me.Type_camionTextBox.TabIndex = 2
        '
        'Livraison_p_routeTextBox
        '
        Me.Livraison_p_routeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChauffeurBindingSource, "livraison_p_route", True))
        Me.Livraison_p_routeTextBox.Location = New System.Drawing.Point(137, 66)
        Me.Livraison_p_routeTextBox.Name = "Livraison_p_routeTextBox"
        Me.Livraison_p_routeTextBox.Size = New System.Drawing.Size(257, 20)
        Me.Livraison_p_routeTextBox.TabIndex = 1
        '
        'Nom_chauffeurTextBox
        '
        Me.Nom_chauffeurTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Nom_chauffeurTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChauffeurBindingSource, "nom_chauffeur", True))
        Me.Nom_chauffeurTextBox.Location = New System.Drawing.Point(137, 17)
        Me.Nom_chauffeurTextBox.Name = "Nom_chauffeurTextBox"
        Me.Nom_chauffeurTextBox.Size = New System.Drawing.Size(257, 20)
        Me.Nom_chauffeurTextBox.TabIndex = 0
        '
        'ChauffeurTableAdapter
        '
        Me.ChauffeurTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.caisses_entrepriseTableAdapter = Nothing
        Me.TableAdapterManager.categorie_clientTableAdapter = Nothing
        Me.TableAdapterManager.chargesTableAdapter = Nothing
        Me.TableAdapterManager.chauffeurTableAdapter = Me.ChauffeurTableAdapter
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
        'Identifier_Chauffeur_Form
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(411, 317)
        Me.Controls.Add(Me.SplitContainer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Identifier_Chauffeur_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Identification du Chauffeur"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.ChauffeurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Annuler_Button As System.Windows.Forms.Button
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Renvora2017DataSet As IxroRa.Renvora2017DataSet
    Friend WithEvents ChauffeurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChauffeurTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.chauffeurTableAdapter
    Friend WithEvents TableAdapterManager As IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MatriculeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Type_camionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nom_chauffeurTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Livraison_p_routeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
