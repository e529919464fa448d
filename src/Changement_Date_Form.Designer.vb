<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Changement_Date_Form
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Date_jourDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.PreferencesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.PreferencesTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter()
        CType(Me.PreferencesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(12, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Date de travail :"
        '
        'Date_jourDateTimePicker
        '
        Me.Date_jourDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PreferencesBindingSource, "date_jour", True))
        Me.Date_jourDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Date_jourDateTimePicker.Location = New System.Drawing.Point(150, 18)
        Me.Date_jourDateTimePicker.Name = "Date_jourDateTimePicker"
        Me.Date_jourDateTimePicker.Size = New System.Drawing.Size(130, 20)
        Me.Date_jourDateTimePicker.TabIndex = 1
        '
        'PreferencesBindingSource
        '
        Me.PreferencesBindingSource.DataMember = "preferences"
        Me.PreferencesBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'Renvora2017DataSet
        '
        Me.Renvora2017DataSet.DataSetName = "Renvora2017DataSet"
        Me.Renvora2017DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(110, 60)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(82, 28)
        Me.OK_Button.TabIndex = 2
        Me.OK_Button.Text = "&Ok"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(198, 60)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(82, 28)
        Me.Cancel_Button.TabIndex = 3
        Me.Cancel_Button.Text = "&Annuler"
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        'PreferencesTableAdapter
        '
        Me.PreferencesTableAdapter.ClearBeforeFill = True
        '
        'Changement_Date_Form
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Beige
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(294, 102)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Date_jourDateTimePicker)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Changement_Date_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Changement de la Date"
        CType(Me.PreferencesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Date_jourDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PreferencesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Renvora2017DataSet As IxroRa.Renvora2017DataSet
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents PreferencesTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.preferencesTableAdapter
End Class
