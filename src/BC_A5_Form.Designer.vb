<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BC_A5_Form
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
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.sociteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Eddition = New IxroRa.DataSet_Eddition()
        Me.Mouvements_rapportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MouvementtoatlbusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_tiers = New IxroRa.DataSet_tiers()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.sociteTableAdapter = New IxroRa.DataSet_EdditionTableAdapters.sociteTableAdapter()
        Me.Mouvements_rapportTableAdapter = New IxroRa.DataSet_EdditionTableAdapters.Mouvements_rapportTableAdapter()
        Me.Mouvement_toatl_busTableAdapter = New IxroRa.DataSet_tiersTableAdapters.Mouvement_toatl_busTableAdapter()
        Me.Mouvement_toatl_busBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.sociteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Eddition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mouvements_rapportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MouvementtoatlbusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mouvement_toatl_busBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Mouvements_rapportBindingSource
        '
        Me.Mouvements_rapportBindingSource.DataMember = "Mouvements_rapport"
        Me.Mouvements_rapportBindingSource.DataSource = Me.DataSet_Eddition
        '
        'MouvementtoatlbusBindingSource
        '
        Me.MouvementtoatlbusBindingSource.DataMember = "Mouvement_toatl_bus"
        Me.MouvementtoatlbusBindingSource.DataSource = Me.DataSet_tiers
        '
        'DataSet_tiers
        '
        Me.DataSet_tiers.DataSetName = "DataSet_tiers"
        Me.DataSet_tiers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "societe"
        ReportDataSource1.Value = Me.sociteBindingSource
        ReportDataSource2.Name = "mouvements"
        ReportDataSource2.Value = Me.Mouvements_rapportBindingSource
        ReportDataSource3.Name = "mvt_total_bus"
        ReportDataSource3.Value = Me.Mouvement_toatl_busBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxroRa.BC_A5_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(851, 466)
        Me.ReportViewer1.TabIndex = 0
        '
        'sociteTableAdapter
        '
        Me.sociteTableAdapter.ClearBeforeFill = True
        '
        'Mouvements_rapportTableAdapter
        '
        Me.Mouvements_rapportTableAdapter.ClearBeforeFill = True
        '
        'Mouvement_toatl_busTableAdapter
        '
        Me.Mouvement_toatl_busTableAdapter.ClearBeforeFill = True
        '
        'Mouvement_toatl_busBindingSource
        '
        Me.Mouvement_toatl_busBindingSource.DataMember = "Mouvement_toatl_bus"
        Me.Mouvement_toatl_busBindingSource.DataSource = Me.DataSet_tiers
        '
        'BC_A5_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(851, 466)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "BC_A5_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ticket de Caisse"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.sociteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Eddition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mouvements_rapportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MouvementtoatlbusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mouvement_toatl_busBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents sociteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Eddition As IxroRa.DataSet_Eddition
    Friend WithEvents Mouvements_rapportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents sociteTableAdapter As IxroRa.DataSet_EdditionTableAdapters.sociteTableAdapter
    Friend WithEvents Mouvements_rapportTableAdapter As IxroRa.DataSet_EdditionTableAdapters.Mouvements_rapportTableAdapter
    Friend WithEvents MouvementtoatlbusBindingSource As BindingSource
    Friend WithEvents DataSet_tiers As DataSet_tiers
    Friend WithEvents Mouvement_toatl_busTableAdapter As DataSet_tiersTableAdapters.Mouvement_toatl_busTableAdapter
    Friend WithEvents Mouvement_toatl_busBindingSource As BindingSource
End Class
