<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Etat_clients_104_Form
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
        Me.sociteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Eddition = New IxroRa.DataSet_Eddition()
        Me.Etat_clients_104BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Statistiques_DataSet = New IxroRa.Statistiques_DataSet()
        Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
        Me.sociteTableAdapter = New IxroRa.DataSet_EdditionTableAdapters.sociteTableAdapter()
        Me.Etat_ventes_par_clientTableAdapter = New IxroRa.Statistiques_DataSetTableAdapters.Etat_ventes_par_clientTableAdapter()
        Me.ClientTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.clientTableAdapter()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.tot_gener = New System.Windows.Forms.TextBox()
        Me.total_general = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.d2 = New System.Windows.Forms.MaskedTextBox()
        Me.d1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.sociteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Eddition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Etat_clients_104BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Statistiques_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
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
        'Statistiques_DataSet
        '
        Me.Statistiques_DataSet.DataSetName = "Statistiques_DataSet"
        Me.Statistiques_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Renvora2017DataSet
        '
        Me.Renvora2017DataSet.DataSetName = "Renvora2017DataSet"
        Me.Renvora2017DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'sociteTableAdapter
        '
        Me.sociteTableAdapter.ClearBeforeFill = True
        '
        'Etat_ventes_par_clientTableAdapter
        '
        Me.Etat_ventes_par_clientTableAdapter.ClearBeforeFill = True
        '
        'ClientTableAdapter
        '
        Me.ClientTableAdapter.ClearBeforeFill = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.Khaki
        Me.SplitContainer1.Panel1.Controls.Add(Me.tot_gener)
        Me.SplitContainer1.Panel1.Controls.Add(Me.total_general)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.d2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.d1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewer1)
        Me.SplitContainer1.Size = New System.Drawing.Size(900, 480)
        Me.SplitContainer1.SplitterDistance = 36
        Me.SplitContainer1.TabIndex = 1
        '
        'tot_gener
        '
        Me.tot_gener.Location = New System.Drawing.Point(680, 6)
        Me.tot_gener.Name = "tot_gener"
        Me.tot_gener.ReadOnly = True
        Me.tot_gener.Size = New System.Drawing.Size(130, 20)
        Me.tot_gener.TabIndex = 11
        Me.tot_gener.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'total_general
        '
        Me.total_general.AutoSize = True
        Me.total_general.Location = New System.Drawing.Point(596, 9)
        Me.total_general.Name = "total_general"
        Me.total_general.Size = New System.Drawing.Size(78, 13)
        Me.total_general.TabIndex = 10
        Me.total_general.Text = "Total Général "
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(474, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 25)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "&OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'd2
        '
        Me.d2.Location = New System.Drawing.Point(334, 6)
        Me.d2.Mask = "00/00/0000"
        Me.d2.Name = "d2"
        Me.d2.Size = New System.Drawing.Size(100, 20)
        Me.d2.TabIndex = 8
        Me.d2.ValidatingType = GetType(Date)
        '
        'd1
        '
        Me.d1.Location = New System.Drawing.Point(83, 6)
        Me.d1.Mask = "00/00/0000"
        Me.d1.Name = "d1"
        Me.d1.Size = New System.Drawing.Size(100, 20)
        Me.d1.TabIndex = 7
        Me.d1.ValidatingType = GetType(Date)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(259, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Au Date :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Du Date :"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "societe"
        ReportDataSource1.Value = Me.sociteBindingSource
        ReportDataSource2.Name = "Etat_clients_104"
        ReportDataSource2.Value = Me.Etat_clients_104BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "IxroRa.Etat_clients_104_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(896, 436)
        Me.ReportViewer1.TabIndex = 0
        '
        'Etat_clients_104_Form
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 480)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "Etat_clients_104_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Etat des clients 104"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.sociteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Eddition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Etat_clients_104BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Statistiques_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents sociteBindingSource As BindingSource
    Friend WithEvents DataSet_Eddition As DataSet_Eddition
    Friend WithEvents Etat_clients_104BindingSource As BindingSource
    Friend WithEvents Statistiques_DataSet As Statistiques_DataSet
    Friend WithEvents Renvora2017DataSet As Renvora2017DataSet
    Friend WithEvents sociteTableAdapter As DataSet_EdditionTableAdapters.sociteTableAdapter
    Friend WithEvents Etat_ventes_par_clientTableAdapter As Statistiques_DataSetTableAdapters.Etat_ventes_par_clientTableAdapter
    Friend WithEvents ClientTableAdapter As Renvora2017DataSetTableAdapters.clientTableAdapter
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents tot_gener As TextBox
    Friend WithEvents total_general As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents d2 As MaskedTextBox
    Friend WithEvents d1 As MaskedTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
