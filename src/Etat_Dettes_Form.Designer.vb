<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Etat_Dettes_Form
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
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.Etat_des_dettes_GlobalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tresorerie_DataSet = New IxroRa.Tresorerie_DataSet
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.Etat_des_dettes_GlobalTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.Etat_des_dettes_GlobalTableAdapter
        Me.Total_des_dettesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Total_des_dettesTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.Total_des_dettesTableAdapter
        CType(Me.Etat_des_dettes_GlobalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Total_des_dettesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Etat_des_dettes_GlobalBindingSource
        '
        Me.Etat_des_dettes_GlobalBindingSource.DataMember = "Etat_des_dettes_Global"
        Me.Etat_des_dettes_GlobalBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Tresorerie_DataSet
        '
        Me.Tresorerie_DataSet.DataSetName = "Tresorerie_DataSet"
        Me.Tresorerie_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "Etat_dettes"
        ReportDataSource1.Value = Me.Etat_des_dettes_GlobalBindingSource
        ReportDataSource2.Name = "total_dettes"
        ReportDataSource2.Value = Me.Total_des_dettesBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxroRa.Etat_Dettes_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(798, 425)
        Me.ReportViewer1.TabIndex = 0
        '
        'Etat_des_dettes_GlobalTableAdapter
        '
        Me.Etat_des_dettes_GlobalTableAdapter.ClearBeforeFill = True
        '
        'Total_des_dettesBindingSource
        '
        Me.Total_des_dettesBindingSource.DataMember = "Total_des_dettes"
        Me.Total_des_dettesBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Total_des_dettesTableAdapter
        '
        Me.Total_des_dettesTableAdapter.ClearBeforeFill = True
        '
        'Etat_Dettes_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(798, 425)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Etat_Dettes_Form"
        Me.Text = "Etat des Dettes"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Etat_des_dettes_GlobalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Total_des_dettesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Etat_des_dettes_GlobalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tresorerie_DataSet As IxroRa.Tresorerie_DataSet
    Friend WithEvents Etat_des_dettes_GlobalTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.Etat_des_dettes_GlobalTableAdapter
    Friend WithEvents Total_des_dettesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Total_des_dettesTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.Total_des_dettesTableAdapter
End Class
