<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class A_Propos_Form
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
        Me.Nom_Label = New System.Windows.Forms.Label()
        Me.Version_Label = New System.Windows.Forms.Label()
        Me.Contact_Label = New System.Windows.Forms.Label()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Nom_Label
        '
        Me.Nom_Label.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Nom_Label.ForeColor = System.Drawing.Color.Navy
        Me.Nom_Label.Location = New System.Drawing.Point(12, 15)
        Me.Nom_Label.Name = "Nom_Label"
        Me.Nom_Label.Size = New System.Drawing.Size(380, 42)
        Me.Nom_Label.TabIndex = 0
        Me.Nom_Label.Text = "Logiciel de Gestion Commerciale et de Facturation [MSCOM]"
        Me.Nom_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Version_Label
        '
        Me.Version_Label.Location = New System.Drawing.Point(12, 62)
        Me.Version_Label.Name = "Version_Label"
        Me.Version_Label.Size = New System.Drawing.Size(380, 20)
        Me.Version_Label.TabIndex = 1
        Me.Version_Label.Text = "Version :"
        Me.Version_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Contact_Label
        '
        Me.Contact_Label.Location = New System.Drawing.Point(12, 86)
        Me.Contact_Label.Name = "Contact_Label"
        Me.Contact_Label.Size = New System.Drawing.Size(380, 20)
        Me.Contact_Label.TabIndex = 2
        Me.Contact_Label.Text = "MOB : 0600 00 00 01  / 0500 00 00 02"
        Me.Contact_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OK_Button
        '
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.Location = New System.Drawing.Point(161, 116)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(82, 28)
        Me.OK_Button.TabIndex = 3
        Me.OK_Button.Text = "&Ok"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'A_Propos_Form
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.OK_Button
        Me.ClientSize = New System.Drawing.Size(404, 156)
        Me.Controls.Add(Me.Nom_Label)
        Me.Controls.Add(Me.Version_Label)
        Me.Controls.Add(Me.Contact_Label)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "A_Propos_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "A Propos"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Nom_Label As System.Windows.Forms.Label
    Friend WithEvents Version_Label As System.Windows.Forms.Label
    Friend WithEvents Contact_Label As System.Windows.Forms.Label
    Friend WithEvents OK_Button As System.Windows.Forms.Button
End Class
