<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Etat_charges_par_modePMTForm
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
    'Elle peut être modifiée à l'aide du Concepteur Windows Form  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Etat_charges_par_modePMTForm))
        Me.sociteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Eddition = New IxroRa.DataSet_Eddition()
        Me.etat_des_chargesParModePMTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_tiers = New IxroRa.DataSet_tiers()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ModepmtBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.d2 = New System.Windows.Forms.MaskedTextBox()
        Me.d1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Mode_pmtTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.mode_pmtTableAdapter()
        Me.sociteTableAdapter = New IxroRa.DataSet_EdditionTableAdapters.sociteTableAdapter()
        Me.etat_des_chargesParModePMTTableAdapter = New IxroRa.DataSet_tiersTableAdapters.etat_des_chargesParModePMTTableAdapter()
        CType(Me.sociteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Eddition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.etat_des_chargesParModePMTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.ModepmtBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sociteBindingSource
        '
        Me.sociteBindingSource.DataMember = "socite"
        Me.sociteBindingSource.DataSource = Me.DataSet_Eddition
        '
        'DataSet_Eddition
        '
        Me.DataSet_Eddition.DataSetName = "DataSet_Eddition"
        Me.DataSet_Eddition.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'etat_des_chargesParModePMTBindingSource
        '
        Me.etat_des_chargesParModePMTBindingSource.DataMember = "etat_des_chargesParModePMT"
        Me.etat_des_chargesParModePMTBindingSource.DataSource = Me.DataSet_tiers
        '
        'DataSet_tiers
        '
        Me.DataSet_tiers.DataSetName = "DataSet_tiers"
        Me.DataSet_tiers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "societe"
        ReportDataSource1.Value = Me.sociteBindingSource
        ReportDataSource2.Name = "DataSet1"
        ReportDataSource2.Value = Me.etat_des_chargesParModePMTBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxroRa.Etat_charges_par_modePMTReport.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 61)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(794, 394)
        Me.ReportViewer1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.d2)
        Me.Panel1.Controls.Add(Me.d1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(794, 61)
        Me.Panel1.TabIndex = 2
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.DataSource = Me.ModepmtBindingSource
        Me.ComboBox1.DisplayMember = "libelle_mp"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(532, 20)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(174, 21)
        Me.ComboBox1.TabIndex = 6
        Me.ComboBox1.ValueMember = "idf_mp"
        '
        'ModepmtBindingSource
        '
        Me.ModepmtBindingSource.DataMember = "mode_pmt"
        Me.ModepmtBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Renvora2017DataSet
        '
        Me.Renvora2017DataSet.DataSetName = "Renvora2017DataSet"
        Me.Renvora2017DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(442, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 17)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Mode PMT :"
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(712, 18)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "     Valider"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'd2
        '
        Me.d2.Location = New System.Drawing.Point(312, 20)
        Me.d2.Mask = "00/00/0000"
        Me.d2.Name = "d2"
        Me.d2.Size = New System.Drawing.Size(100, 20)
        Me.d2.TabIndex = 3
        Me.d2.ValidatingType = GetType(Date)
        '
        'd1
        '
        Me.d1.Location = New System.Drawing.Point(95, 20)
        Me.d1.Mask = "00/00/0000"
        Me.d1.Name = "d1"
        Me.d1.Size = New System.Drawing.Size(100, 20)
        Me.d1.TabIndex = 2
        Me.d1.ValidatingType = GetType(Date)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(229, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Au date :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Du date :"
        '
        'Mode_pmtTableAdapter
        '
        Me.Mode_pmtTableAdapter.ClearBeforeFill = True
        '
        'sociteTableAdapter
        '
        Me.sociteTableAdapter.ClearBeforeFill = True
        '
        'etat_des_chargesParModePMTTableAdapter
        '
        Me.etat_des_chargesParModePMTTableAdapter.ClearBeforeFill = True
        '
        'Etat_charges_par_modePMTForm
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(794, 455)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Etat_charges_par_modePMTForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Etat des Charges par mode de paiement"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.sociteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Eddition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.etat_des_chargesParModePMTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ModepmtBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents d2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents d1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Renvora2017DataSet As IxroRa.Renvora2017DataSet
    Friend WithEvents ModepmtBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mode_pmtTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.mode_pmtTableAdapter
    Friend WithEvents sociteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Eddition As IxroRa.DataSet_Eddition
    Friend WithEvents etat_des_chargesParModePMTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_tiers As IxroRa.DataSet_tiers
    Friend WithEvents sociteTableAdapter As IxroRa.DataSet_EdditionTableAdapters.sociteTableAdapter
    Friend WithEvents etat_des_chargesParModePMTTableAdapter As IxroRa.DataSet_tiersTableAdapters.etat_des_chargesParModePMTTableAdapter
End Class
