<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class jour_vente_Form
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
		Me.journal_des_ventesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.DataSet_tiers = New IxroRa.DataSet_tiers()
		Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
		Me.journal_des_ventesTableAdapter = New IxroRa.DataSet_tiersTableAdapters.journal_des_ventesTableAdapter()
		CType(Me.journal_des_ventesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'journal_des_ventesBindingSource
		'
		Me.journal_des_ventesBindingSource.DataMember = "journal_des_ventes"
		Me.journal_des_ventesBindingSource.DataSource = Me.DataSet_tiers
		'
		'DataSet_tiers
		'
		Me.DataSet_tiers.DataSetName = "DataSet_tiers"
		Me.DataSet_tiers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'ReportViewer1
		'
		Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
		ReportDataSource1.Name = "journal_ventes"
		ReportDataSource1.Value = Me.journal_des_ventesBindingSource
		Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
		Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxroRa.jour_vente_Report.rdlc"
		Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
		Me.ReportViewer1.Name = "ReportViewer1"
		Me.ReportViewer1.Size = New System.Drawing.Size(770, 493)
		Me.ReportViewer1.TabIndex = 0
		'
		'journal_des_ventesTableAdapter
		'
		Me.journal_des_ventesTableAdapter.ClearBeforeFill = True
		'
		'jour_vente_Form
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(770, 493)
		Me.Controls.Add(Me.ReportViewer1)
		Me.Name = "jour_vente_Form"
		Me.Text = "journal des ventes"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		CType(Me.journal_des_ventesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

	Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
	Friend WithEvents journal_des_ventesBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents DataSet_tiers As IxroRa.DataSet_tiers
	Friend WithEvents journal_des_ventesTableAdapter As IxroRa.DataSet_tiersTableAdapters.journal_des_ventesTableAdapter
End Class
