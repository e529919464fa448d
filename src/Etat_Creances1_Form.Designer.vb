Imports Microsoft.Reporting.WinForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Etat_Creances1_Form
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
        Me.Etat_des_creances_globalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tresorerie_DataSet = New IxroRa.Tresorerie_DataSet()
        Me.total_des_creancesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Etat_des_creances_globalTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.Etat_des_creances_globalTableAdapter()
        Me.total_des_creancesTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.total_des_creancesTableAdapter()
        CType(Me.Etat_des_creances_globalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.total_des_creancesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Etat_des_creances_globalBindingSource
        '
        Me.Etat_des_creances_globalBindingSource.DataMember = "Etat_des_creances_global"
        Me.Etat_des_creances_globalBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Tresorerie_DataSet
        '
        Me.Tresorerie_DataSet.DataSetName = "Tresorerie_DataSet"
        Me.Tresorerie_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'total_des_creancesBindingSource
        '
        Me.total_des_creancesBindingSource.DataMember = "total_des_creances"
        Me.total_des_creancesBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "Etat_creances"
        ReportDataSource1.Value = Me.Etat_des_creances_globalBindingSource
        ReportDataSource2.Name = "tot_creances"
        ReportDataSource2.Value = Me.total_des_creancesBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxroRa.Etat_creances1_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(790, 439)
        Me.ReportViewer1.TabIndex = 0
        '
        'Etat_des_creances_globalTableAdapter
        '
        Me.Etat_des_creances_globalTableAdapter.ClearBeforeFill = True
        '
        'total_des_creancesTableAdapter
        '
        Me.total_des_creancesTableAdapter.ClearBeforeFill = True
        '
        'Etat_Creances1_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(790, 439)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Etat_Creances1_Form"
        Me.Text = "Etat des créances"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Etat_des_creances_globalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.total_des_creancesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Etat_des_creances_globalBindingSource As BindingSource
    Friend WithEvents Tresorerie_DataSet As Tresorerie_DataSet
    Friend WithEvents Etat_des_creances_globalTableAdapter As Tresorerie_DataSetTableAdapters.Etat_des_creances_globalTableAdapter
    Friend WithEvents total_des_creancesBindingSource As BindingSource
    Friend WithEvents total_des_creancesTableAdapter As Tresorerie_DataSetTableAdapters.total_des_creancesTableAdapter
End Class
