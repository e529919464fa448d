<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vente_par_wilaya_Form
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
        Me.Statistiques_DataSet = New IxroRa.Statistiques_DataSet()
        Me.Etat_ventes_par_wilayaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Etat_ventes_par_wilayaTableAdapter = New IxroRa.Statistiques_DataSetTableAdapters.Etat_ventes_par_wilayaTableAdapter()
        CType(Me.Statistiques_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_ventes_par_wilayaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "vente_wilaya"
        ReportDataSource1.Value = Me.Etat_ventes_par_wilayaBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxroRa.vente_par_wilaya_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(716, 452)
        Me.ReportViewer1.TabIndex = 0
        '
        'Statistiques_DataSet
        '
        Me.Statistiques_DataSet.DataSetName = "Statistiques_DataSet"
        Me.Statistiques_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Etat_ventes_par_wilayaBindingSource
        '
        Me.Etat_ventes_par_wilayaBindingSource.DataMember = "Etat_ventes_par_wilaya"
        Me.Etat_ventes_par_wilayaBindingSource.DataSource = Me.Statistiques_DataSet
        '
        'Etat_ventes_par_wilayaTableAdapter
        '
        Me.Etat_ventes_par_wilayaTableAdapter.ClearBeforeFill = True
        '
        'vente_par_wilaya_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(716, 452)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "vente_par_wilaya_Form"
        Me.Text = "Etat des ventes par Wilaya"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Statistiques_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_ventes_par_wilayaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Etat_ventes_par_wilayaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Statistiques_DataSet As IxroRa.Statistiques_DataSet
    Friend WithEvents Etat_ventes_par_wilayaTableAdapter As IxroRa.Statistiques_DataSetTableAdapters.Etat_ventes_par_wilayaTableAdapter
End Class
