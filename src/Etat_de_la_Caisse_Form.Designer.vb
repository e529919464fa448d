<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Etat_de_la_Caisse_Form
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
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Tresorerie_DataSet = New IxroRa.Tresorerie_DataSet()
        Me.tot_recetteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tot_recetteTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.tot_recetteTableAdapter()
        Me.Solde_avant_dateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Solde_avant_dateTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.solde_avant_dateTableAdapter()
        Me.TableAdapterManager = New IxroRa.Tresorerie_DataSetTableAdapters.TableAdapterManager()
        Me.Total_decaissementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Total_decaissementTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.total_decaissementTableAdapter()
        Me.Total_encaissementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Total_encaissementTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.total_encaissementTableAdapter()
        Me.Solde_init_par_compteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Solde_init_par_compteTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.solde_init_par_compteTableAdapter()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tot_recetteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Solde_avant_dateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Total_decaissementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Total_encaissementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Solde_init_par_compteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "recette"
        ReportDataSource1.Value = Me.tot_recetteBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxroRa.Etat_de_la_caisse_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(753, 449)
        Me.ReportViewer1.TabIndex = 0
        '
        'Tresorerie_DataSet
        '
        Me.Tresorerie_DataSet.DataSetName = "Tresorerie_DataSet"
        Me.Tresorerie_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tot_recetteBindingSource
        '
        Me.tot_recetteBindingSource.DataMember = "tot_recette"
        Me.tot_recetteBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'tot_recetteTableAdapter
        '
        Me.tot_recetteTableAdapter.ClearBeforeFill = True
        '
        'Solde_avant_dateBindingSource
        '
        Me.Solde_avant_dateBindingSource.DataMember = "solde_avant_date"
        Me.Solde_avant_dateBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Solde_avant_dateTableAdapter
        '
        Me.Solde_avant_dateTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.credit_init_clientTableAdapter = Nothing
        Me.TableAdapterManager.credit_init_fourTableAdapter = Nothing
        Me.TableAdapterManager.Mouvements_de_caisseTableAdapter = Nothing
        Me.TableAdapterManager.solde_init_par_compteTableAdapter = Me.Solde_init_par_compteTableAdapter
        Me.TableAdapterManager.Transfer_FondTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = IxroRa.Tresorerie_DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Total_decaissementBindingSource
        '
        Me.Total_decaissementBindingSource.DataMember = "total_decaissement"
        Me.Total_decaissementBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Total_decaissementTableAdapter
        '
        Me.Total_decaissementTableAdapter.ClearBeforeFill = True
        '
        'Total_encaissementBindingSource
        '
        Me.Total_encaissementBindingSource.DataMember = "total_encaissement"
        Me.Total_encaissementBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Total_encaissementTableAdapter
        '
        Me.Total_encaissementTableAdapter.ClearBeforeFill = True
        '
        'Solde_init_par_compteBindingSource
        '
        Me.Solde_init_par_compteBindingSource.DataMember = "solde_init_par_compte"
        Me.Solde_init_par_compteBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Solde_init_par_compteTableAdapter
        '
        Me.Solde_init_par_compteTableAdapter.ClearBeforeFill = True
        '
        'Etat_de_la_Caisse_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(753, 449)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Etat_de_la_Caisse_Form"
        Me.Text = "Etat de la caisse"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tot_recetteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Solde_avant_dateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Total_decaissementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Total_encaissementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Solde_init_par_compteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tot_recetteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tresorerie_DataSet As IxroRa.Tresorerie_DataSet
    Friend WithEvents tot_recetteTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.tot_recetteTableAdapter
    Friend WithEvents Solde_avant_dateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Solde_avant_dateTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.solde_avant_dateTableAdapter
    Friend WithEvents TableAdapterManager As IxroRa.Tresorerie_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Total_decaissementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Total_decaissementTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.total_decaissementTableAdapter
    Friend WithEvents Total_encaissementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Total_encaissementTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.total_encaissementTableAdapter
    Friend WithEvents Solde_init_par_compteTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.solde_init_par_compteTableAdapter
    Friend WithEvents Solde_init_par_compteBindingSource As System.Windows.Forms.BindingSource
End Class
