<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Masque_ventes_Form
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
        Me.C1 = New System.Windows.Forms.RadioButton()
        Me.C2 = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'C1
        '
        Me.C1.AutoSize = True
        Me.C1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1.ForeColor = System.Drawing.Color.Blue
        Me.C1.Location = New System.Drawing.Point(8, 16)
        Me.C1.Name = "C1"
        Me.C1.Size = New System.Drawing.Size(154, 17)
        Me.C1.TabIndex = 2
        Me.C1.TabStop = True
        Me.C1.Text = "Etat des ventes Global"
        Me.C1.UseVisualStyleBackColor = True
        '
        'C2
        '
        Me.C2.AutoSize = True
        Me.C2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2.ForeColor = System.Drawing.Color.Blue
        Me.C2.Location = New System.Drawing.Point(8, 78)
        Me.C2.Name = "C2"
        Me.C2.Size = New System.Drawing.Size(180, 17)
        Me.C2.TabIndex = 3
        Me.C2.TabStop = True
        Me.C2.Text = "Etat des ventes par Produit"
        Me.C2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(192, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 79)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "&Afficher"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Masque_ventes_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Khaki
        Me.ClientSize = New System.Drawing.Size(308, 117)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.C2)
        Me.Controls.Add(Me.C1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Masque_ventes_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Etat de vente par Client"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents C1 As System.Windows.Forms.RadioButton
    Friend WithEvents C2 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
