<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fiche_Stock_Form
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
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DataSet_tiers = New IxroRa.DataSet_tiers()
        Me.Fiche_StockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fiche_StockTableAdapter = New IxroRa.DataSet_tiersTableAdapters.Fiche_StockTableAdapter()
        Me.Tot_Entree_ProdBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tot_Entree_ProdTableAdapter = New IxroRa.DataSet_tiersTableAdapters.Tot_Entree_ProdTableAdapter()
        Me.Qtite_restante_par_prodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qtite_restante_par_prodTableAdapter = New IxroRa.DataSet_tiersTableAdapters.Qtite_restante_par_prodTableAdapter()
        Me.Tot_Sortie_ProdBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tot_Sortie_ProdTableAdapter = New IxroRa.DataSet_tiersTableAdapters.Tot_Sortie_ProdTableAdapter()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fiche_StockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tot_Entree_ProdBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qtite_restante_par_prodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tot_Sortie_ProdBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "fiche_stock"
        ReportDataSource1.Value = Me.Fiche_StockBindingSource
        ReportDataSource2.Name = "tot_entrer"
        ReportDataSource2.Value = Me.Tot_Entree_ProdBindingSource
        ReportDataSource3.Name = "qtet_restante"
        ReportDataSource3.Value = Me.Qtite_restante_par_prodBindingSource
        ReportDataSource4.Name = "tot_sortie"
        ReportDataSource4.Value = Me.Tot_Sortie_ProdBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxroRa.Fiche_stock_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(775, 418)
        Me.ReportViewer1.TabIndex = 0
        '
        'DataSet_tiers
        '
        Me.DataSet_tiers.DataSetName = "DataSet_tiers"
        Me.DataSet_tiers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Fiche_StockBindingSource
        '
        Me.Fiche_StockBindingSource.DataMember = "Fiche_Stock"
        Me.Fiche_StockBindingSource.DataSource = Me.DataSet_tiers
        '
        'Fiche_StockTableAdapter
        '
        Me.Fiche_StockTableAdapter.ClearBeforeFill = True
        '
        'Tot_Entree_ProdBindingSource
        '
        Me.Tot_Entree_ProdBindingSource.DataMember = "Tot_Entree_Prod"
        Me.Tot_Entree_ProdBindingSource.DataSource = Me.DataSet_tiers
        '
        'Tot_Entree_ProdTableAdapter
        '
        Me.Tot_Entree_ProdTableAdapter.ClearBeforeFill = True
        '
        'Qtite_restante_par_prodBindingSource
        '
        Me.Qtite_restante_par_prodBindingSource.DataMember = "Qtite_restante_par_prod"
        Me.Qtite_restante_par_prodBindingSource.DataSource = Me.DataSet_tiers
        '
        'Qtite_restante_par_prodTableAdapter
        '
        Me.Qtite_restante_par_prodTableAdapter.ClearBeforeFill = True
        '
        'Tot_Sortie_ProdBindingSource
        '
        Me.Tot_Sortie_ProdBindingSource.DataMember = "Tot_Sortie_Prod"
        Me.Tot_Sortie_ProdBindingSource.DataSource = Me.DataSet_tiers
        '
        'Tot_Sortie_ProdTableAdapter
        '
        Me.Tot_Sortie_ProdTableAdapter.ClearBeforeFill = True
        '
        'Fiche_Stock_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(775, 418)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Fiche_Stock_Form"
        Me.Text = "Fiche de Stock"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fiche_StockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tot_Entree_ProdBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qtite_restante_par_prodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tot_Sortie_ProdBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Fiche_StockBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_tiers As IxroRa.DataSet_tiers
    Friend WithEvents Tot_Entree_ProdBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qtite_restante_par_prodBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tot_Sortie_ProdBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fiche_StockTableAdapter As IxroRa.DataSet_tiersTableAdapters.Fiche_StockTableAdapter
    Friend WithEvents Tot_Entree_ProdTableAdapter As IxroRa.DataSet_tiersTableAdapters.Tot_Entree_ProdTableAdapter
    Friend WithEvents Qtite_restante_par_prodTableAdapter As IxroRa.DataSet_tiersTableAdapters.Qtite_restante_par_prodTableAdapter
    Friend WithEvents Tot_Sortie_ProdTableAdapter As IxroRa.DataSet_tiersTableAdapters.Tot_Sortie_ProdTableAdapter
End Class
