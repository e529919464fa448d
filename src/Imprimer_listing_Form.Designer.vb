<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Imprimer_listing_Form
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.G = New System.Windows.Forms.RadioButton()
        Me.D = New System.Windows.Forms.RadioButton()
        Me.T = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'G
        '
        Me.G.AutoSize = True
        Me.G.Location = New System.Drawing.Point(21, 23)
        Me.G.Name = "G"
        Me.G.Size = New System.Drawing.Size(84, 17)
        Me.G.TabIndex = 0
        Me.G.TabStop = True
        Me.G.Text = "PRIX GROS"
        Me.G.UseVisualStyleBackColor = True
        '
        'D
        '
        Me.D.AutoSize = True
        Me.D.Location = New System.Drawing.Point(21, 60)
        Me.D.Name = "D"
        Me.D.Size = New System.Drawing.Size(91, 17)
        Me.D.TabIndex = 1
        Me.D.TabStop = True
        Me.D.Text = "PRIX DETAIL"
        Me.D.UseVisualStyleBackColor = True
        '
        'T
        '
        Me.T.AutoSize = True
        Me.T.Location = New System.Drawing.Point(21, 97)
        Me.T.Name = "T"
        Me.T.Size = New System.Drawing.Size(78, 17)
        Me.T.TabIndex = 2
        Me.T.TabStop = True
        Me.T.Text = "LES DEUX"
        Me.T.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button1.Location = New System.Drawing.Point(178, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(106, 127)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "&OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Imprimer_listing_Form
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Beige
        Me.ClientSize = New System.Drawing.Size(284, 127)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.T)
        Me.Controls.Add(Me.D)
        Me.Controls.Add(Me.G)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Imprimer_listing_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Imprimer listing"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents G As System.Windows.Forms.RadioButton
    Friend WithEvents D As System.Windows.Forms.RadioButton
    Friend WithEvents T As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
