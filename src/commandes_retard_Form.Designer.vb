<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class commandes_retard_Form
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
        Me.commandes_depasseesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.commandes_depasseesTableAdapter = New IxroRa.DataSet_DiversTableAdapters.commandes_depasseesTableAdapter()
        CType(Me.DataSet_Divers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.commandes_depasseesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "cmd_retard"
        ReportDataSource1.Value = Me.commandes_depasseesBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxroRa.commandes_retard_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(723, 399)
        Me.ReportViewer1.TabIndex = 0
        '
        'DataSet_Divers
        '
        Me.DataSet_Divers.DataSetName = "DataSet_Divers"
        Me.DataSet_Divers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'commandes_depasseesBindingSource
        '
        Me.commandes_depasseesBindingSource.DataMember = "commandes_depassees"
        Me.commandes_depasseesBindingSource.DataSource = Me.DataSet_Divers
        '
        'commandes_depasseesTableAdapter
        '
        Me.commandes_depasseesTableAdapter.ClearBeforeFill = True
        '
        'commandes_retard_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(723, 399)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "commandes_retard_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Commandes en Retard"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataSet_Divers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.commandes_depasseesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents commandes_depasseesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Divers As IxroRa.DataSet_Divers
    Friend WithEvents commandes_depasseesTableAdapter As IxroRa.DataSet_DiversTableAdapters.commandes_depasseesTableAdapter
End Class
