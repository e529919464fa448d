<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Etat_credit_client_2_Form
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Etat_credit_client_2_Form))
        Me.sociteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Eddition = New IxroRa.DataSet_Eddition()
        Me.Etat_credit_clientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.credit_client_avant_dateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.d2 = New System.Windows.Forms.MaskedTextBox()
        Me.d1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.sociteTableAdapter = New IxroRa.DataSet_EdditionTableAdapters.sociteTableAdapter()
        Me.Etat_credit_clientTableAdapter = New IxroRa.DataSet_EdditionTableAdapters.Etat_credit_clientTableAdapter()
        Me.credit_client_avant_dateTableAdapter = New IxroRa.DataSet_EdditionTableAdapters.credit_client_avant_dateTableAdapter()
        Me.Tresorerie_DataSet = New IxroRa.Tresorerie_DataSet()
        Me.Etat_des_creancesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Etat_des_creancesTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.Etat_des_creancesTableAdapter()
        Me.TableAdapterManager = New IxroRa.Tresorerie_DataSetTableAdapters.TableAdapterManager()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.sociteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Eddition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_credit_clientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.credit_client_avant_dateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_des_creancesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Etat_credit_clientBindingSource
        '
        Me.Etat_credit_clientBindingSource.DataMember = "Etat_credit_client"
        Me.Etat_credit_clientBindingSource.DataSource = Me.DataSet_Eddition
        '
        'credit_client_avant_dateBindingSource
        '
        Me.credit_client_avant_dateBindingSource.DataMember = "credit_client_avant_date"
        Me.credit_client_avant_dateBindingSource.DataSource = Me.DataSet_Eddition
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.d2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.d1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewer1)
        Me.SplitContainer1.Size = New System.Drawing.Size(741, 448)
        Me.SplitContainer1.SplitterDistance = 38
        Me.SplitContainer1.TabIndex = 2
        '
        'd2
        '
        Me.d2.Location = New System.Drawing.Point(344, 7)
        Me.d2.Mask = "00/00/0000"
        Me.d2.Name = "d2"
        Me.d2.Size = New System.Drawing.Size(100, 20)
        Me.d2.TabIndex = 8
        Me.d2.ValidatingType = GetType(Date)
        '
        'd1
        '
        Me.d1.Location = New System.Drawing.Point(93, 7)
        Me.d1.Mask = "00/00/0000"
        Me.d1.Name = "d1"
        Me.d1.Size = New System.Drawing.Size(100, 20)
        Me.d1.TabIndex = 7
        Me.d1.ValidatingType = GetType(Date)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(269, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Au Date :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Du Date :"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "societe"
        ReportDataSource1.Value = Me.sociteBindingSource
        ReportDataSource2.Name = "ete_credit_client"
        ReportDataSource2.Value = Me.Etat_credit_clientBindingSource
        ReportDataSource3.Name = "credit_avant_date"
        ReportDataSource3.Value = Me.credit_client_avant_dateBindingSource
        ReportDataSource4.Name = "creances"
        ReportDataSource4.Value = Me.Etat_des_creancesBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxroRa.Etat_credit_client_2_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(737, 402)
        Me.ReportViewer1.TabIndex = 0
        '
        'sociteTableAdapter
        '
        Me.sociteTableAdapter.ClearBeforeFill = True
        '
        'Etat_credit_clientTableAdapter
        '
        Me.Etat_credit_clientTableAdapter.ClearBeforeFill = True
        '
        'credit_client_avant_dateTableAdapter
        '
        Me.credit_client_avant_dateTableAdapter.ClearBeforeFill = True
        '
        'Tresorerie_DataSet
        '
        Me.Tresorerie_DataSet.DataSetName = "Tresorerie_DataSet"
        Me.Tresorerie_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Etat_des_creancesBindingSource
        '
        Me.Etat_des_creancesBindingSource.DataMember = "Etat_des_creances"
        Me.Etat_des_creancesBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Etat_des_creancesTableAdapter
        '
        Me.Etat_des_creancesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.credit_init_clientTableAdapter = Nothing
        Me.TableAdapterManager.credit_init_fourTableAdapter = Nothing
        Me.TableAdapterManager.Mouvements_de_caisseTableAdapter = Nothing
        Me.TableAdapterManager.reglement_par_clientTableAdapter = Nothing
        Me.TableAdapterManager.reglement_par_fournisseurTableAdapter = Nothing
        Me.TableAdapterManager.solde_init_par_compteTableAdapter = Nothing
        Me.TableAdapterManager.Transfer_FondTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = IxroRa.Tresorerie_DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(484, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 25)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "&OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Etat_credit_client_2_Form
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(741, 448)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "Etat_credit_client_2_Form"
        Me.Text = "Etat de crédit client"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.sociteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Eddition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_credit_clientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.credit_client_avant_dateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_des_creancesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents d2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents d1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents sociteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Eddition As IxroRa.DataSet_Eddition
    Friend WithEvents sociteTableAdapter As IxroRa.DataSet_EdditionTableAdapters.sociteTableAdapter
    Friend WithEvents Etat_credit_clientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents credit_client_avant_dateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Etat_credit_clientTableAdapter As IxroRa.DataSet_EdditionTableAdapters.Etat_credit_clientTableAdapter
    Friend WithEvents credit_client_avant_dateTableAdapter As IxroRa.DataSet_EdditionTableAdapters.credit_client_avant_dateTableAdapter
    Friend WithEvents Tresorerie_DataSet As IxroRa.Tresorerie_DataSet
    Friend WithEvents Etat_des_creancesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Etat_des_creancesTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.Etat_des_creancesTableAdapter
    Friend WithEvents TableAdapterManager As IxroRa.Tresorerie_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
