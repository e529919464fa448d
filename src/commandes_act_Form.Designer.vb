<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class commandes_act_Form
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
        Me.commandes_activesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.commandes_activesTableAdapter = New IxroRa.DataSet_DiversTableAdapters.commandes_activesTableAdapter()
        CType(Me.DataSet_Divers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.commandes_activesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "cmd_actives"
        ReportDataSource1.Value = Me.commandes_activesBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxroRa.commandes_act_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(693, 395)
        Me.ReportViewer1.TabIndex = 0
        '
        'DataSet_Divers
        '
        Me.DataSet_Divers.DataSetName = "DataSet_Divers"
        Me.DataSet_Divers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'commandes_activesBindingSource
        '
        Me.commandes_activesBindingSource.DataMember = "commandes_actives"
        Me.commandes_activesBindingSource.DataSource = Me.DataSet_Divers
        '
        'commandes_activesTableAdapter
        '
        Me.commandes_activesTableAdapter.ClearBeforeFill = True
        '
        'commandes_act_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(693, 395)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "commandes_act_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "La liste des commandes actives"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataSet_Divers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.commandes_activesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents commandes_activesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Divers As IxroRa.DataSet_Divers
    Friend WithEvents commandes_activesTableAdapter As IxroRa.DataSet_DiversTableAdapters.commandes_activesTableAdapter
End Class
