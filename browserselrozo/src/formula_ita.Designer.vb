<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formula_ita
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formula_ita))
        Me.tab = New System.Windows.Forms.TabControl()
        Me.step1 = New System.Windows.Forms.TabPage()
        Me.istruzioni_step1 = New System.Windows.Forms.TextBox()
        Me.flashobj = New AxShockwaveFlashObjects.AxShockwaveFlash()
        Me.step2 = New System.Windows.Forms.TabPage()
        Me.istruzioni_step2 = New System.Windows.Forms.TextBox()
        Me.data = New System.Windows.Forms.TextBox()
        Me.lbl1 = New System.Windows.Forms.LinkLabel()
        Me.logogoogledev = New System.Windows.Forms.PictureBox()
        Me.ritorno = New System.Windows.Forms.Button()
        Me.resultbox = New System.Windows.Forms.GroupBox()
        Me.resultimage = New System.Windows.Forms.WebBrowser()
        Me.examplebox = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.example1 = New System.Windows.Forms.PictureBox()
        Me.createbott = New System.Windows.Forms.Button()
        Me.tab.SuspendLayout()
        Me.step1.SuspendLayout()
        CType(Me.flashobj, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.step2.SuspendLayout()
        CType(Me.logogoogledev, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.resultbox.SuspendLayout()
        Me.examplebox.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.example1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.tab.Size = New System.Drawing.Size(1097, 727)
        Me.tab.TabIndex = 1
        '
        'step1
        '
        Me.step1.Controls.Add(Me.istruzioni_step1)
        Me.step1.Controls.Add(Me.flashobj)
        Me.step1.Location = New System.Drawing.Point(4, 27)
        Me.step1.Margin = New System.Windows.Forms.Padding(4)
        Me.step1.Name = "step1"
        Me.step1.Padding = New System.Windows.Forms.Padding(4)
        Me.step1.Size = New System.Drawing.Size(1089, 696)
        Me.step1.TabIndex = 0
        Me.step1.Text = "Passo 1"
        Me.step1.UseVisualStyleBackColor = True
        '
        'istruzioni_step1
        '
        Me.istruzioni_step1.Location = New System.Drawing.Point(777, 590)
        Me.istruzioni_step1.Multiline = True
        Me.istruzioni_step1.Name = "istruzioni_step1"
        Me.istruzioni_step1.Size = New System.Drawing.Size(309, 98)
        Me.istruzioni_step1.TabIndex = 1
        Me.istruzioni_step1.Text = "1. Inserisci la formula matematica nella colonna bianca (ad es. a^4+5-8x)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Clicca su Encode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. " & _
    "Copia tutta la colonna grigia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4. Passa nella scheda ""Passo 2"""
        '
        'flashobj
        '
        Me.flashobj.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flashobj.Enabled = True
        Me.flashobj.Location = New System.Drawing.Point(4, 4)
        Me.flashobj.Margin = New System.Windows.Forms.Padding(4)
        Me.flashobj.Name = "flashobj"
        Me.flashobj.OcxState = CType(resources.GetObject("flashobj.OcxState"), System.Windows.Forms.AxHost.State)
        Me.flashobj.Size = New System.Drawing.Size(1081, 688)
        Me.flashobj.TabIndex = 0
        '
        'step2
        '
        Me.step2.Controls.Add(Me.istruzioni_step2)
        Me.step2.Controls.Add(Me.data)
        Me.step2.Controls.Add(Me.lbl1)
        Me.step2.Controls.Add(Me.logogoogledev)
        Me.step2.Controls.Add(Me.ritorno)
        Me.step2.Controls.Add(Me.resultbox)
        Me.step2.Controls.Add(Me.examplebox)
        Me.step2.Controls.Add(Me.createbott)
        Me.step2.Location = New System.Drawing.Point(4, 27)
        Me.step2.Margin = New System.Windows.Forms.Padding(4)
        Me.step2.Name = "step2"
        Me.step2.Padding = New System.Windows.Forms.Padding(4)
        Me.step2.Size = New System.Drawing.Size(1089, 696)
        Me.step2.TabIndex = 1
        Me.step2.Text = "Passo 2"
        Me.step2.UseVisualStyleBackColor = True
        '
        'istruzioni_step2
        '
        Me.istruzioni_step2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.istruzioni_step2.Location = New System.Drawing.Point(656, 63)
        Me.istruzioni_step2.Multiline = True
        Me.istruzioni_step2.Name = "istruzioni_step2"
        Me.istruzioni_step2.Size = New System.Drawing.Size(211, 105)
        Me.istruzioni_step2.TabIndex = 15
        Me.istruzioni_step2.Text = "1. Nella Textbox a lato incolli i dati appena copiati" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Premi CREA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Nel box ""Risu" & _
    "ltati"" dovresti trovare una immagine. Salvala."
        '
        'data
        '
        Me.data.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.data.Location = New System.Drawing.Point(8, 21)
        Me.data.Margin = New System.Windows.Forms.Padding(4)
        Me.data.Multiline = True
        Me.data.Name = "data"
        Me.data.Size = New System.Drawing.Size(636, 655)
        Me.data.TabIndex = 5
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Location = New System.Drawing.Point(472, 678)
        Me.lbl1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(68, 18)
        Me.lbl1.TabIndex = 9
        Me.lbl1.TabStop = True
        Me.lbl1.Text = "Guida API"
        '
        'logogoogledev
        '
        Me.logogoogledev.Image = Global.browserselrozo.My.Resources.Resources.LogoGoogleDeveloperGrande
        Me.logogoogledev.Location = New System.Drawing.Point(878, 8)
        Me.logogoogledev.Name = "logogoogledev"
        Me.logogoogledev.Size = New System.Drawing.Size(200, 48)
        Me.logogoogledev.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.logogoogledev.TabIndex = 14
        Me.logogoogledev.TabStop = False
        '
        'ritorno
        '
        Me.ritorno.FlatAppearance.BorderSize = 0
        Me.ritorno.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.ritorno.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ritorno.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ritorno.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ritorno.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ritorno.ForeColor = System.Drawing.Color.White
        Me.ritorno.Image = Global.browserselrozo.My.Resources.Resources.LogoGrande
        Me.ritorno.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ritorno.Location = New System.Drawing.Point(836, 255)
        Me.ritorno.Margin = New System.Windows.Forms.Padding(4)
        Me.ritorno.Name = "ritorno"
        Me.ritorno.Size = New System.Drawing.Size(244, 39)
        Me.ritorno.TabIndex = 13
        Me.ritorno.Text = "Browser Selrozo"
        Me.ritorno.UseVisualStyleBackColor = True
        '
        'resultbox
        '
        Me.resultbox.Controls.Add(Me.resultimage)
        Me.resultbox.Location = New System.Drawing.Point(652, 302)
        Me.resultbox.Margin = New System.Windows.Forms.Padding(4)
        Me.resultbox.Name = "resultbox"
        Me.resultbox.Padding = New System.Windows.Forms.Padding(4)
        Me.resultbox.Size = New System.Drawing.Size(440, 378)
        Me.resultbox.TabIndex = 12
        Me.resultbox.TabStop = False
        Me.resultbox.Text = "Risultati"
        '
        'resultimage
        '
        Me.resultimage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.resultimage.Location = New System.Drawing.Point(4, 23)
        Me.resultimage.Margin = New System.Windows.Forms.Padding(4)
        Me.resultimage.MinimumSize = New System.Drawing.Size(27, 28)
        Me.resultimage.Name = "resultimage"
        Me.resultimage.Size = New System.Drawing.Size(432, 351)
        Me.resultimage.TabIndex = 0
        '
        'examplebox
        '
        Me.examplebox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.examplebox.Controls.Add(Me.PictureBox1)
        Me.examplebox.Controls.Add(Me.example1)
        Me.examplebox.Location = New System.Drawing.Point(878, 63)
        Me.examplebox.Margin = New System.Windows.Forms.Padding(4)
        Me.examplebox.Name = "examplebox"
        Me.examplebox.Padding = New System.Windows.Forms.Padding(4)
        Me.examplebox.Size = New System.Drawing.Size(207, 126)
        Me.examplebox.TabIndex = 11
        Me.examplebox.TabStop = False
        Me.examplebox.Text = "Esempi"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 79)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(72, 37)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'example1
        '
        Me.example1.Image = CType(resources.GetObject("example1.Image"), System.Drawing.Image)
        Me.example1.Location = New System.Drawing.Point(8, 27)
        Me.example1.Margin = New System.Windows.Forms.Padding(4)
        Me.example1.Name = "example1"
        Me.example1.Size = New System.Drawing.Size(131, 44)
        Me.example1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.example1.TabIndex = 8
        Me.example1.TabStop = False
        '
        'createbott
        '
        Me.createbott.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.createbott.FlatAppearance.BorderSize = 0
        Me.createbott.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.createbott.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.createbott.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.createbott.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.createbott.Location = New System.Drawing.Point(946, 197)
        Me.createbott.Margin = New System.Windows.Forms.Padding(4)
        Me.createbott.Name = "createbott"
        Me.createbott.Size = New System.Drawing.Size(132, 33)
        Me.createbott.TabIndex = 10
        Me.createbott.Text = "CREA"
        Me.createbott.UseVisualStyleBackColor = True
        '
        'formula_ita
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1097, 727)
        Me.Controls.Add(Me.tab)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "formula_ita"
        Me.Text = "Formula Image Creator Selrozo"
        Me.tab.ResumeLayout(False)
        Me.step1.ResumeLayout(False)
        Me.step1.PerformLayout()
        CType(Me.flashobj, System.ComponentModel.ISupportInitialize).EndInit()
        Me.step2.ResumeLayout(False)
        Me.step2.PerformLayout()
        CType(Me.logogoogledev, System.ComponentModel.ISupportInitialize).EndInit()
        Me.resultbox.ResumeLayout(False)
        Me.examplebox.ResumeLayout(False)
        Me.examplebox.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.example1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tab As System.Windows.Forms.TabControl
    Friend WithEvents step1 As System.Windows.Forms.TabPage
    Friend WithEvents flashobj As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents step2 As System.Windows.Forms.TabPage
    Friend WithEvents createbott As System.Windows.Forms.Button
    Friend WithEvents example1 As System.Windows.Forms.PictureBox
    Friend WithEvents data As System.Windows.Forms.TextBox
    Friend WithEvents lbl1 As System.Windows.Forms.LinkLabel
    Friend WithEvents examplebox As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents resultbox As System.Windows.Forms.GroupBox
    Friend WithEvents resultimage As System.Windows.Forms.WebBrowser
    Friend WithEvents ritorno As System.Windows.Forms.Button
    Friend WithEvents istruzioni_step1 As System.Windows.Forms.TextBox
    Friend WithEvents istruzioni_step2 As System.Windows.Forms.TextBox
    Friend WithEvents logogoogledev As System.Windows.Forms.PictureBox
End Class
