<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Themes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Themes))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.theme9 = New System.Windows.Forms.Button()
        Me.theme8 = New System.Windows.Forms.Button()
        Me.theme7 = New System.Windows.Forms.Button()
        Me.theme6 = New System.Windows.Forms.Button()
        Me.theme5 = New System.Windows.Forms.Button()
        Me.theme4 = New System.Windows.Forms.Button()
        Me.theme3 = New System.Windows.Forms.Button()
        Me.theme2 = New System.Windows.Forms.Button()
        Me.theme1 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.theme9)
        Me.SplitContainer1.Panel1.Controls.Add(Me.theme8)
        Me.SplitContainer1.Panel1.Controls.Add(Me.theme7)
        Me.SplitContainer1.Panel1.Controls.Add(Me.theme6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.theme5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.theme4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.theme3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.theme2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.theme1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(339, 332)
        Me.SplitContainer1.SplitterDistance = 278
        Me.SplitContainer1.TabIndex = 0
        '
        'theme9
        '
        Me.theme9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.theme9.Dock = System.Windows.Forms.DockStyle.Top
        Me.theme9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.theme9.Location = New System.Drawing.Point(0, 248)
        Me.theme9.Name = "theme9"
        Me.theme9.Size = New System.Drawing.Size(335, 31)
        Me.theme9.TabIndex = 17
        Me.theme9.Text = "PaleVioletRed Théme "
        Me.theme9.UseVisualStyleBackColor = False
        '
        'theme8
        '
        Me.theme8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.theme8.Dock = System.Windows.Forms.DockStyle.Top
        Me.theme8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.theme8.Location = New System.Drawing.Point(0, 217)
        Me.theme8.Name = "theme8"
        Me.theme8.Size = New System.Drawing.Size(335, 31)
        Me.theme8.TabIndex = 16
        Me.theme8.Text = "Transparent Théme "
        Me.theme8.UseVisualStyleBackColor = False
        '
        'theme7
        '
        Me.theme7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.theme7.Dock = System.Windows.Forms.DockStyle.Top
        Me.theme7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.theme7.Location = New System.Drawing.Point(0, 186)
        Me.theme7.Name = "theme7"
        Me.theme7.Size = New System.Drawing.Size(335, 31)
        Me.theme7.TabIndex = 15
        Me.theme7.Text = "Honeydew Théme "
        Me.theme7.UseVisualStyleBackColor = False
        '
        'theme6
        '
        Me.theme6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.theme6.Dock = System.Windows.Forms.DockStyle.Top
        Me.theme6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.theme6.Location = New System.Drawing.Point(0, 155)
        Me.theme6.Name = "theme6"
        Me.theme6.Size = New System.Drawing.Size(335, 31)
        Me.theme6.TabIndex = 14
        Me.theme6.Text = "Goldenrod Théme "
        Me.theme6.UseVisualStyleBackColor = False
        '
        'theme5
        '
        Me.theme5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.theme5.Dock = System.Windows.Forms.DockStyle.Top
        Me.theme5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.theme5.Location = New System.Drawing.Point(0, 124)
        Me.theme5.Name = "theme5"
        Me.theme5.Size = New System.Drawing.Size(335, 31)
        Me.theme5.TabIndex = 13
        Me.theme5.Text = "LavenderBlush Théme "
        Me.theme5.UseVisualStyleBackColor = False
        '
        'theme4
        '
        Me.theme4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.theme4.Dock = System.Windows.Forms.DockStyle.Top
        Me.theme4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.theme4.Location = New System.Drawing.Point(0, 93)
        Me.theme4.Name = "theme4"
        Me.theme4.Size = New System.Drawing.Size(335, 31)
        Me.theme4.TabIndex = 12
        Me.theme4.Text = "Bisque Théme "
        Me.theme4.UseVisualStyleBackColor = False
        '
        'theme3
        '
        Me.theme3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.theme3.Dock = System.Windows.Forms.DockStyle.Top
        Me.theme3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.theme3.Location = New System.Drawing.Point(0, 62)
        Me.theme3.Name = "theme3"
        Me.theme3.Size = New System.Drawing.Size(335, 31)
        Me.theme3.TabIndex = 11
        Me.theme3.Text = "OliveDrab Théme "
        Me.theme3.UseVisualStyleBackColor = False
        '
        'theme2
        '
        Me.theme2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.theme2.Dock = System.Windows.Forms.DockStyle.Top
        Me.theme2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.theme2.Location = New System.Drawing.Point(0, 31)
        Me.theme2.Name = "theme2"
        Me.theme2.Size = New System.Drawing.Size(335, 31)
        Me.theme2.TabIndex = 10
        Me.theme2.Text = "YellowGreen Théme "
        Me.theme2.UseVisualStyleBackColor = False
        '
        'theme1
        '
        Me.theme1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.theme1.Dock = System.Windows.Forms.DockStyle.Top
        Me.theme1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.theme1.Location = New System.Drawing.Point(0, 0)
        Me.theme1.Name = "theme1"
        Me.theme1.Size = New System.Drawing.Size(335, 31)
        Me.theme1.TabIndex = 9
        Me.theme1.Text = "BlueViolet Théme "
        Me.theme1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(335, 46)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(6, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(157, 34)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = " &OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(172, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(157, 34)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "    &Annuler"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Themes
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Linen
        Me.ClientSize = New System.Drawing.Size(339, 332)
        Me.Controls.Add(Me.SplitContainer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Themes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Themes"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents theme9 As System.Windows.Forms.Button
    Friend WithEvents theme8 As System.Windows.Forms.Button
    Friend WithEvents theme7 As System.Windows.Forms.Button
    Friend WithEvents theme6 As System.Windows.Forms.Button
    Friend WithEvents theme5 As System.Windows.Forms.Button
    Friend WithEvents theme4 As System.Windows.Forms.Button
    Friend WithEvents theme3 As System.Windows.Forms.Button
    Friend WithEvents theme2 As System.Windows.Forms.Button
    Friend WithEvents theme1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
End Class
