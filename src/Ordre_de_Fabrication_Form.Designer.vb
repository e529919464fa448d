<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ordre_de_Fabrication_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ordre_de_Fabrication_Form))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.qtiteTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Article_TextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Fiche_StockDataGridView = New System.Windows.Forms.DataGridView()
        Me.RecetteidfDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibprodmatiereDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QtitematiereDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QtitcasseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotQtiteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Stock_dispo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Equart_stock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ordre_de_fabricationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Statistiques_DataSet = New IxroRa.Statistiques_DataSet()
        Me.Ordre_de_fabricationTableAdapter = New IxroRa.Statistiques_DataSetTableAdapters.ordre_de_fabricationTableAdapter()
        Me.TableAdapterManager = New IxroRa.Statistiques_DataSetTableAdapters.TableAdapterManager()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.Fiche_StockDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ordre_de_fabricationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Statistiques_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.qtiteTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Article_TextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1039, 562)
        Me.SplitContainer1.SplitterDistance = 58
        Me.SplitContainer1.TabIndex = 1
        '
        'Button3
        '
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(950, 17)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 26)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "    Imprimer"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(859, 17)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 26)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "  Tester"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'qtiteTextBox
        '
        Me.qtiteTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtiteTextBox.ForeColor = System.Drawing.Color.Red
        Me.qtiteTextBox.Location = New System.Drawing.Point(753, 17)
        Me.qtiteTextBox.Name = "qtiteTextBox"
        Me.qtiteTextBox.Size = New System.Drawing.Size(100, 26)
        Me.qtiteTextBox.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(606, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 20)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Qtité a Fabriquer ?"
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(497, 18)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(97, 26)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "     Sélectionner"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Article_TextBox
        '
        Me.Article_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Article_TextBox.ForeColor = System.Drawing.Color.Red
        Me.Article_TextBox.Location = New System.Drawing.Point(172, 17)
        Me.Article_TextBox.Name = "Article_TextBox"
        Me.Article_TextBox.ReadOnly = True
        Me.Article_TextBox.Size = New System.Drawing.Size(319, 26)
        Me.Article_TextBox.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(157, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Produit a Fabriquer ?"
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
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button4)
        Me.SplitContainer2.Size = New System.Drawing.Size(1039, 500)
        Me.SplitContainer2.SplitterDistance = 436
        Me.SplitContainer2.TabIndex = 0
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(859, 14)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(166, 30)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "Lancer la Fabrication"
        Me.Button4.UseVisualStyleBackColor = True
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
        Me.Fiche_StockDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RecetteidfDataGridViewTextBoxColumn, Me.LibprodmatiereDataGridViewTextBoxColumn, Me.QtitematiereDataGridViewTextBoxColumn, Me.QtitcasseDataGridViewTextBoxColumn, Me.TotQtiteDataGridViewTextBoxColumn, Me.Stock_dispo, Me.Equart_stock})
        Me.Fiche_StockDataGridView.DataSource = Me.Ordre_de_fabricationBindingSource
        Me.Fiche_StockDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Fiche_StockDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Fiche_StockDataGridView.Name = "Fiche_StockDataGridView"
        Me.Fiche_StockDataGridView.ReadOnly = True
        Me.Fiche_StockDataGridView.Size = New System.Drawing.Size(1035, 432)
        Me.Fiche_StockDataGridView.TabIndex = 0
        '
        'RecetteidfDataGridViewTextBoxColumn
        '
        Me.RecetteidfDataGridViewTextBoxColumn.DataPropertyName = "Recette_idf"
        Me.RecetteidfDataGridViewTextBoxColumn.HeaderText = "ID_Recette"
        Me.RecetteidfDataGridViewTextBoxColumn.Name = "RecetteidfDataGridViewTextBoxColumn"
        Me.RecetteidfDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LibprodmatiereDataGridViewTextBoxColumn
        '
        Me.LibprodmatiereDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.LibprodmatiereDataGridViewTextBoxColumn.DataPropertyName = "lib_prod_matiere"
        Me.LibprodmatiereDataGridViewTextBoxColumn.HeaderText = "Désignation Matiére"
        Me.LibprodmatiereDataGridViewTextBoxColumn.Name = "LibprodmatiereDataGridViewTextBoxColumn"
        Me.LibprodmatiereDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QtitematiereDataGridViewTextBoxColumn
        '
        Me.QtitematiereDataGridViewTextBoxColumn.DataPropertyName = "Qtite_matiere"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.Format = "n2"
        Me.QtitematiereDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.QtitematiereDataGridViewTextBoxColumn.HeaderText = "Qtité Net"
        Me.QtitematiereDataGridViewTextBoxColumn.Name = "QtitematiereDataGridViewTextBoxColumn"
        Me.QtitematiereDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QtitcasseDataGridViewTextBoxColumn
        '
        Me.QtitcasseDataGridViewTextBoxColumn.DataPropertyName = "Qtit_casse"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.Format = "n2"
        Me.QtitcasseDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.QtitcasseDataGridViewTextBoxColumn.HeaderText = "Qtité Casse"
        Me.QtitcasseDataGridViewTextBoxColumn.Name = "QtitcasseDataGridViewTextBoxColumn"
        Me.QtitcasseDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TotQtiteDataGridViewTextBoxColumn
        '
        Me.TotQtiteDataGridViewTextBoxColumn.DataPropertyName = "Tot_Qtite"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.Format = "n2"
        Me.TotQtiteDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.TotQtiteDataGridViewTextBoxColumn.HeaderText = "Qtité Total"
        Me.TotQtiteDataGridViewTextBoxColumn.Name = "TotQtiteDataGridViewTextBoxColumn"
        Me.TotQtiteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Stock_dispo
        '
        Me.Stock_dispo.DataPropertyName = "Stock_dispo"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle5.Format = "n2"
        Me.Stock_dispo.DefaultCellStyle = DataGridViewCellStyle5
        Me.Stock_dispo.HeaderText = "Stock Dispo."
        Me.Stock_dispo.Name = "Stock_dispo"
        Me.Stock_dispo.ReadOnly = True
        '
        'Equart_stock
        '
        Me.Equart_stock.DataPropertyName = "Equart_stock"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle6.Format = "n0"
        Me.Equart_stock.DefaultCellStyle = DataGridViewCellStyle6
        Me.Equart_stock.HeaderText = "Equart  Stock"
        Me.Equart_stock.Name = "Equart_stock"
        Me.Equart_stock.ReadOnly = True
        '
        'Ordre_de_fabricationBindingSource
        '
        Me.Ordre_de_fabricationBindingSource.DataMember = "ordre_de_fabrication"
        Me.Ordre_de_fabricationBindingSource.DataSource = Me.Statistiques_DataSet
        '
        'Statistiques_DataSet
        '
        Me.Statistiques_DataSet.DataSetName = "Statistiques_DataSet"
        Me.Statistiques_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ordre_de_fabricationTableAdapter
        '
        Me.Ordre_de_fabricationTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = IxroRa.Statistiques_DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ordre_de_Fabrication_Form
        '
        Me.AcceptButton = Me.Button2
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1039, 562)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "ordre_de_Fabrication_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ordre de Fabrication"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.Fiche_StockDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ordre_de_fabricationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Statistiques_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Article_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Fiche_StockDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Statistiques_DataSet As Statistiques_DataSet
    Friend WithEvents Ordre_de_fabricationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ordre_de_fabricationTableAdapter As Statistiques_DataSetTableAdapters.ordre_de_fabricationTableAdapter
    Friend WithEvents TableAdapterManager As Statistiques_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents qtiteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RecetteidfDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibprodmatiereDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QtitematiereDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QtitcasseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotQtiteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Stock_dispo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Equart_stock As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
