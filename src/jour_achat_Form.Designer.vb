<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class jour_achat_Form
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
		Me.DataSet_tiers = New IxroRa.DataSet_tiers()
		Me.journal_des_achatsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.journal_des_achatsTableAdapter = New IxroRa.DataSet_tiersTableAdapters.journal_des_achatsTableAdapter()
		CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.journal_des_achatsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'ReportViewer1
		'
		Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
		ReportDataSource1.Name = "journal_des_achats"
		ReportDataSource1.Value = Me.journal_des_achatsBindingSource
		Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
		Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxroRa.jour_achat_Report.rdlc"
		Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
		Me.ReportViewer1.Name = "ReportViewer1"
		Me.ReportViewer1.Size = New System.Drawing.Size(766, 470)
		Me.ReportViewer1.TabIndex = 0
		'
		'DataSet_tiers
		'
		Me.DataSet_tiers.DataSetName = "DataSet_tiers"
		Me.DataSet_tiers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'journal_des_achatsBindingSource
		'
		Me.journal_des_achatsBindingSource.DataMember = "journal_des_achats"
		Me.journal_des_achatsBindingSource.DataSource = Me.DataSet_tiers
		'
		'journal_des_achatsTableAdapter
		'
		Me.journal_des_achatsTableAdapter.ClearBeforeFill = True
		'
		'jour_achat_Form
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(766, 470)
		Me.Controls.Add(Me.ReportViewer1)
		Me.Name = "jour_achat_Form"
		Me.Text = "journal des achats"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.journal_des_achatsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

	Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
	Friend WithEvents journal_des_achatsBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents DataSet_tiers As IxroRa.DataSet_tiers
	Friend WithEvents journal_des_achatsTableAdapter As IxroRa.DataSet_tiersTableAdapters.journal_des_achatsTableAdapter
End Class
