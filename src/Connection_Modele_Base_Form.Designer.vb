<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Connection_Modele_Base_Form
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Source_ListBox = New System.Windows.Forms.ListBox()
        Me.Suivant_Button = New System.Windows.Forms.Button()
        Me.Annuler_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(10, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(360, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Choisir le modèle de la nouvelle base de données"
        '
        'Source_ListBox
        '
        Me.Source_ListBox.Location = New System.Drawing.Point(14, 42)
        Me.Source_ListBox.Name = "Source_ListBox"
        Me.Source_ListBox.Size = New System.Drawing.Size(412, 121)
        Me.Source_ListBox.TabIndex = 1
        '
        'Suivant_Button
        '
        Me.Suivant_Button.Location = New System.Drawing.Point(244, 176)
        Me.Suivant_Button.Name = "Suivant_Button"
        Me.Suivant_Button.Size = New System.Drawing.Size(88, 30)
        Me.Suivant_Button.TabIndex = 2
        Me.Suivant_Button.Text = "Suivant"
        Me.Suivant_Button.UseVisualStyleBackColor = True
        '
        'Annuler_Button
        '
        Me.Annuler_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Annuler_Button.Location = New System.Drawing.Point(338, 176)
        Me.Annuler_Button.Name = "Annuler_Button"
        Me.Annuler_Button.Size = New System.Drawing.Size(88, 30)
        Me.Annuler_Button.TabIndex = 3
        Me.Annuler_Button.Text = "Annuler"
        Me.Annuler_Button.UseVisualStyleBackColor = True
        '
        'Connection_Modele_Base_Form
        '
        Me.AcceptButton = Me.Suivant_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.Annuler_Button
        Me.ClientSize = New System.Drawing.Size(440, 218)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Source_ListBox)
        Me.Controls.Add(Me.Suivant_Button)
        Me.Controls.Add(Me.Annuler_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Connection_Modele_Base_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Modèle de Base de données"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Source_ListBox As System.Windows.Forms.ListBox
    Friend WithEvents Suivant_Button As System.Windows.Forms.Button
    Friend WithEvents Annuler_Button As System.Windows.Forms.Button
End Class
