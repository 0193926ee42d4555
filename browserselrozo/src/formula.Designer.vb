<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formula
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
    'Può essere modificata in Progettazione Windows.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formula))
        Me.tab = New System.Windows.Forms.TabControl()
        Me.step1 = New System.Windows.Forms.TabPage()
        Me.flashobj = New AxShockwaveFlashObjects.AxShockwaveFlash()
        Me.step2 = New System.Windows.Forms.TabPage()
        Me.ritorno = New System.Windows.Forms.Button()
        Me.resultbox = New System.Windows.Forms.GroupBox()
        Me.resultimage = New System.Windows.Forms.WebBrowser()
        Me.examplebox = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.example1 = New System.Windows.Forms.PictureBox()
        Me.lbl1 = New System.Windows.Forms.LinkLabel()
        Me.createbott = New System.Windows.Forms.Button()
        Me.logobox = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.group = New System.Windows.Forms.GroupBox()
        Me.data = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tab.SuspendLayout()
        Me.step1.SuspendLayout()
        CType(Me.flashobj, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.step2.SuspendLayout()
        Me.resultbox.SuspendLayout()
        Me.examplebox.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.example1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.logobox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.group.SuspendLayout()
        Me.SuspendLayout()
        '
        'tab
        '
        Me.tab.Controls.Add(Me.step1)
        Me.tab.Controls.Add(Me.step2)
        Me.tab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tab.Location = New System.Drawing.Point(0, 0)
        Me.tab.Name = "tab"
        Me.tab.SelectedIndex = 0
        Me.tab.Size = New System.Drawing.Size(823, 525)
        Me.tab.TabIndex = 1
        '
        'step1
        '
        Me.step1.Controls.Add(Me.flashobj)
        Me.step1.Location = New System.Drawing.Point(4, 22)
        Me.step1.Name = "step1"
        Me.step1.Padding = New System.Windows.Forms.Padding(3)
        Me.step1.Size = New System.Drawing.Size(815, 499)
        Me.step1.TabIndex = 0
        Me.step1.Text = "Step 1"
        Me.step1.UseVisualStyleBackColor = True
        '
        'flashobj
        '
        Me.flashobj.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flashobj.Enabled = True
        Me.flashobj.Location = New System.Drawing.Point(3, 3)
        Me.flashobj.Name = "flashobj"
        Me.flashobj.OcxState = CType(resources.GetObject("flashobj.OcxState"), System.Windows.Forms.AxHost.State)
        Me.flashobj.Size = New System.Drawing.Size(809, 493)
        Me.flashobj.TabIndex = 0
        '
        'step2
        '
        Me.step2.Controls.Add(Me.ritorno)
        Me.step2.Controls.Add(Me.resultbox)
        Me.step2.Controls.Add(Me.examplebox)
        Me.step2.Controls.Add(Me.createbott)
        Me.step2.Controls.Add(Me.logobox)
        Me.step2.Controls.Add(Me.Label4)
        Me.step2.Controls.Add(Me.group)
        Me.step2.Location = New System.Drawing.Point(4, 22)
        Me.step2.Name = "step2"
        Me.step2.Padding = New System.Windows.Forms.Padding(3)
        Me.step2.Size = New System.Drawing.Size(815, 499)
        Me.step2.TabIndex = 1
        Me.step2.Text = "Step 2"
        Me.step2.UseVisualStyleBackColor = True
        '
        'ritorno
        '
        Me.ritorno.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ritorno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ritorno.ForeColor = System.Drawing.Color.Black
        Me.ritorno.Image = Global.browserselrozo.My.Resources.Resources.InizialePiccola
        Me.ritorno.Location = New System.Drawing.Point(614, 187)
        Me.ritorno.Name = "ritorno"
        Me.ritorno.Size = New System.Drawing.Size(189, 25)
        Me.ritorno.TabIndex = 13
        Me.ritorno.Text = "Return to Browser Selrozo"
        Me.ritorno.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ritorno.UseVisualStyleBackColor = True
        '
        'resultbox
        '
        Me.resultbox.Controls.Add(Me.resultimage)
        Me.resultbox.Location = New System.Drawing.Point(532, 218)
        Me.resultbox.Name = "resultbox"
        Me.resultbox.Size = New System.Drawing.Size(287, 273)
        Me.resultbox.TabIndex = 12
        Me.resultbox.TabStop = False
        Me.resultbox.Text = "Result"
        '
        'resultimage
        '
        Me.resultimage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.resultimage.Location = New System.Drawing.Point(3, 16)
        Me.resultimage.MinimumSize = New System.Drawing.Size(20, 20)
        Me.resultimage.Name = "resultimage"
        Me.resultimage.Size = New System.Drawing.Size(281, 254)
        Me.resultimage.TabIndex = 0
        '
        'examplebox
        '
        Me.examplebox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.examplebox.Controls.Add(Me.PictureBox1)
        Me.examplebox.Controls.Add(Me.example1)
        Me.examplebox.Controls.Add(Me.lbl1)
        Me.examplebox.Location = New System.Drawing.Point(532, 95)
        Me.examplebox.Name = "examplebox"
        Me.examplebox.Size = New System.Drawing.Size(277, 86)
        Me.examplebox.TabIndex = 11
        Me.examplebox.TabStop = False
        Me.examplebox.Text = "Example"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(199, 39)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(72, 37)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'example1
        '
        Me.example1.Image = CType(resources.GetObject("example1.Image"), System.Drawing.Image)
        Me.example1.Location = New System.Drawing.Point(6, 32)
        Me.example1.Name = "example1"
        Me.example1.Size = New System.Drawing.Size(131, 44)
        Me.example1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.example1.TabIndex = 8
        Me.example1.TabStop = False
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Location = New System.Drawing.Point(6, 16)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(65, 13)
        Me.lbl1.TabIndex = 9
        Me.lbl1.TabStop = True
        Me.lbl1.Text = "Api Help>>>"
        '
        'createbott
        '
        Me.createbott.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.createbott.Location = New System.Drawing.Point(532, 187)
        Me.createbott.Name = "createbott"
        Me.createbott.Size = New System.Drawing.Size(75, 24)
        Me.createbott.TabIndex = 10
        Me.createbott.Text = "CREATE!"
        Me.createbott.UseVisualStyleBackColor = True
        '
        'logobox
        '
        Me.logobox.Image = Global.browserselrozo.My.Resources.Resources.logogoodev
        Me.logobox.Location = New System.Drawing.Point(564, 41)
        Me.logobox.Name = "logobox"
        Me.logobox.Size = New System.Drawing.Size(200, 48)
        Me.logobox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.logobox.TabIndex = 7
        Me.logobox.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(561, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(187, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Formula Image created with the API of"
        '
        'group
        '
        Me.group.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.group.Controls.Add(Me.data)
        Me.group.Controls.Add(Me.Label3)
        Me.group.Location = New System.Drawing.Point(9, 6)
        Me.group.Name = "group"
        Me.group.Size = New System.Drawing.Size(493, 485)
        Me.group.TabIndex = 1
        Me.group.TabStop = False
        Me.group.Text = "Options"
        '
        'data
        '
        Me.data.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.data.Location = New System.Drawing.Point(6, 35)
        Me.data.Multiline = True
        Me.data.Name = "data"
        Me.data.Size = New System.Drawing.Size(478, 444)
        Me.data.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(151, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(157, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Data encoded in ""STEP 1"" tab:"
        '
        'formula
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(823, 525)
        Me.Controls.Add(Me.tab)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "formula"
        Me.Text = "Formula Image Creator"
        Me.tab.ResumeLayout(False)
        Me.step1.ResumeLayout(False)
        CType(Me.flashobj, System.ComponentModel.ISupportInitialize).EndInit()
        Me.step2.ResumeLayout(False)
        Me.step2.PerformLayout()
        Me.resultbox.ResumeLayout(False)
        Me.examplebox.ResumeLayout(False)
        Me.examplebox.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.example1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.logobox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.group.ResumeLayout(False)
        Me.group.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tab As System.Windows.Forms.TabControl
    Friend WithEvents step1 As System.Windows.Forms.TabPage
    Friend WithEvents flashobj As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents step2 As System.Windows.Forms.TabPage
    Friend WithEvents createbott As System.Windows.Forms.Button
    Friend WithEvents example1 As System.Windows.Forms.PictureBox
    Friend WithEvents logobox As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents group As System.Windows.Forms.GroupBox
    Friend WithEvents data As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl1 As LinkLabel
    Friend WithEvents examplebox As GroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents resultbox As GroupBox
    Friend WithEvents resultimage As WebBrowser
    Friend WithEvents ritorno As System.Windows.Forms.Button
End Class
