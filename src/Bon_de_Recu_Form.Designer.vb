<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Bon_de_Recu_Form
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
        Me.sociteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Eddition = New IxroRa.DataSet_Eddition()
        Me.Bon_RecuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tresorerie_DataSet = New IxroRa.Tresorerie_DataSet()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.sociteTableAdapter = New IxroRa.DataSet_EdditionTableAdapters.sociteTableAdapter()
        Me.Bon_RecuTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.Bon_recuTableAdapter()
        CType(Me.sociteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Eddition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bon_RecuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Bon_RecuBindingSource
        '
        Me.Bon_RecuBindingSource.DataMember = "Bon_Recu"
        Me.Bon_RecuBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Tresorerie_DataSet
        '
        Me.Tresorerie_DataSet.DataSetName = "Tresorerie_DataSet"
        Me.Tresorerie_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "societe"
        ReportDataSource1.Value = Me.sociteBindingSource
        ReportDataSource2.Name = "Bon_recu"
        ReportDataSource2.Value = Me.Bon_RecuBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxroRa.Bon_de_recu_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(725, 436)
        Me.ReportViewer1.TabIndex = 0
        '
        'sociteTableAdapter
        '
        Me.sociteTableAdapter.ClearBeforeFill = True
        '
        'Bon_RecuTableAdapter
        '
        Me.Bon_RecuTableAdapter.ClearBeforeFill = True
        '
        'Bon_de_Recu_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(725, 436)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Bon_de_Recu_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bon de Recu"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.sociteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Eddition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bon_RecuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents sociteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Eddition As IxroRa.DataSet_Eddition
    Friend WithEvents Bon_RecuBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tresorerie_DataSet As IxroRa.Tresorerie_DataSet
    Friend WithEvents sociteTableAdapter As IxroRa.DataSet_EdditionTableAdapters.sociteTableAdapter
    Friend WithEvents Bon_RecuTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.Bon_recuTableAdapter
End Class
