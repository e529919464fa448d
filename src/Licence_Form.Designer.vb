<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Licence_Form
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Cle_TextBox = New System.Windows.Forms.TextBox()
        Me.Activer_Button = New System.Windows.Forms.Button()
        Me.Fermer_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(360, 36)
        Me.Label1.Text = "Entrer la clé d'activation du logiciel :"
        '
        'Cle_TextBox
        '
        Me.Cle_TextBox.Location = New System.Drawing.Point(12, 52)
        Me.Cle_TextBox.Name = "Cle_TextBox"
        Me.Cle_TextBox.Size = New System.Drawing.Size(360, 20)
        Me.Cle_TextBox.TabIndex = 0
        '
        'Activer_Button
        '
        Me.Activer_Button.Location = New System.Drawing.Point(216, 84)
        Me.Activer_Button.Name = "Activer_Button"
        Me.Activer_Button.Size = New System.Drawing.Size(75, 23)
        Me.Activer_Button.TabIndex = 1
        Me.Activer_Button.Text = "Activer"
        '
        'Fermer_Button
        '
        Me.Fermer_Button.Location = New System.Drawing.Point(297, 84)
        Me.Fermer_Button.Name = "Fermer_Button"
        Me.Fermer_Button.Size = New System.Drawing.Size(75, 23)
        Me.Fermer_Button.TabIndex = 2
        Me.Fermer_Button.Text = "Fermer"
        '
        'Licence_Form
        '
        Me.ClientSize = New System.Drawing.Size(384, 119)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Cle_TextBox)
        Me.Controls.Add(Me.Activer_Button)
        Me.Controls.Add(Me.Fermer_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Licence_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Activation de Logiciel"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Cle_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Activer_Button As System.Windows.Forms.Button
    Friend WithEvents Fermer_Button As System.Windows.Forms.Button
End Class
