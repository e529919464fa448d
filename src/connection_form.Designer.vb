<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class connection_form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(connection_form))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.DosseirDataGridView = New System.Windows.Forms.DataGridView()
        Me.CodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesignationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DosseirBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DossierDataSet = New IxroRa.DossierDataSet()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dossierBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Nouv_doss = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.dossierBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.supp_doss = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.RechTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Fermer_Button = New System.Windows.Forms.Button()
        Me.Confirmer_Button = New System.Windows.Forms.Button()
        Me.DosseirTableAdapter = New IxroRa.DossierDataSetTableAdapters.DosseirTableAdapter()
        Me.TableAdapterManager = New IxroRa.DossierDataSetTableAdapters.TableAdapterManager()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DosseirDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DosseirBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DossierDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dossierBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dossierBindingNavigator.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.Yellow
        Me.SplitContainer1.Panel1.Controls.Add(Me.DosseirDataGridView)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.dossierBindingNavigator)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SplitContainer1.Panel2.Controls.Add(Me.RechTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(456, 311)
        Me.SplitContainer1.SplitterDistance = 257
        Me.SplitContainer1.TabIndex = 1
        '
        'DosseirDataGridView
        '
        Me.DosseirDataGridView.AllowUserToAddRows = False
        Me.DosseirDataGridView.AllowUserToDeleteRows = False
        Me.DosseirDataGridView.AllowUserToOrderColumns = True
        Me.DosseirDataGridView.AutoGenerateColumns = False
        Me.DosseirDataGridView.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DosseirDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DosseirDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DosseirDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodeDataGridViewTextBoxColumn, Me.DesignationDataGridViewTextBoxColumn})
        Me.DosseirDataGridView.DataSource = Me.DosseirBindingSource
        Me.DosseirDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DosseirDataGridView.Location = New System.Drawing.Point(0, 39)
        Me.DosseirDataGridView.Name = "DosseirDataGridView"
        Me.DosseirDataGridView.ReadOnly = True
        Me.DosseirDataGridView.RowTemplate.Height = 30
        Me.DosseirDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DosseirDataGridView.Size = New System.Drawing.Size(452, 199)
        Me.DosseirDataGridView.TabIndex = 1
        '
        'CodeDataGridViewTextBoxColumn
        '
        Me.CodeDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CodeDataGridViewTextBoxColumn.DataPropertyName = "code"
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.CodeDataGridViewTextBoxColumn.HeaderText = "N° Dossier"
        Me.CodeDataGridViewTextBoxColumn.Name = "CodeDataGridViewTextBoxColumn"
        Me.CodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodeDataGridViewTextBoxColumn.Width = 82
        '
        'DesignationDataGridViewTextBoxColumn
        '
        Me.DesignationDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DesignationDataGridViewTextBoxColumn.DataPropertyName = "Designation"
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignationDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.DesignationDataGridViewTextBoxColumn.HeaderText = "Désignation"
        Me.DesignationDataGridViewTextBoxColumn.Name = "DesignationDataGridViewTextBoxColumn"
        Me.DesignationDataGridViewTextBoxColumn.ReadOnly = True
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(0, 238)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(436, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Mob : 0555 00 00 01  / 0555 00 00 02  / SW : www.softvendor.example"
        '
        'dossierBindingNavigator
        '
        Me.dossierBindingNavigator.AddNewItem = Nothing
        Me.dossierBindingNavigator.BindingSource = Me.DosseirBindingSource
        Me.dossierBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.dossierBindingNavigator.DeleteItem = Nothing
        Me.dossierBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.Nouv_doss, Me.ToolStripSeparator1, Me.dossierBindingNavigatorSaveItem, Me.ToolStripSeparator2, Me.supp_doss, Me.ToolStripSeparator3})
        Me.dossierBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.dossierBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.dossierBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.dossierBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.dossierBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.dossierBindingNavigator.Name = "dossierBindingNavigator"
        Me.dossierBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.dossierBindingNavigator.Size = New System.Drawing.Size(452, 39)
        Me.dossierBindingNavigator.TabIndex = 1
        Me.dossierBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 36)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 36)
        Me.BindingNavigatorMoveFirstItem.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 36)
        Me.BindingNavigatorMovePreviousItem.Text = "Déplacer vers le haut"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 39)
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
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 36)
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 36)
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'Nouv_doss
        '
        Me.Nouv_doss.AutoSize = False
        Me.Nouv_doss.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Nouv_doss.Image = CType(resources.GetObject("Nouv_doss.Image"), System.Drawing.Image)
        Me.Nouv_doss.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Nouv_doss.Name = "Nouv_doss"
        Me.Nouv_doss.RightToLeftAutoMirrorImage = True
        Me.Nouv_doss.Size = New System.Drawing.Size(50, 36)
        Me.Nouv_doss.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Nouv_doss.ToolTipText = "Nouveau dossier"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'dossierBindingNavigatorSaveItem
        '
        Me.dossierBindingNavigatorSaveItem.AutoSize = False
        Me.dossierBindingNavigatorSaveItem.Image = CType(resources.GetObject("dossierBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.dossierBindingNavigatorSaveItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.dossierBindingNavigatorSaveItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.dossierBindingNavigatorSaveItem.Name = "dossierBindingNavigatorSaveItem"
        Me.dossierBindingNavigatorSaveItem.Size = New System.Drawing.Size(50, 36)
        Me.dossierBindingNavigatorSaveItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.dossierBindingNavigatorSaveItem.ToolTipText = "Modifier Dossier"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripSeparator2.Visible = False
        '
        'supp_doss
        '
        Me.supp_doss.AutoSize = False
        Me.supp_doss.Image = CType(resources.GetObject("supp_doss.Image"), System.Drawing.Image)
        Me.supp_doss.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.supp_doss.Name = "supp_doss"
        Me.supp_doss.RightToLeftAutoMirrorImage = True
        Me.supp_doss.Size = New System.Drawing.Size(60, 36)
        Me.supp_doss.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.supp_doss.ToolTipText = "Supprimer Dossier"
        Me.supp_doss.Visible = False
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 39)
        '
        'RechTextBox
        '
        Me.RechTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RechTextBox.Location = New System.Drawing.Point(103, 14)
        Me.RechTextBox.Name = "RechTextBox"
        Me.RechTextBox.Size = New System.Drawing.Size(159, 23)
        Me.RechTextBox.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "&Rechercher"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Fermer_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Confirmer_Button, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(268, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(184, 46)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Fermer_Button
        '
        Me.Fermer_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Fermer_Button.Image = CType(resources.GetObject("Fermer_Button.Image"), System.Drawing.Image)
        Me.Fermer_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Fermer_Button.Location = New System.Drawing.Point(96, 6)
        Me.Fermer_Button.Name = "Fermer_Button"
        Me.Fermer_Button.Size = New System.Drawing.Size(82, 34)
        Me.Fermer_Button.TabIndex = 1
        Me.Fermer_Button.Text = "&Fermer"
        Me.Fermer_Button.UseVisualStyleBackColor = True
        '
        'Confirmer_Button
        '
        Me.Confirmer_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Confirmer_Button.Image = CType(resources.GetObject("Confirmer_Button.Image"), System.Drawing.Image)
        Me.Confirmer_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Confirmer_Button.Location = New System.Drawing.Point(6, 6)
        Me.Confirmer_Button.Name = "Confirmer_Button"
        Me.Confirmer_Button.Size = New System.Drawing.Size(81, 34)
        Me.Confirmer_Button.TabIndex = 0
        Me.Confirmer_Button.Text = "&Ouvrir"
        Me.Confirmer_Button.UseVisualStyleBackColor = True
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
        'connection_form
        '
        Me.AcceptButton = Me.Confirmer_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(456, 311)
        Me.Controls.Add(Me.SplitContainer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "connection_form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dossiers ..."
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DosseirDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DosseirBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DossierDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dossierBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dossierBindingNavigator.ResumeLayout(False)
        Me.dossierBindingNavigator.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents DosseirDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents dossierBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Nouv_doss As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dossierBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents supp_doss As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Fermer_Button As System.Windows.Forms.Button
    Friend WithEvents Confirmer_Button As System.Windows.Forms.Button
    Friend WithEvents DossierDataSet As IxroRa.DossierDataSet
    Friend WithEvents DosseirBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DosseirTableAdapter As IxroRa.DossierDataSetTableAdapters.DosseirTableAdapter
    Friend WithEvents TableAdapterManager As IxroRa.DossierDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesignationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RechTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
