<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Etat_ProductionForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DataSet_Divers = New IxroRa.DataSet_Divers()
        Me.Etat_de_ProductionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Etat_de_ProductionTableAdapter = New IxroRa.DataSet_DiversTableAdapters.Etat_de_ProductionTableAdapter()
        CType(Me.DataSet_Divers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_de_ProductionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "Etat_Production"
        ReportDataSource1.Value = Me.Etat_de_ProductionBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxroRa.Etat_Production_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(760, 471)
        Me.ReportViewer1.TabIndex = 0
        '
        'DataSet_Divers
        '
        Me.DataSet_Divers.DataSetName = "DataSet_Divers"
        Me.DataSet_Divers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Etat_de_ProductionBindingSource
        '
        Me.Etat_de_ProductionBindingSource.DataMember = "Etat_de_Production"
        Me.Etat_de_ProductionBindingSource.DataSource = Me.DataSet_Divers
        '
        'Etat_de_ProductionTableAdapter
        '
        Me.Etat_de_ProductionTableAdapter.ClearBeforeFill = True
        '
        'Etat_ProductionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 471)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Etat_ProductionForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Etat Périodique de la Production"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataSet_Divers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_de_ProductionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Etat_de_ProductionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Divers As IxroRa.DataSet_Divers
    Friend WithEvents Etat_de_ProductionTableAdapter As IxroRa.DataSet_DiversTableAdapters.Etat_de_ProductionTableAdapter
End Class
