<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Changement_exercice_Form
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Changement_exercice_Form))
		Me.DateMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
		Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
		Me.Cancel_Button = New System.Windows.Forms.Button()
		Me.OK_Button = New System.Windows.Forms.Button()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
		Me.PreferencesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.PreferencesTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter()
		Me.TableAdapterManager = New IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager()
		Me.TableLayoutPanel1.SuspendLayout()
		CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PreferencesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'DateMaskedTextBox
		'
		Me.DateMaskedTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DateMaskedTextBox.ForeColor = System.Drawing.Color.Red
		Me.DateMaskedTextBox.Location = New System.Drawing.Point(12, 50)
		Me.DateMaskedTextBox.Mask = "00"
		Me.DateMaskedTextBox.Name = "DateMaskedTextBox"
		Me.DateMaskedTextBox.Size = New System.Drawing.Size(157, 20)
		Me.DateMaskedTextBox.TabIndex = 6
		'
		'TableLayoutPanel1
		'
		Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
		Me.TableLayoutPanel1.ColumnCount = 2
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
		Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
		Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
		Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 80)
		Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
		Me.TableLayoutPanel1.RowCount = 1
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
		Me.TableLayoutPanel1.Size = New System.Drawing.Size(212, 38)
		Me.TableLayoutPanel1.TabIndex = 5
		'
		'Cancel_Button
		'
		Me.Cancel_Button.Dock = System.Windows.Forms.DockStyle.Fill
		Me.Cancel_Button.Image = CType(resources.GetObject("Cancel_Button.Image"), System.Drawing.Image)
		Me.Cancel_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Cancel_Button.Location = New System.Drawing.Point(110, 6)
		Me.Cancel_Button.Name = "Cancel_Button"
		Me.Cancel_Button.Size = New System.Drawing.Size(96, 26)
		Me.Cancel_Button.TabIndex = 1
		Me.Cancel_Button.Text = "  &Annuler"
		Me.Cancel_Button.UseVisualStyleBackColor = True
		'
		'OK_Button
		'
		Me.OK_Button.Dock = System.Windows.Forms.DockStyle.Fill
		Me.OK_Button.Image = CType(resources.GetObject("OK_Button.Image"), System.Drawing.Image)
		Me.OK_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.OK_Button.Location = New System.Drawing.Point(6, 6)
		Me.OK_Button.Name = "OK_Button"
		Me.OK_Button.Size = New System.Drawing.Size(95, 26)
		Me.OK_Button.TabIndex = 0
		Me.OK_Button.Text = "&Ok"
		Me.OK_Button.UseVisualStyleBackColor = True
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(8, 15)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(145, 20)
		Me.Label1.TabIndex = 4
		Me.Label1.Text = "Année en cours :"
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
		'Changement_exercice_Form
		'
		Me.AcceptButton = Me.OK_Button
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.Beige
		Me.ClientSize = New System.Drawing.Size(212, 118)
		Me.Controls.Add(Me.DateMaskedTextBox)
		Me.Controls.Add(Me.TableLayoutPanel1)
		Me.Controls.Add(Me.Label1)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Changement_exercice_Form"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Changement de l'Exercice"
		Me.TableLayoutPanel1.ResumeLayout(False)
		CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PreferencesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents DateMaskedTextBox As System.Windows.Forms.MaskedTextBox
	Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
	Friend WithEvents Cancel_Button As System.Windows.Forms.Button
	Friend WithEvents OK_Button As System.Windows.Forms.Button
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Renvora2017DataSet As IxroRa.Renvora2017DataSet
	Friend WithEvents PreferencesBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents PreferencesTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter
	Friend WithEvents TableAdapterManager As IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager
End Class
