<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Masque_Achats_Form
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.C2 = New System.Windows.Forms.RadioButton()
        Me.C1 = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(194, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 79)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "&Afficher"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'C2
        '
        Me.C2.AutoSize = True
        Me.C2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2.ForeColor = System.Drawing.Color.Blue
        Me.C2.Location = New System.Drawing.Point(4, 81)
        Me.C2.Name = "C2"
        Me.C2.Size = New System.Drawing.Size(181, 17)
        Me.C2.TabIndex = 6
        Me.C2.TabStop = True
        Me.C2.Text = "Etat des Achats par Produit"
        Me.C2.UseVisualStyleBackColor = True
        '
        'C1
        '
        Me.C1.AutoSize = True
        Me.C1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1.ForeColor = System.Drawing.Color.Blue
        Me.C1.Location = New System.Drawing.Point(4, 19)
        Me.C1.Name = "C1"
        Me.C1.Size = New System.Drawing.Size(155, 17)
        Me.C1.TabIndex = 5
        Me.C1.TabStop = True
        Me.C1.Text = "Etat des Achats Global"
        Me.C1.UseVisualStyleBackColor = True
        '
        'Masque_Achats_Form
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
        Me.Name = "Masque_Achats_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Etat des Achats par Fournisseur"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents C2 As System.Windows.Forms.RadioButton
    Friend WithEvents C1 As System.Windows.Forms.RadioButton
End Class
