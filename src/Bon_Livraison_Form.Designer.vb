<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Bon_Livraison_Form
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
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.sociteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Eddition = New IxroRa.DataSet_Eddition()
        Me.Mouvements_rapportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.versement_journalierBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tresorerie_DataSet = New IxroRa.Tresorerie_DataSet()
        Me.Mouvement_toatl_busBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_tiers = New IxroRa.DataSet_tiers()
        Me.Etat_des_creancesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Pied_BLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.sociteTableAdapter = New IxroRa.DataSet_EdditionTableAdapters.sociteTableAdapter()
        Me.Mouvements_rapportTableAdapter = New IxroRa.DataSet_EdditionTableAdapters.Mouvements_rapportTableAdapter()
        Me.versement_journalierTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.versement_journalierTableAdapter()
        Me.Mouvement_toatl_busTableAdapter = New IxroRa.DataSet_tiersTableAdapters.Mouvement_toatl_busTableAdapter()
        Me.Etat_des_creancesTableAdapter = New IxroRa.Tresorerie_DataSetTableAdapters.Etat_des_creancesTableAdapter()
        Me.Pied_BLTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.Pied_BLTableAdapter()
        Me.TableAdapterManager = New IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager()
        Me.PreferencesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PreferencesTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter()
        Me.ClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClientTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.clientTableAdapter()
        CType(Me.sociteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Eddition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mouvements_rapportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.versement_journalierBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mouvement_toatl_busBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_des_creancesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pied_BLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PreferencesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'versement_journalierBindingSource
        '
        Me.versement_journalierBindingSource.DataMember = "versement_journalier"
        Me.versement_journalierBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Tresorerie_DataSet
        '
        Me.Tresorerie_DataSet.DataSetName = "Tresorerie_DataSet"
        Me.Tresorerie_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Mouvement_toatl_busBindingSource
        '
        Me.Mouvement_toatl_busBindingSource.DataMember = "Mouvement_toatl_bus"
        Me.Mouvement_toatl_busBindingSource.DataSource = Me.DataSet_tiers
        '
        'DataSet_tiers
        '
        Me.DataSet_tiers.DataSetName = "DataSet_tiers"
        Me.DataSet_tiers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Etat_des_creancesBindingSource
        '
        Me.Etat_des_creancesBindingSource.DataMember = "Etat_des_creances"
        Me.Etat_des_creancesBindingSource.DataSource = Me.Tresorerie_DataSet
        '
        'Pied_BLBindingSource
        '
        Me.Pied_BLBindingSource.DataMember = "Pied_BL"
        Me.Pied_BLBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Renvora2017DataSet
        '
        Me.Renvora2017DataSet.DataSetName = "Renvora2017DataSet"
        Me.Renvora2017DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "societe"
        ReportDataSource1.Value = Me.sociteBindingSource
        ReportDataSource2.Name = "mouvements"
        ReportDataSource2.Value = Me.Mouvements_rapportBindingSource
        ReportDataSource3.Name = "versement_journalier"
        ReportDataSource3.Value = Me.versement_journalierBindingSource
        ReportDataSource4.Name = "mvt_total_bus"
        ReportDataSource4.Value = Me.Mouvement_toatl_busBindingSource
        ReportDataSource5.Name = "creances"
        ReportDataSource5.Value = Me.Etat_des_creancesBindingSource
        ReportDataSource6.Name = "pied_bl"
        ReportDataSource6.Value = Me.Pied_BLBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxroRa.Bon_livraison_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(842, 483)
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
        'versement_journalierTableAdapter
        '
        Me.versement_journalierTableAdapter.ClearBeforeFill = True
        '
        'Mouvement_toatl_busTableAdapter
        '
        Me.Mouvement_toatl_busTableAdapter.ClearBeforeFill = True
        '
        'Etat_des_creancesTableAdapter
        '
        Me.Etat_des_creancesTableAdapter.ClearBeforeFill = True
        '
        'Pied_BLTableAdapter
        '
        Me.Pied_BLTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.caisses_entrepriseTableAdapter = Nothing
        Me.TableAdapterManager.categorie_clientTableAdapter = Nothing
        Me.TableAdapterManager.chargesTableAdapter = Nothing
        Me.TableAdapterManager.chauffeurTableAdapter = Nothing
        Me.TableAdapterManager.clientTableAdapter = Nothing
        Me.TableAdapterManager.credit_init_clientTableAdapter = Nothing
        Me.TableAdapterManager.credit_init_fourTableAdapter = Nothing
        Me.TableAdapterManager.EntrepriseTableAdapter = Nothing
        Me.TableAdapterManager.ExerciceTableAdapter = Nothing
        Me.TableAdapterManager.famille_produitTableAdapter = Nothing
        Me.TableAdapterManager.fournisseurTableAdapter = Nothing
        Me.TableAdapterManager.ImputationTableAdapter = Nothing
        Me.TableAdapterManager.magasinsTableAdapter = Nothing
        Me.TableAdapterManager.Mode_facturationTableAdapter = Nothing
        Me.TableAdapterManager.mode_pmtTableAdapter = Nothing
        Me.TableAdapterManager.Mouvements_DetailTableAdapter = Nothing
        Me.TableAdapterManager.Mouvements_TotalTableAdapter = Nothing
        Me.TableAdapterManager.Mouvements_TousTableAdapter = Nothing
        Me.TableAdapterManager.MouvementsTableAdapter = Nothing
        Me.TableAdapterManager.nature_chargesTableAdapter = Nothing
        Me.TableAdapterManager.nature_produitTableAdapter = Nothing
        Me.TableAdapterManager.Pied_BLTableAdapter = Me.Pied_BLTableAdapter
        Me.TableAdapterManager.preferencesTableAdapter = Nothing
        Me.TableAdapterManager.produitTableAdapter = Nothing
        Me.TableAdapterManager.Recette_detail_MPTableAdapter = Nothing
        Me.TableAdapterManager.recette_produitTableAdapter = Nothing
        Me.TableAdapterManager.reglement_clTableAdapter = Nothing
        Me.TableAdapterManager.reglement_frTableAdapter = Nothing
        Me.TableAdapterManager.unite_mesureTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.utilisateurTableAdapter = Nothing
        Me.TableAdapterManager.wilayaTableAdapter = Nothing
        Me.TableAdapterManager.ZoneTableAdapter = Nothing
        '
        'PreferencesBindingSource
        '
        Me.PreferencesBindingSource.DataMember = "preferences"
        Me.PreferencesBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'PreferencesTableAdapter
        '
        Me.PreferencesTableAdapter.ClearBeforeFill = True
        '
        'ClientBindingSource
        '
        Me.ClientBindingSource.DataMember = "client"
        Me.ClientBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'ClientTableAdapter
        '
        Me.ClientTableAdapter.ClearBeforeFill = True
        '
        'Bon_Livraison_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(842, 483)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Bon_Livraison_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bon de Livraison"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.sociteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Eddition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mouvements_rapportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.versement_journalierBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tresorerie_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mouvement_toatl_busBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_des_creancesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pied_BLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PreferencesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents sociteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Eddition As IxroRa.DataSet_Eddition
    Friend WithEvents Mouvements_rapportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents sociteTableAdapter As IxroRa.DataSet_EdditionTableAdapters.sociteTableAdapter
    Friend WithEvents Mouvements_rapportTableAdapter As IxroRa.DataSet_EdditionTableAdapters.Mouvements_rapportTableAdapter
    Friend WithEvents versement_journalierBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tresorerie_DataSet As IxroRa.Tresorerie_DataSet
    Friend WithEvents Mouvement_toatl_busBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_tiers As IxroRa.DataSet_tiers
    Friend WithEvents versement_journalierTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.versement_journalierTableAdapter
    Friend WithEvents Mouvement_toatl_busTableAdapter As IxroRa.DataSet_tiersTableAdapters.Mouvement_toatl_busTableAdapter
    Friend WithEvents Etat_des_creancesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Etat_des_creancesTableAdapter As IxroRa.Tresorerie_DataSetTableAdapters.Etat_des_creancesTableAdapter
    Friend WithEvents Renvora2017DataSet As IxroRa.Renvora2017DataSet
    Friend WithEvents Pied_BLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Pied_BLTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.Pied_BLTableAdapter
    Friend WithEvents TableAdapterManager As IxroRa.Renvora2017DataSetTableAdapters.TableAdapterManager
    Friend WithEvents PreferencesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PreferencesTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter
    Friend WithEvents ClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.clientTableAdapter
End Class
