<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Etat_de_la_consomation_par_produit_Form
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
        Me.Etat_consomation_par_produitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Statistiques_DataSet = New IxroRa.Statistiques_DataSet()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Etat_consomation_par_produitTableAdapter = New IxroRa.Statistiques_DataSetTableAdapters.Etat_consomation_par_produitTableAdapter()
        CType(Me.Etat_consomation_par_produitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Statistiques_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Etat_consomation_par_produitBindingSource
        '
        Me.Etat_consomation_par_produitBindingSource.DataMember = "Etat_consomation_par_produit"
        Me.Etat_consomation_par_produitBindingSource.DataSource = Me.Statistiques_DataSet
        '
        'Statistiques_DataSet
        '
        Me.Statistiques_DataSet.DataSetName = "Statistiques_DataSet"
        Me.Statistiques_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "Etat_consomation_par_produit"
        ReportDataSource1.Value = Me.Etat_consomation_par_produitBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxroRa.Etat_consomation_par_produit_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(693, 424)
        Me.ReportViewer1.TabIndex = 0
        '
        'Etat_consomation_par_produitTableAdapter
        '
        Me.Etat_consomation_par_produitTableAdapter.ClearBeforeFill = True
        '
        'Etat_de_la_consomation_par_produit_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(693, 424)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Etat_de_la_consomation_par_produit_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Etat de la Consommation par produit"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Etat_consomation_par_produitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Statistiques_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Etat_consomation_par_produitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Statistiques_DataSet As IxroRa.Statistiques_DataSet
    Friend WithEvents Etat_consomation_par_produitTableAdapter As IxroRa.Statistiques_DataSetTableAdapters.Etat_consomation_par_produitTableAdapter
End Class
