<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Identification_Form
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
        Dim NOMLabel As System.Windows.Forms.Label
        Dim SPECIALITELabel As System.Windows.Forms.Label
        Dim Capital_socialLabel As System.Windows.Forms.Label
        Dim ADRESSELabel As System.Windows.Forms.Label
        Dim VilleLabel As System.Windows.Forms.Label
        Dim TELLabel As System.Windows.Forms.Label
        Dim FAXLabel As System.Windows.Forms.Label
        Dim mob1Label As System.Windows.Forms.Label
        Dim mob2Label As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim site_webLabel As System.Windows.Forms.Label
        Dim RCLabel As System.Windows.Forms.Label
        Dim MAT_FISCLabel As System.Windows.Forms.Label
        Dim ART_IMPLabel As System.Windows.Forms.Label
        Dim nisLabel As System.Windows.Forms.Label
        Dim banqueLabel As System.Windows.Forms.Label
        Dim compteLabel As System.Windows.Forms.Label
        Dim ccp_banqueLabel As System.Windows.Forms.Label
        Me.Renvora2017DataSet = New IxroRa.Renvora2017DataSet()
        Me.EntrepriseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EntrepriseTableAdapter = New IxroRa.Renvora2017DataSetTableAdapters.EntrepriseTableAdapter()
        Me.NOMTextBox = New System.Windows.Forms.TextBox()
        Me.SPECIALITETextBox = New System.Windows.Forms.TextBox()
        Me.Capital_socialTextBox = New System.Windows.Forms.TextBox()
        Me.ADRESSETextBox = New System.Windows.Forms.TextBox()
        Me.VilleTextBox = New System.Windows.Forms.TextBox()
        Me.TELTextBox = New System.Windows.Forms.TextBox()
        Me.FAXTextBox = New System.Windows.Forms.TextBox()
        Me.mob1TextBox = New System.Windows.Forms.TextBox()
        Me.mob2TextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.site_webTextBox = New System.Windows.Forms.TextBox()
        Me.RCTextBox = New System.Windows.Forms.TextBox()
        Me.MAT_FISCTextBox = New System.Windows.Forms.TextBox()
        Me.ART_IMPTextBox = New System.Windows.Forms.TextBox()
        Me.nisTextBox = New System.Windows.Forms.TextBox()
        Me.banqueTextBox = New System.Windows.Forms.TextBox()
        Me.compteTextBox = New System.Windows.Forms.TextBox()
        Me.ccp_banqueTextBox = New System.Windows.Forms.TextBox()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.Logo_Button = New System.Windows.Forms.Button()
        Me.ok_Button = New System.Windows.Forms.Button()
        Me.cancel_Button = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        NOMLabel = New System.Windows.Forms.Label()
        SPECIALITELabel = New System.Windows.Forms.Label()
        Capital_socialLabel = New System.Windows.Forms.Label()
        ADRESSELabel = New System.Windows.Forms.Label()
        VilleLabel = New System.Windows.Forms.Label()
        TELLabel = New System.Windows.Forms.Label()
        FAXLabel = New System.Windows.Forms.Label()
        mob1Label = New System.Windows.Forms.Label()
        mob2Label = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        site_webLabel = New System.Windows.Forms.Label()
        RCLabel = New System.Windows.Forms.Label()
        MAT_FISCLabel = New System.Windows.Forms.Label()
        ART_IMPLabel = New System.Windows.Forms.Label()
        nisLabel = New System.Windows.Forms.Label()
        banqueLabel = New System.Windows.Forms.Label()
        compteLabel = New System.Windows.Forms.Label()
        ccp_banqueLabel = New System.Windows.Forms.Label()
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EntrepriseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Renvora2017DataSet
        '
        Me.Renvora2017DataSet.DataSetName = "Renvora2017DataSet"
        Me.Renvora2017DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EntrepriseBindingSource
        '
        Me.EntrepriseBindingSource.DataMember = "Entreprise"
        Me.EntrepriseBindingSource.DataSource = Me.Renvora2017DataSet
        '
        'EntrepriseTableAdapter
        '
        Me.EntrepriseTableAdapter.ClearBeforeFill = True
        '
        'NOMLabel
        '
        NOMLabel.AutoSize = True
        NOMLabel.Location = New System.Drawing.Point(12, 18)
        NOMLabel.Name = "NOMLabel"
        NOMLabel.Size = New System.Drawing.Size(110, 13)
        NOMLabel.TabIndex = 0
        NOMLabel.Text = "Raison sociale :"
        '
        'NOMTextBox
        '
        Me.NOMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntrepriseBindingSource, "NOM", True))
        Me.NOMTextBox.Location = New System.Drawing.Point(137, 15)
        Me.NOMTextBox.Name = "NOMTextBox"
        Me.NOMTextBox.Size = New System.Drawing.Size(240, 20)
        Me.NOMTextBox.TabIndex = 1
        '
        'SPECIALITELabel
        '
        SPECIALITELabel.AutoSize = True
        SPECIALITELabel.Location = New System.Drawing.Point(12, 48)
        SPECIALITELabel.Name = "SPECIALITELabel"
        SPECIALITELabel.Size = New System.Drawing.Size(110, 13)
        SPECIALITELabel.TabIndex = 2
        SPECIALITELabel.Text = "Activité :"
        '
        'SPECIALITETextBox
        '
        Me.SPECIALITETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntrepriseBindingSource, "SPECIALITE", True))
        Me.SPECIALITETextBox.Location = New System.Drawing.Point(137, 45)
        Me.SPECIALITETextBox.Name = "SPECIALITETextBox"
        Me.SPECIALITETextBox.Size = New System.Drawing.Size(240, 20)
        Me.SPECIALITETextBox.TabIndex = 3
        '
        'Capital_socialLabel
        '
        Capital_socialLabel.AutoSize = True
        Capital_socialLabel.Location = New System.Drawing.Point(12, 78)
        Capital_socialLabel.Name = "Capital_socialLabel"
        Capital_socialLabel.Size = New System.Drawing.Size(110, 13)
        Capital_socialLabel.TabIndex = 4
        Capital_socialLabel.Text = "Capital social :"
        '
        'Capital_socialTextBox
        '
        Me.Capital_socialTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntrepriseBindingSource, "Capital_social", True))
        Me.Capital_socialTextBox.Location = New System.Drawing.Point(137, 75)
        Me.Capital_socialTextBox.Name = "Capital_socialTextBox"
        Me.Capital_socialTextBox.Size = New System.Drawing.Size(240, 20)
        Me.Capital_socialTextBox.TabIndex = 5
        '
        'ADRESSELabel
        '
        ADRESSELabel.AutoSize = True
        ADRESSELabel.Location = New System.Drawing.Point(12, 108)
        ADRESSELabel.Name = "ADRESSELabel"
        ADRESSELabel.Size = New System.Drawing.Size(110, 13)
        ADRESSELabel.TabIndex = 6
        ADRESSELabel.Text = "Adresse :"
        '
        'ADRESSETextBox
        '
        Me.ADRESSETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntrepriseBindingSource, "ADRESSE", True))
        Me.ADRESSETextBox.Location = New System.Drawing.Point(137, 105)
        Me.ADRESSETextBox.Name = "ADRESSETextBox"
        Me.ADRESSETextBox.Size = New System.Drawing.Size(240, 20)
        Me.ADRESSETextBox.TabIndex = 7
        '
        'VilleLabel
        '
        VilleLabel.AutoSize = True
        VilleLabel.Location = New System.Drawing.Point(12, 138)
        VilleLabel.Name = "VilleLabel"
        VilleLabel.Size = New System.Drawing.Size(110, 13)
        VilleLabel.TabIndex = 8
        VilleLabel.Text = "Ville :"
        '
        'VilleTextBox
        '
        Me.VilleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntrepriseBindingSource, "Ville", True))
        Me.VilleTextBox.Location = New System.Drawing.Point(137, 135)
        Me.VilleTextBox.Name = "VilleTextBox"
        Me.VilleTextBox.Size = New System.Drawing.Size(240, 20)
        Me.VilleTextBox.TabIndex = 9
        '
        'TELLabel
        '
        TELLabel.AutoSize = True
        TELLabel.Location = New System.Drawing.Point(12, 168)
        TELLabel.Name = "TELLabel"
        TELLabel.Size = New System.Drawing.Size(110, 13)
        TELLabel.TabIndex = 10
        TELLabel.Text = "Tél :"
        '
        'TELTextBox
        '
        Me.TELTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntrepriseBindingSource, "TEL", True))
        Me.TELTextBox.Location = New System.Drawing.Point(137, 165)
        Me.TELTextBox.Name = "TELTextBox"
        Me.TELTextBox.Size = New System.Drawing.Size(240, 20)
        Me.TELTextBox.TabIndex = 11
        '
        'FAXLabel
        '
        FAXLabel.AutoSize = True
        FAXLabel.Location = New System.Drawing.Point(12, 198)
        FAXLabel.Name = "FAXLabel"
        FAXLabel.Size = New System.Drawing.Size(110, 13)
        FAXLabel.TabIndex = 12
        FAXLabel.Text = "Fax :"
        '
        'FAXTextBox
        '
        Me.FAXTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntrepriseBindingSource, "FAX", True))
        Me.FAXTextBox.Location = New System.Drawing.Point(137, 195)
        Me.FAXTextBox.Name = "FAXTextBox"
        Me.FAXTextBox.Size = New System.Drawing.Size(240, 20)
        Me.FAXTextBox.TabIndex = 13
        '
        'mob1Label
        '
        mob1Label.AutoSize = True
        mob1Label.Location = New System.Drawing.Point(12, 228)
        mob1Label.Name = "mob1Label"
        mob1Label.Size = New System.Drawing.Size(110, 13)
        mob1Label.TabIndex = 14
        mob1Label.Text = "Mobile 1 :"
        '
        'mob1TextBox
        '
        Me.mob1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntrepriseBindingSource, "mob1", True))
        Me.mob1TextBox.Location = New System.Drawing.Point(137, 225)
        Me.mob1TextBox.Name = "mob1TextBox"
        Me.mob1TextBox.Size = New System.Drawing.Size(240, 20)
        Me.mob1TextBox.TabIndex = 15
        '
        'mob2Label
        '
        mob2Label.AutoSize = True
        mob2Label.Location = New System.Drawing.Point(12, 258)
        mob2Label.Name = "mob2Label"
        mob2Label.Size = New System.Drawing.Size(110, 13)
        mob2Label.TabIndex = 16
        mob2Label.Text = "Mobile 2 :"
        '
        'mob2TextBox
        '
        Me.mob2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntrepriseBindingSource, "mob2", True))
        Me.mob2TextBox.Location = New System.Drawing.Point(137, 255)
        Me.mob2TextBox.Name = "mob2TextBox"
        Me.mob2TextBox.Size = New System.Drawing.Size(240, 20)
        Me.mob2TextBox.TabIndex = 17
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(392, 18)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(110, 13)
        EmailLabel.TabIndex = 18
        EmailLabel.Text = "E-mail :"
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntrepriseBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(517, 15)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(240, 20)
        Me.EmailTextBox.TabIndex = 19
        '
        'site_webLabel
        '
        site_webLabel.AutoSize = True
        site_webLabel.Location = New System.Drawing.Point(392, 48)
        site_webLabel.Name = "site_webLabel"
        site_webLabel.Size = New System.Drawing.Size(110, 13)
        site_webLabel.TabIndex = 20
        site_webLabel.Text = "Site web :"
        '
        'site_webTextBox
        '
        Me.site_webTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntrepriseBindingSource, "site_web", True))
        Me.site_webTextBox.Location = New System.Drawing.Point(517, 45)
        Me.site_webTextBox.Name = "site_webTextBox"
        Me.site_webTextBox.Size = New System.Drawing.Size(240, 20)
        Me.site_webTextBox.TabIndex = 21
        '
        'RCLabel
        '
        RCLabel.AutoSize = True
        RCLabel.Location = New System.Drawing.Point(392, 78)
        RCLabel.Name = "RCLabel"
        RCLabel.Size = New System.Drawing.Size(110, 13)
        RCLabel.TabIndex = 22
        RCLabel.Text = "N° RC :"
        '
        'RCTextBox
        '
        Me.RCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntrepriseBindingSource, "RC", True))
        Me.RCTextBox.Location = New System.Drawing.Point(517, 75)
        Me.RCTextBox.Name = "RCTextBox"
        Me.RCTextBox.Size = New System.Drawing.Size(240, 20)
        Me.RCTextBox.TabIndex = 23
        '
        'MAT_FISCLabel
        '
        MAT_FISCLabel.AutoSize = True
        MAT_FISCLabel.Location = New System.Drawing.Point(392, 108)
        MAT_FISCLabel.Name = "MAT_FISCLabel"
        MAT_FISCLabel.Size = New System.Drawing.Size(110, 13)
        MAT_FISCLabel.TabIndex = 24
        MAT_FISCLabel.Text = "Matricule fiscal :"
        '
        'MAT_FISCTextBox
        '
        Me.MAT_FISCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntrepriseBindingSource, "MAT_FISC", True))
        Me.MAT_FISCTextBox.Location = New System.Drawing.Point(517, 105)
        Me.MAT_FISCTextBox.Name = "MAT_FISCTextBox"
        Me.MAT_FISCTextBox.Size = New System.Drawing.Size(240, 20)
        Me.MAT_FISCTextBox.TabIndex = 25
        '
        'ART_IMPLabel
        '
        ART_IMPLabel.AutoSize = True
        ART_IMPLabel.Location = New System.Drawing.Point(392, 138)
        ART_IMPLabel.Name = "ART_IMPLabel"
        ART_IMPLabel.Size = New System.Drawing.Size(110, 13)
        ART_IMPLabel.TabIndex = 26
        ART_IMPLabel.Text = "Article d'imposition :"
        '
        'ART_IMPTextBox
        '
        Me.ART_IMPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntrepriseBindingSource, "ART_IMP", True))
        Me.ART_IMPTextBox.Location = New System.Drawing.Point(517, 135)
        Me.ART_IMPTextBox.Name = "ART_IMPTextBox"
        Me.ART_IMPTextBox.Size = New System.Drawing.Size(240, 20)
        Me.ART_IMPTextBox.TabIndex = 27
        '
        'nisLabel
        '
        nisLabel.AutoSize = True
        nisLabel.Location = New System.Drawing.Point(392, 168)
        nisLabel.Name = "nisLabel"
        nisLabel.Size = New System.Drawing.Size(110, 13)
        nisLabel.TabIndex = 28
        nisLabel.Text = "N° NIS :"
        '
        'nisTextBox
        '
        Me.nisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntrepriseBindingSource, "nis", True))
        Me.nisTextBox.Location = New System.Drawing.Point(517, 165)
        Me.nisTextBox.Name = "nisTextBox"
        Me.nisTextBox.Size = New System.Drawing.Size(240, 20)
        Me.nisTextBox.TabIndex = 29
        '
        'banqueLabel
        '
        banqueLabel.AutoSize = True
        banqueLabel.Location = New System.Drawing.Point(392, 198)
        banqueLabel.Name = "banqueLabel"
        banqueLabel.Size = New System.Drawing.Size(110, 13)
        banqueLabel.TabIndex = 30
        banqueLabel.Text = "Banque :"
        '
        'banqueTextBox
        '
        Me.banqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntrepriseBindingSource, "banque", True))
        Me.banqueTextBox.Location = New System.Drawing.Point(517, 195)
        Me.banqueTextBox.Name = "banqueTextBox"
        Me.banqueTextBox.Size = New System.Drawing.Size(240, 20)
        Me.banqueTextBox.TabIndex = 31
        '
        'compteLabel
        '
        compteLabel.AutoSize = True
        compteLabel.Location = New System.Drawing.Point(392, 228)
        compteLabel.Name = "compteLabel"
        compteLabel.Size = New System.Drawing.Size(110, 13)
        compteLabel.TabIndex = 32
        compteLabel.Text = "Compte bancaire :"
        '
        'compteTextBox
        '
        Me.compteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntrepriseBindingSource, "compte", True))
        Me.compteTextBox.Location = New System.Drawing.Point(517, 225)
        Me.compteTextBox.Name = "compteTextBox"
        Me.compteTextBox.Size = New System.Drawing.Size(240, 20)
        Me.compteTextBox.TabIndex = 33
        '
        'ccp_banqueLabel
        '
        ccp_banqueLabel.AutoSize = True
        ccp_banqueLabel.Location = New System.Drawing.Point(392, 258)
        ccp_banqueLabel.Name = "ccp_banqueLabel"
        ccp_banqueLabel.Size = New System.Drawing.Size(110, 13)
        ccp_banqueLabel.TabIndex = 34
        ccp_banqueLabel.Text = "CCP :"
        '
        'ccp_banqueTextBox
        '
        Me.ccp_banqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EntrepriseBindingSource, "ccp_banque", True))
        Me.ccp_banqueTextBox.Location = New System.Drawing.Point(517, 255)
        Me.ccp_banqueTextBox.Name = "ccp_banqueTextBox"
        Me.ccp_banqueTextBox.Size = New System.Drawing.Size(240, 20)
        Me.ccp_banqueTextBox.TabIndex = 35
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LogoPictureBox.Location = New System.Drawing.Point(137, 285)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(120, 80)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LogoPictureBox.TabIndex = 36
        Me.LogoPictureBox.TabStop = False
        '
        'Logo_Button
        '
        Me.Logo_Button.Location = New System.Drawing.Point(12, 285)
        Me.Logo_Button.Name = "Logo_Button"
        Me.Logo_Button.Size = New System.Drawing.Size(110, 28)
        Me.Logo_Button.TabIndex = 37
        Me.Logo_Button.Text = "Logo ..."
        Me.Logo_Button.UseVisualStyleBackColor = True
        '
        'ok_Button
        '
        Me.ok_Button.Location = New System.Drawing.Point(572, 337)
        Me.ok_Button.Name = "ok_Button"
        Me.ok_Button.Size = New System.Drawing.Size(87, 28)
        Me.ok_Button.TabIndex = 38
        Me.ok_Button.Text = "&Ok"
        Me.ok_Button.UseVisualStyleBackColor = True
        '
        'cancel_Button
        '
        Me.cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cancel_Button.Location = New System.Drawing.Point(665, 337)
        Me.cancel_Button.Name = "cancel_Button"
        Me.cancel_Button.Size = New System.Drawing.Size(87, 28)
        Me.cancel_Button.TabIndex = 39
        Me.cancel_Button.Text = "&Annuler"
        Me.cancel_Button.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Images(*.png;*.jpg;*.jpeg;*.bmp)|*.png;*.jpg;*.jpeg;*.bmp"
        '
        'Identification_Form
        '
        Me.AcceptButton = Me.ok_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.cancel_Button
        Me.ClientSize = New System.Drawing.Size(764, 377)
        Me.Controls.Add(NOMLabel)
        Me.Controls.Add(Me.NOMTextBox)
        Me.Controls.Add(SPECIALITELabel)
        Me.Controls.Add(Me.SPECIALITETextBox)
        Me.Controls.Add(Capital_socialLabel)
        Me.Controls.Add(Me.Capital_socialTextBox)
        Me.Controls.Add(ADRESSELabel)
        Me.Controls.Add(Me.ADRESSETextBox)
        Me.Controls.Add(VilleLabel)
        Me.Controls.Add(Me.VilleTextBox)
        Me.Controls.Add(TELLabel)
        Me.Controls.Add(Me.TELTextBox)
        Me.Controls.Add(FAXLabel)
        Me.Controls.Add(Me.FAXTextBox)
        Me.Controls.Add(mob1Label)
        Me.Controls.Add(Me.mob1TextBox)
        Me.Controls.Add(mob2Label)
        Me.Controls.Add(Me.mob2TextBox)
        Me.Controls.Add(EmailLabel)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(site_webLabel)
        Me.Controls.Add(Me.site_webTextBox)
        Me.Controls.Add(RCLabel)
        Me.Controls.Add(Me.RCTextBox)
        Me.Controls.Add(MAT_FISCLabel)
        Me.Controls.Add(Me.MAT_FISCTextBox)
        Me.Controls.Add(ART_IMPLabel)
        Me.Controls.Add(Me.ART_IMPTextBox)
        Me.Controls.Add(nisLabel)
        Me.Controls.Add(Me.nisTextBox)
        Me.Controls.Add(banqueLabel)
        Me.Controls.Add(Me.banqueTextBox)
        Me.Controls.Add(compteLabel)
        Me.Controls.Add(Me.compteTextBox)
        Me.Controls.Add(ccp_banqueLabel)
        Me.Controls.Add(Me.ccp_banqueTextBox)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.Logo_Button)
        Me.Controls.Add(Me.ok_Button)
        Me.Controls.Add(Me.cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Identification_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Identification de l'Entreprise"
        CType(Me.Renvora2017DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EntrepriseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Renvora2017DataSet As IxroRa.Renvora2017DataSet
    Friend WithEvents EntrepriseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EntrepriseTableAdapter As IxroRa.Renvora2017DataSetTableAdapters.EntrepriseTableAdapter
    Friend WithEvents NOMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SPECIALITETextBox As System.Windows.Forms.TextBox
    Friend WithEvents Capital_socialTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ADRESSETextBox As System.Windows.Forms.TextBox
    Friend WithEvents VilleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TELTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FAXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents mob1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents mob2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents site_webTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MAT_FISCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ART_IMPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents nisTextBox As System.Windows.Forms.TextBox
    Friend WithEvents banqueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents compteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ccp_banqueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Logo_Button As System.Windows.Forms.Button
    Friend WithEvents ok_Button As System.Windows.Forms.Button
    Friend WithEvents cancel_Button As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
