<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Etat_Charges_JournalierForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Etat_Charges_JournalierForm))
        Me.sociteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Eddition = New IxroRa.DataSet_Eddition()
        Me.etat_journalier_DesChargesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_tiers = New IxroRa.DataSet_tiers()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.d2 = New System.Windows.Forms.MaskedTextBox()
        Me.d1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sociteTableAdapter = New IxroRa.DataSet_EdditionTableAdapters.sociteTableAdapter()
        Me.etat_journalier_DesChargesTableAdapter = New IxroRa.DataSet_tiersTableAdapters.etat_journalier_DesChargesTableAdapter()
        CType(Me.sociteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Eddition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.etat_journalier_DesChargesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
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
        'etat_journalier_DesChargesBindingSource
        '
        Me.etat_journalier_DesChargesBindingSource.DataMember = "etat_journalier_DesCharges"
        Me.etat_journalier_DesChargesBindingSource.DataSource = Me.DataSet_tiers
        '
        'DataSet_tiers
        '
        Me.DataSet_tiers.DataSetName = "DataSet_tiers"
        Me.DataSet_tiers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.DocumentMapWidth = 69
        ReportDataSource1.Name = "societe"
        ReportDataSource1.Value = Me.sociteBindingSource
        ReportDataSource2.Name = "etat_journalier_charges"
        ReportDataSource2.Value = Me.etat_journalier_DesChargesBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxroRa.Etat_charges_JournalierReport.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 61)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(790, 365)
        Me.ReportViewer1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.d2)
        Me.Panel1.Controls.Add(Me.d1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(790, 61)
        Me.Panel1.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(509, 18)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "     Valider"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'd2
        '
        Me.d2.Location = New System.Drawing.Point(344, 20)
        Me.d2.Mask = "00/00/0000"
        Me.d2.Name = "d2"
        Me.d2.Size = New System.Drawing.Size(100, 20)
        Me.d2.TabIndex = 3
        Me.d2.ValidatingType = GetType(Date)
        '
        'd1
        '
        Me.d1.Location = New System.Drawing.Point(95, 20)
        Me.d1.Mask = "00/00/0000"
        Me.d1.Name = "d1"
        Me.d1.Size = New System.Drawing.Size(100, 20)
        Me.d1.TabIndex = 2
        Me.d1.ValidatingType = GetType(Date)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(261, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Au date :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Du date :"
        '
        'sociteTableAdapter
        '
        Me.sociteTableAdapter.ClearBeforeFill = True
        '
        'etat_journalier_DesChargesTableAdapter
        '
        Me.etat_journalier_DesChargesTableAdapter.ClearBeforeFill = True
        '
        'Etat_Charges_JournalierForm
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(790, 426)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Etat_Charges_JournalierForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Etat Journalier des Charges"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.sociteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Eddition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.etat_journalier_DesChargesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_tiers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents d2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents d1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sociteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Eddition As IxroRa.DataSet_Eddition
    Friend WithEvents etat_journalier_DesChargesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_tiers As IxroRa.DataSet_tiers
    Friend WithEvents sociteTableAdapter As IxroRa.DataSet_EdditionTableAdapters.sociteTableAdapter
    Friend WithEvents etat_journalier_DesChargesTableAdapter As IxroRa.DataSet_tiersTableAdapters.etat_journalier_DesChargesTableAdapter
End Class
