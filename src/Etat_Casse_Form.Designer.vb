<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Etat_Casse_Form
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
        Me.Etat_de_CasseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Etat_de_CasseTableAdapter = New IxroRa.DataSet_DiversTableAdapters.Etat_de_CasseTableAdapter()
        CType(Me.DataSet_Divers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_de_CasseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "Etat_casse"
        ReportDataSource1.Value = Me.Etat_de_CasseBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxroRa.Etat_casse_Report.rdlc"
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
        'Etat_de_CasseBindingSource
        '
        Me.Etat_de_CasseBindingSource.DataMember = "Etat_de_Casse"
        Me.Etat_de_CasseBindingSource.DataSource = Me.DataSet_Divers
        '
        'Etat_de_CasseTableAdapter
        '
        Me.Etat_de_CasseTableAdapter.ClearBeforeFill = True
        '
        'Etat_Casse_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 471)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Etat_Casse_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Etat Périodique des produits cassés"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataSet_Divers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_de_CasseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Etat_de_CasseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Divers As IxroRa.DataSet_Divers
    Friend WithEvents Etat_de_CasseTableAdapter As IxroRa.DataSet_DiversTableAdapters.Etat_de_CasseTableAdapter
End Class
