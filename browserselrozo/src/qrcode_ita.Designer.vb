<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class qrcode_ita
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(qrcode_ita))
        Me.tab = New System.Windows.Forms.TabControl()
        Me.step1 = New System.Windows.Forms.TabPage()
        Me.istruzioni_step1 = New System.Windows.Forms.TextBox()
        Me.flashobj = New AxShockwaveFlashObjects.AxShockwaveFlash()
        Me.step2 = New System.Windows.Forms.TabPage()
        Me.istruzioni_step2 = New System.Windows.Forms.TextBox()
        Me.closebott = New System.Windows.Forms.Button()
        Me.resultbox = New System.Windows.Forms.GroupBox()
        Me.resultimage = New System.Windows.Forms.WebBrowser()
        Me.createbott = New System.Windows.Forms.Button()
        Me.lbl1 = New System.Windows.Forms.LinkLabel()
        Me.group = New System.Windows.Forms.GroupBox()
        Me.data = New System.Windows.Forms.TextBox()
        Me.heighttxt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.widthtxt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.logobox = New System.Windows.Forms.PictureBox()
        Me.tab.SuspendLayout()
        Me.step1.SuspendLayout()
        CType(Me.flashobj, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.step2.SuspendLayout()
        Me.resultbox.SuspendLayout()
        Me.group.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.logobox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tab
        '
        Me.tab.Controls.Add(Me.step1)
        Me.tab.Controls.Add(Me.step2)
        Me.tab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tab.Location = New System.Drawing.Point(0, 0)
        Me.tab.Margin = New System.Windows.Forms.Padding(4)
        Me.tab.Name = "tab"
        Me.tab.SelectedIndex = 0
        Me.tab.Size = New System.Drawing.Size(1099, 742)
        Me.tab.TabIndex = 0
        '
        'step1
        '
        Me.step1.Controls.Add(Me.istruzioni_step1)
        Me.step1.Controls.Add(Me.flashobj)
        Me.step1.Location = New System.Drawing.Point(4, 27)
        Me.step1.Margin = New System.Windows.Forms.Padding(4)
        Me.step1.Name = "step1"
        Me.step1.Padding = New System.Windows.Forms.Padding(4)
        Me.step1.Size = New System.Drawing.Size(1091, 711)
        Me.step1.TabIndex = 0
        Me.step1.Text = "Passo 1"
        Me.step1.UseVisualStyleBackColor = True
        '
        'istruzioni_step1
        '
        Me.istruzioni_step1.Location = New System.Drawing.Point(778, 610)
        Me.istruzioni_step1.Multiline = True
        Me.istruzioni_step1.Name = "istruzioni_step1"
        Me.istruzioni_step1.Size = New System.Drawing.Size(309, 98)
        Me.istruzioni_step1.TabIndex = 2
        Me.istruzioni_step1.Text = "1. Inserisci quello che deve contenere il QRCode nella colonna bianca" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Clicca su Encode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Copia" & _
    " tutta la colonna grigia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4. Passa nella sched" & _
    "a ""Passo 2"""
        '
        'flashobj
        '
        Me.flashobj.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flashobj.Enabled = True
        Me.flashobj.Location = New System.Drawing.Point(4, 4)
        Me.flashobj.Margin = New System.Windows.Forms.Padding(4)
        Me.flashobj.Name = "flashobj"
        Me.flashobj.OcxState = CType(resources.GetObject("flashobj.OcxState"), System.Windows.Forms.AxHost.State)
        Me.flashobj.Size = New System.Drawing.Size(1083, 703)
        Me.flashobj.TabIndex = 0
        '
        'step2
        '
        Me.step2.Controls.Add(Me.istruzioni_step2)
        Me.step2.Controls.Add(Me.closebott)
        Me.step2.Controls.Add(Me.resultbox)
        Me.step2.Controls.Add(Me.createbott)
        Me.step2.Controls.Add(Me.lbl1)
        Me.step2.Controls.Add(Me.group)
        Me.step2.Controls.Add(Me.PictureBox1)
        Me.step2.Controls.Add(Me.logobox)
        Me.step2.Location = New System.Drawing.Point(4, 27)
        Me.step2.Margin = New System.Windows.Forms.Padding(4)
        Me.step2.Name = "step2"
        Me.step2.Padding = New System.Windows.Forms.Padding(4)
        Me.step2.Size = New System.Drawing.Size(1091, 711)
        Me.step2.TabIndex = 1
        Me.step2.Text = "Passo 2"
        Me.step2.UseVisualStyleBackColor = True
        '
        'istruzioni_step2
        '
        Me.istruzioni_step2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.istruzioni_step2.Location = New System.Drawing.Point(676, 64)
        Me.istruzioni_step2.Multiline = True
        Me.istruzioni_step2.Name = "istruzioni_step2"
        Me.istruzioni_step2.Size = New System.Drawing.Size(249, 118)
        Me.istruzioni_step2.TabIndex = 16
        Me.istruzioni_step2.Text = "1. Nella Textbox a lato incolli i dati appena copiati" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Digita la larghezza e l'altezza" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Premi CREA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4. Nel box ""Risultati"" dovresti trovare un" & _
    "a immagine. Salvala."
        '
        'closebott
        '
        Me.closebott.FlatAppearance.BorderSize = 0
        Me.closebott.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.closebott.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.closebott.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.closebott.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closebott.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closebott.Image = Global.browserselrozo.My.Resources.Resources.LogoGrande
        Me.closebott.Location = New System.Drawing.Point(899, 288)
        Me.closebott.Margin = New System.Windows.Forms.Padding(4)
        Me.closebott.Name = "closebott"
        Me.closebott.Size = New System.Drawing.Size(183, 32)
        Me.closebott.TabIndex = 11
        Me.closebott.Text = "Browser Selrozo"
        Me.closebott.UseVisualStyleBackColor = True
        '
        'resultbox
        '
        Me.resultbox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.resultbox.Controls.Add(Me.resultimage)
        Me.resultbox.Location = New System.Drawing.Point(677, 348)
        Me.resultbox.Margin = New System.Windows.Forms.Padding(4)
        Me.resultbox.Name = "resultbox"
        Me.resultbox.Padding = New System.Windows.Forms.Padding(4)
        Me.resultbox.Size = New System.Drawing.Size(400, 383)
        Me.resultbox.TabIndex = 13
        Me.resultbox.TabStop = False
        Me.resultbox.Text = "Risultato"
        '
        'resultimage
        '
        Me.resultimage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.resultimage.Location = New System.Drawing.Point(4, 23)
        Me.resultimage.Margin = New System.Windows.Forms.Padding(4)
        Me.resultimage.MinimumSize = New System.Drawing.Size(27, 28)
        Me.resultimage.Name = "resultimage"
        Me.resultimage.Size = New System.Drawing.Size(392, 356)
        Me.resultimage.TabIndex = 0
        '
        'createbott
        '
        Me.createbott.FlatAppearance.BorderSize = 0
        Me.createbott.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.createbott.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.createbott.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.createbott.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.createbott.Location = New System.Drawing.Point(973, 248)
        Me.createbott.Margin = New System.Windows.Forms.Padding(4)
        Me.createbott.Name = "createbott"
        Me.createbott.Size = New System.Drawing.Size(100, 32)
        Me.createbott.TabIndex = 10
        Me.createbott.Text = "CREA!"
        Me.createbott.UseVisualStyleBackColor = True
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Location = New System.Drawing.Point(962, 218)
        Me.lbl1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(89, 18)
        Me.lbl1.TabIndex = 9
        Me.lbl1.TabStop = True
        Me.lbl1.Text = "Guida API>>>"
        '
        'group
        '
        Me.group.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.group.Controls.Add(Me.data)
        Me.group.Controls.Add(Me.heighttxt)
        Me.group.Controls.Add(Me.Label2)
        Me.group.Controls.Add(Me.widthtxt)
        Me.group.Controls.Add(Me.Label1)
        Me.group.Location = New System.Drawing.Point(12, 8)
        Me.group.Margin = New System.Windows.Forms.Padding(4)
        Me.group.Name = "group"
        Me.group.Padding = New System.Windows.Forms.Padding(4)
        Me.group.Size = New System.Drawing.Size(657, 722)
        Me.group.TabIndex = 1
        Me.group.TabStop = False
        Me.group.Text = "Opzioni"
        '
        'data
        '
        Me.data.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.data.Location = New System.Drawing.Point(12, 56)
        Me.data.Margin = New System.Windows.Forms.Padding(4)
        Me.data.Multiline = True
        Me.data.Name = "data"
        Me.data.Size = New System.Drawing.Size(636, 656)
        Me.data.TabIndex = 5
        '
        'heighttxt
        '
        Me.heighttxt.Location = New System.Drawing.Point(460, 18)
        Me.heighttxt.Margin = New System.Windows.Forms.Padding(4)
        Me.heighttxt.Name = "heighttxt"
        Me.heighttxt.Size = New System.Drawing.Size(189, 26)
        Me.heighttxt.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(392, 23)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 18)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Altezza: "
        '
        'widthtxt
        '
        Me.widthtxt.Location = New System.Drawing.Point(92, 19)
        Me.widthtxt.Margin = New System.Windows.Forms.Padding(4)
        Me.widthtxt.Name = "widthtxt"
        Me.widthtxt.Size = New System.Drawing.Size(189, 26)
        Me.widthtxt.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 22)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Larghezza: "
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(932, 64)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 150)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'logobox
        '
        Me.logobox.Image = Global.browserselrozo.My.Resources.Resources.LogoGoogleDeveloperGrande
        Me.logobox.Location = New System.Drawing.Point(877, 8)
        Me.logobox.Margin = New System.Windows.Forms.Padding(4)
        Me.logobox.Name = "logobox"
        Me.logobox.Size = New System.Drawing.Size(200, 48)
        Me.logobox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.logobox.TabIndex = 7
        Me.logobox.TabStop = False
        '
        'qrcode_ita
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1099, 742)
        Me.Controls.Add(Me.tab)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "qrcode_ita"
        Me.Text = "QR Code Creator Selrozo"
        Me.tab.ResumeLayout(False)
        Me.step1.ResumeLayout(False)
        Me.step1.PerformLayout()
        CType(Me.flashobj, System.ComponentModel.ISupportInitialize).EndInit()
        Me.step2.ResumeLayout(False)
        Me.step2.PerformLayout()
        Me.resultbox.ResumeLayout(False)
        Me.group.ResumeLayout(False)
        Me.group.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.logobox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tab As System.Windows.Forms.TabControl
    Friend WithEvents step1 As System.Windows.Forms.TabPage
    Friend WithEvents flashobj As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents step2 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents group As System.Windows.Forms.GroupBox
    Friend WithEvents logobox As System.Windows.Forms.PictureBox
    Friend WithEvents data As System.Windows.Forms.TextBox
    Friend WithEvents heighttxt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents widthtxt As System.Windows.Forms.TextBox
    Friend WithEvents lbl1 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents createbott As System.Windows.Forms.Button
    Friend WithEvents closebott As System.Windows.Forms.Button
    Friend WithEvents resultbox As System.Windows.Forms.GroupBox
    Friend WithEvents resultimage As System.Windows.Forms.WebBrowser
    Friend WithEvents istruzioni_step1 As System.Windows.Forms.TextBox
    Friend WithEvents istruzioni_step2 As System.Windows.Forms.TextBox
End Class
