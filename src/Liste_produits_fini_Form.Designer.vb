<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Liste_produits_fini_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Liste_produits_fini_Form))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Fermer_Button = New System.Windows.Forms.Button()
        Me.Confirmer_Button = New System.Windows.Forms.Button()
        Me.Rech_TextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataSet_tiers = New IxroRa.DataSet_tiers()
        Me.Etat_Stock_PFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Etat_Stock_PFTableAdapter = New IxroRa.DataSet_tiersTableAdapters.Etat_Stock_PFTableAdapter()
        Me.TableAdapterManager = New IxroRa.DataSet_tiersTableAdapters.TableAdapterManager()
        Me.Etat_Stock_PFDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_Stock_PFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_Stock_PFDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.Etat_Stock_PFDataGridView)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Rech_TextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(685, 459)
        Me.SplitContainer1.SplitterDistance = 396
        Me.SplitContainer1.TabIndex = 0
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(493, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(188, 55)
        Me.TableLayoutPanel1.TabIndex = 13
        '
        'Fermer_Button
        '
        Me.Fermer_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Fermer_Button.Image = CType(resources.GetObject("Fermer_Button.Image"), System.Drawing.Image)
        Me.Fermer_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Fermer_Button.Location = New System.Drawing.Point(98, 6)
        Me.Fermer_Button.Name = "Fermer_Button"
        Me.Fermer_Button.Size = New System.Drawing.Size(84, 43)
        Me.Fermer_Button.TabIndex = 1
        Me.Fermer_Button.Text = "     &Annuler"
        Me.Fermer_Button.UseVisualStyleBackColor = True
        '
        'Confirmer_Button
        '
        Me.Confirmer_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Confirmer_Button.Image = CType(resources.GetObject("Confirmer_Button.Image"), System.Drawing.Image)
        Me.Confirmer_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Confirmer_Button.Location = New System.Drawing.Point(6, 6)
        Me.Confirmer_Button.Name = "Confirmer_Button"
        Me.Confirmer_Button.Size = New System.Drawing.Size(83, 43)
        Me.Confirmer_Button.TabIndex = 0
        Me.Confirmer_Button.Text = "&OK"
        Me.Confirmer_Button.UseVisualStyleBackColor = True
        '
        'Rech_TextBox
        '
        Me.Rech_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rech_TextBox.Location = New System.Drawing.Point(122, 17)
        Me.Rech_TextBox.Name = "Rech_TextBox"
        Me.Rech_TextBox.Size = New System.Drawing.Size(322, 26)
        Me.Rech_TextBox.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 20)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Désignation"
        '
        'DataSet_tiers
        '
        Me.DataSet_tiers.DataSetName = "DataSet_tiers"
        Me.DataSet_tiers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.Liste_fournisseursTableAdapter = Nothing
        Me.TableAdapterManager.Un_clientTableAdapter = Nothing
        Me.TableAdapterManager.un_fournisseurTableAdapter = Nothing
        Me.TableAdapterManager.un_utilisateurTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = IxroRa.DataSet_tiersTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Etat_Stock_PFDataGridView
        '
        Me.Etat_Stock_PFDataGridView.AllowUserToAddRows = False
        Me.Etat_Stock_PFDataGridView.AllowUserToDeleteRows = False
        Me.Etat_Stock_PFDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Etat_Stock_PFDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Etat_Stock_PFDataGridView.AutoGenerateColumns = False
        Me.Etat_Stock_PFDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Etat_Stock_PFDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Etat_Stock_PFDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn6})
        Me.Etat_Stock_PFDataGridView.DataSource = Me.Etat_Stock_PFBindingSource
        Me.Etat_Stock_PFDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Etat_Stock_PFDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Etat_Stock_PFDataGridView.Name = "Etat_Stock_PFDataGridView"
        Me.Etat_Stock_PFDataGridView.ReadOnly = True
        Me.Etat_Stock_PFDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Etat_Stock_PFDataGridView.Size = New System.Drawing.Size(681, 392)
        Me.Etat_Stock_PFDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ref_prod"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Référence"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "libelle_prod"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Désignation"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "UM"
        Me.DataGridViewTextBoxColumn6.HeaderText = "UM"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'Liste_produits_fini_Form
        '
        Me.AcceptButton = Me.Confirmer_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(685, 459)
        Me.Controls.Add(Me.SplitContainer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Liste_produits_fini_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Produits Fini"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_Stock_PFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_Stock_PFDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Fermer_Button As System.Windows.Forms.Button
    Friend WithEvents Confirmer_Button As System.Windows.Forms.Button
    Friend WithEvents Rech_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataSet_tiers As IxroRa.DataSet_tiers
    Friend WithEvents Etat_Stock_PFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Etat_Stock_PFTableAdapter As IxroRa.DataSet_tiersTableAdapters.Etat_Stock_PFTableAdapter
    Friend WithEvents TableAdapterManager As IxroRa.DataSet_tiersTableAdapters.TableAdapterManager
    Friend WithEvents Etat_Stock_PFDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
