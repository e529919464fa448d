<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Etat_Stock_Form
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
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DataSet_tiers = New IxroRa.DataSet_tiers()
        Me.Etat_stock_Tous_produits_sansParamBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Etat_stock_Tous_produits_sansParamTableAdapter = New IxroRa.DataSet_tiersTableAdapters.Etat_stock_Tous_produits_sansParamTableAdapter()
        Me.Tresorerie_DataSet = New IxroRa.Tresorerie_DataSet()
        Me.valeur_stock_FinanciereBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.valeur_stock_FinanciereTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.valeur_stock_FinanciereTableAdapter()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_stock_Tous_produits_sansParamBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valeur_stock_FinanciereBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "etat_stock_sans_param"
        ReportDataSource1.Value = Me.Etat_stock_Tous_produits_sansParamBindingSource
        ReportDataSource2.Name = "valeur_stock"
        ReportDataSource2.Value = Me.valeur_stock_FinanciereBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxroRa.Etat_Stock_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(688, 449)
        Me.ReportViewer1.TabIndex = 0
        '
        'DataSet_tiers
        '
        Me.DataSet_tiers.DataSetName = "DataSet_tiers"
        Me.DataSet_tiers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Etat_stock_Tous_produits_sansParamBindingSource
        '
        Me.Etat_stock_Tous_produits_sansParamBindingSource.DataMember = "Etat_stock_Tous_produits_sansParam"
        Me.Etat_stock_Tous_produits_sansParamBindingSource.DataSource = Me.DataSet_tiers
        '
        'Etat_stock_Tous_produits_sansParamTableAdapter
        '
        Me.Etat_stock_Tous_produits_sansParamTableAdapter.ClearBeforeFill = True
        '
        'Tresorerie_DataSet
        '
        Me.Tresorerie_DataSet.DataSetName = "Tresorerie_DataSet"
        Me.Tresorerie_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'valeur_stock_FinanciereBindingSource
        '
        Me.valeur_stock_FinanciereBindingSource.DataMember = "valeur_stock_Financiere"
        Me.valeur_stock_FinanciereBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'valeur_stock_FinanciereTableAdapter
        '
        Me.valeur_stock_FinanciereTableAdapter.ClearBeforeFill = True
        '
        'Etat_Stock_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(688, 449)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Etat_Stock_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Etat de Stock"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_stock_Tous_produits_sansParamBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valeur_stock_FinanciereBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Etat_stock_Tous_produits_sansParamBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_tiers As IxroRa.DataSet_tiers
    Friend WithEvents valeur_stock_FinanciereBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tresorerie_DataSet As IxroRa.Tresorerie_DataSet
    Friend WithEvents Etat_stock_Tous_produits_sansParamTableAdapter As IxroRa.DataSet_tiersTableAdapters.Etat_stock_Tous_produits_sansParamTableAdapter
    Friend WithEvents valeur_stock_FinanciereTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.valeur_stock_FinanciereTableAdapter
End Class
