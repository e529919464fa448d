<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class modifier_reglement_client_Form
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
        Dim Idf_reg_clLabel As System.Windows.Forms.Label
        Dim Date_regLabel As System.Windows.Forms.Label
        Dim Idf_mpLabel As System.Windows.Forms.Label
        Dim Caisse_idfLabel As System.Windows.Forms.Label
        Dim N_pieceLabel As System.Windows.Forms.Label
        Dim MontantLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(modifier_reglement_client_Form))
        Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
        Me.Reglement_clBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Reglement_clTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.reglement_clTableAdapter()
        Me.TableAdapterManager = New IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager()
        Me.Caisses_entrepriseTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.caisses_entrepriseTableAdapter()
        Me.Mode_pmtTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.mode_pmtTableAdapter()
        Me.Mode_pmtBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Caisses_entrepriseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.mode_pmt_ComboBox = New System.Windows.Forms.ComboBox()
        Me.dateMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Idf_reg_clTextBox = New System.Windows.Forms.TextBox()
        Me.N_pieceTextBox = New System.Windows.Forms.TextBox()
        Me.MontantTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.valider_Button = New System.Windows.Forms.Button()
        Idf_reg_clLabel = New System.Windows.Forms.Label()
        Date_regLabel = New System.Windows.Forms.Label()
        Idf_mpLabel = New System.Windows.Forms.Label()
        Caisse_idfLabel = New System.Windows.Forms.Label()
        N_pieceLabel = New System.Windows.Forms.Label()
        MontantLabel = New System.Windows.Forms.Label()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reglement_clBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mode_pmtBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Caisses_entrepriseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Idf_reg_clLabel
        '
        Idf_reg_clLabel.AutoSize = True
        Idf_reg_clLabel.Location = New System.Drawing.Point(6, 98)
        Idf_reg_clLabel.Name = "Idf_reg_clLabel"
        Idf_reg_clLabel.Size = New System.Drawing.Size(50, 13)
        Idf_reg_clLabel.TabIndex = 28
        Idf_reg_clLabel.Text = "Numéro :"
        Idf_reg_clLabel.Visible = False
        '
        'Date_regLabel
        '
        Date_regLabel.AutoSize = True
        Date_regLabel.Location = New System.Drawing.Point(6, 154)
        Date_regLabel.Name = "Date_regLabel"
        Date_regLabel.Size = New System.Drawing.Size(36, 13)
        Date_regLabel.TabIndex = 30
        Date_regLabel.Text = "Date :"
        '
        'Idf_mpLabel
        '
        Idf_mpLabel.AutoSize = True
        Idf_mpLabel.Location = New System.Drawing.Point(6, 210)
        Idf_mpLabel.Name = "Idf_mpLabel"
        Idf_mpLabel.Size = New System.Drawing.Size(66, 13)
        Idf_mpLabel.TabIndex = 31
        Idf_mpLabel.Text = "Mode PMT :"
        '
        'Caisse_idfLabel
        '
        Caisse_idfLabel.AutoSize = True
        Caisse_idfLabel.Location = New System.Drawing.Point(316, 210)
        Caisse_idfLabel.Name = "Caisse_idfLabel"
        Caisse_idfLabel.Size = New System.Drawing.Size(96, 13)
        Caisse_idfLabel.TabIndex = 32
        Caisse_idfLabel.Text = "Caisse Décompte :"
        '
        'N_pieceLabel
        '
        N_pieceLabel.AutoSize = True
        N_pieceLabel.Location = New System.Drawing.Point(6, 266)
        N_pieceLabel.Name = "N_pieceLabel"
        N_pieceLabel.Size = New System.Drawing.Size(94, 13)
        N_pieceLabel.TabIndex = 33
        N_pieceLabel.Text = "N°Chéque/Piéce :"
        '
        'MontantLabel
        '
        MontantLabel.AutoSize = True
        MontantLabel.Location = New System.Drawing.Point(316, 154)
        MontantLabel.Name = "MontantLabel"
        MontantLabel.Size = New System.Drawing.Size(52, 13)
        MontantLabel.TabIndex = 34
        MontantLabel.Text = "Montant :"
        '
        'Renvora2017DataSet
        '
        Me.Renvora2017DataSet.DataSetName = "Renvora2017DataSet"
        Me.Renvora2017DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Reglement_clBindingSource
        '
        Me.Reglement_clBindingSource.DataMember = "reglement_cl"
        Me.Reglement_clBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Reglement_clTableAdapter
        '
        Me.Reglement_clTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.caisses_entrepriseTableAdapter = Me.Caisses_entrepriseTableAdapter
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
        Me.TableAdapterManager.mode_pmtTableAdapter = Me.Mode_pmtTableAdapter
        Me.TableAdapterManager.Mouvements_DetailTableAdapter = Nothing
        Me.TableAdapterManager.Mouvements_TotalTableAdapter = Nothing
        Me.TableAdapterManager.Mouvements_TousTableAdapter = Nothing
        Me.TableAdapterManager.MouvementsTableAdapter = Nothing
        Me.TableAdapterManager.nature_chargesTableAdapter = Nothing
        Me.TableAdapterManager.nature_produitTableAdapter = Nothing
        Me.TableAdapterManager.Pied_BLTableAdapter = Nothing
        Me.TableAdapterManager.preferencesTableAdapter = Nothing
        Me.TableAdapterManager.produitTableAdapter = Nothing
        Me.TableAdapterManager.Recette_detail_MPTableAdapter = Nothing
        Me.TableAdapterManager.recette_produitTableAdapter = Nothing
        Me.TableAdapterManager.reglement_clTableAdapter = Me.Reglement_clTableAdapter
        Me.TableAdapterManager.reglement_frTableAdapter = Nothing
        Me.TableAdapterManager.unite_mesureTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.utilisateurTableAdapter = Nothing
        Me.TableAdapterManager.wilayaTableAdapter = Nothing
        Me.TableAdapterManager.ZoneTableAdapter = Nothing
        '
        'Caisses_entrepriseTableAdapter
        '
        Me.Caisses_entrepriseTableAdapter.ClearBeforeFill = True
        '
        'Mode_pmtTableAdapter
        '
        Me.Mode_pmtTableAdapter.ClearBeforeFill = True
        '
        'Mode_pmtBindingSource
        '
        Me.Mode_pmtBindingSource.DataMember = "mode_pmt"
        Me.Mode_pmtBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Caisses_entrepriseBindingSource
        '
        Me.Caisses_entrepriseBindingSource.DataMember = "caisses_entreprise"
        Me.Caisses_entrepriseBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'ComboBox2
        '
        Me.ComboBox2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Reglement_clBindingSource, "caisse_idf", True))
        Me.ComboBox2.DataSource = Me.Caisses_entrepriseBindingSource
        Me.ComboBox2.DisplayMember = "libelle"
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(426, 205)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(200, 23)
        Me.ComboBox2.TabIndex = 26
        Me.ComboBox2.ValueMember = "caisse_idf"
        '
        'mode_pmt_ComboBox
        '
        Me.mode_pmt_ComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.mode_pmt_ComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.mode_pmt_ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Reglement_clBindingSource, "idf_mp", True))
        Me.mode_pmt_ComboBox.DataSource = Me.Mode_pmtBindingSource
        Me.mode_pmt_ComboBox.DisplayMember = "libelle_mp"
        Me.mode_pmt_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mode_pmt_ComboBox.FormattingEnabled = True
        Me.mode_pmt_ComboBox.Location = New System.Drawing.Point(107, 207)
        Me.mode_pmt_ComboBox.Name = "mode_pmt_ComboBox"
        Me.mode_pmt_ComboBox.Size = New System.Drawing.Size(200, 23)
        Me.mode_pmt_ComboBox.TabIndex = 25
        Me.mode_pmt_ComboBox.ValueMember = "idf_mp"
        '
        'dateMaskedTextBox
        '
        Me.dateMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Reglement_clBindingSource, "date_reg", True))
        Me.dateMaskedTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateMaskedTextBox.Location = New System.Drawing.Point(107, 151)
        Me.dateMaskedTextBox.Mask = "00/00/0000"
        Me.dateMaskedTextBox.Name = "dateMaskedTextBox"
        Me.dateMaskedTextBox.Size = New System.Drawing.Size(200, 21)
        Me.dateMaskedTextBox.TabIndex = 23
        Me.dateMaskedTextBox.ValidatingType = GetType(Date)
        '
        'Idf_reg_clTextBox
        '
        Me.Idf_reg_clTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Reglement_clBindingSource, "idf_reg_cl", True))
        Me.Idf_reg_clTextBox.Enabled = False
        Me.Idf_reg_clTextBox.Location = New System.Drawing.Point(107, 95)
        Me.Idf_reg_clTextBox.Name = "Idf_reg_clTextBox"
        Me.Idf_reg_clTextBox.Size = New System.Drawing.Size(114, 20)
        Me.Idf_reg_clTextBox.TabIndex = 29
        Me.Idf_reg_clTextBox.Visible = False
        '
        'N_pieceTextBox
        '
        Me.N_pieceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Reglement_clBindingSource, "n_piece", True))
        Me.N_pieceTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N_pieceTextBox.Location = New System.Drawing.Point(107, 263)
        Me.N_pieceTextBox.Name = "N_pieceTextBox"
        Me.N_pieceTextBox.Size = New System.Drawing.Size(519, 21)
        Me.N_pieceTextBox.TabIndex = 27
        '
        'MontantTextBox
        '
        Me.MontantTextBox.BackColor = System.Drawing.Color.Beige
        Me.MontantTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Reglement_clBindingSource, "montant", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.MontantTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MontantTextBox.ForeColor = System.Drawing.Color.Red
        Me.MontantTextBox.Location = New System.Drawing.Point(426, 149)
        Me.MontantTextBox.Name = "MontantTextBox"
        Me.MontantTextBox.Size = New System.Drawing.Size(200, 24)
        Me.MontantTextBox.TabIndex = 24
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(532, 318)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 29)
        Me.Button1.TabIndex = 36
        Me.Button1.Text = "Annuler"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'valider_Button
        '
        Me.valider_Button.Image = CType(resources.GetObject("valider_Button.Image"), System.Drawing.Image)
        Me.valider_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.valider_Button.Location = New System.Drawing.Point(426, 318)
        Me.valider_Button.Name = "valider_Button"
        Me.valider_Button.Size = New System.Drawing.Size(100, 29)
        Me.valider_Button.TabIndex = 35
        Me.valider_Button.Text = "Valider"
        Me.valider_Button.UseVisualStyleBackColor = True
        '
        'modifier_reglement_client_Form
        '
        Me.AcceptButton = Me.valider_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Linen
        Me.ClientSize = New System.Drawing.Size(645, 379)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.valider_Button)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.mode_pmt_ComboBox)
        Me.Controls.Add(Me.dateMaskedTextBox)
        Me.Controls.Add(Idf_reg_clLabel)
        Me.Controls.Add(Me.Idf_reg_clTextBox)
        Me.Controls.Add(Date_regLabel)
        Me.Controls.Add(Idf_mpLabel)
        Me.Controls.Add(Caisse_idfLabel)
        Me.Controls.Add(N_pieceLabel)
        Me.Controls.Add(Me.N_pieceTextBox)
        Me.Controls.Add(MontantLabel)
        Me.Controls.Add(Me.MontantTextBox)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "modifier_reglement_client_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Modifier reglement client"
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Reglement_clBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mode_pmtBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Caisses_entrepriseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Renvora2017DataSet As Renvora2017DataSet
    Friend WithEvents Reglement_clBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Reglement_clTableAdapter As Renvora2017DataSetTableAdapters.reglement_clTableAdapter
    Friend WithEvents TableAdapterManager As Renvora2017DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Mode_pmtTableAdapter As Renvora2017DataSetTableAdapters.mode_pmtTableAdapter
    Friend WithEvents Mode_pmtBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Caisses_entrepriseTableAdapter As Renvora2017DataSetTableAdapters.caisses_entrepriseTableAdapter
    Friend WithEvents Caisses_entrepriseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents mode_pmt_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents dateMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Idf_reg_clTextBox As System.Windows.Forms.TextBox
    Friend WithEvents N_pieceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MontantTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents valider_Button As System.Windows.Forms.Button
End Class
