<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Stock_min_Form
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
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DataSet_Divers = New IxroRa.DataSet_Divers()
        Me.Produit_inferieur_MinBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Produit_inferieur_MinTableAdapter = New IxroRa.DataSet_DiversTableAdapters.produit_inferieur_MinTableAdapter()
        CType(Me.DataSet_Divers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Produit_inferieur_MinBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "produit_inferieur_Min"
        ReportDataSource1.Value = Me.Produit_inferieur_MinBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxroRa.Stock_min_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(651, 432)
        Me.ReportViewer1.TabIndex = 0
        '
        'DataSet_Divers
        '
        Me.DataSet_Divers.DataSetName = "DataSet_Divers"
        Me.DataSet_Divers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Produit_inferieur_MinBindingSource
        '
        Me.Produit_inferieur_MinBindingSource.DataMember = "produit_inferieur_Min"
        Me.Produit_inferieur_MinBindingSource.DataSource = Me.DataSet_Divers
        '
        'Produit_inferieur_MinTableAdapter
        '
        Me.Produit_inferieur_MinTableAdapter.ClearBeforeFill = True
        '
        'Stock_min_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(651, 432)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Stock_min_Form"
        Me.Text = "Liste des produits inférieurs au Stock Min"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataSet_Divers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Produit_inferieur_MinBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Produit_inferieur_MinBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Divers As IxroRa.DataSet_Divers
    Friend WithEvents Produit_inferieur_MinTableAdapter As IxroRa.DataSet_DiversTableAdapters.produit_inferieur_MinTableAdapter
End Class
