<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class achat_produit_Form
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
        Me.Statistiques_DataSet = New IxroRa.Statistiques_DataSet()
        Me.Etat_achats_par_produitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Etat_achats_par_produitTableAdapter = New IxroRa.Statistiques_DataSetTableAdapters.Etat_achats_par_produitTableAdapter()
        CType(Me.Statistiques_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_achats_par_produitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "achat_produit"
        ReportDataSource1.Value = Me.Etat_achats_par_produitBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxroRa.achats_produit_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(723, 450)
        Me.ReportViewer1.TabIndex = 0
        '
        'Statistiques_DataSet
        '
        Me.Statistiques_DataSet.DataSetName = "Statistiques_DataSet"
        Me.Statistiques_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Etat_achats_par_produitBindingSource
        '
        Me.Etat_achats_par_produitBindingSource.DataMember = "Etat_achats_par_produit"
        Me.Etat_achats_par_produitBindingSource.DataSource = Me.Statistiques_DataSet
        '
        'Etat_achats_par_produitTableAdapter
        '
        Me.Etat_achats_par_produitTableAdapter.ClearBeforeFill = True
        '
        'achat_produit_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(723, 450)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "achat_produit_Form"
        Me.Text = "Etat des achats par Produit"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Statistiques_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_achats_par_produitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Etat_achats_par_produitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Statistiques_DataSet As IxroRa.Statistiques_DataSet
    Friend WithEvents Etat_achats_par_produitTableAdapter As IxroRa.Statistiques_DataSetTableAdapters.Etat_achats_par_produitTableAdapter
End Class
