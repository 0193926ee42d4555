<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class qrcode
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(qrcode))
        Me.tab = New System.Windows.Forms.TabControl()
        Me.step1 = New System.Windows.Forms.TabPage()
        Me.flashobj = New AxShockwaveFlashObjects.AxShockwaveFlash()
        Me.step2 = New System.Windows.Forms.TabPage()
        Me.resultbox = New System.Windows.Forms.GroupBox()
        Me.resultimage = New System.Windows.Forms.WebBrowser()
        Me.executebox = New System.Windows.Forms.GroupBox()
        Me.closebott = New System.Windows.Forms.Button()
        Me.createbott = New System.Windows.Forms.Button()
        Me.lbl1 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.logobox = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.group = New System.Windows.Forms.GroupBox()
        Me.data = New System.Windows.Forms.TextBox()
        Me.heighttxt = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.widthtxt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tab.SuspendLayout()
        Me.step1.SuspendLayout()
        CType(Me.flashobj, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.step2.SuspendLayout()
        Me.resultbox.SuspendLayout()
        Me.executebox.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.tab.Size = New System.Drawing.Size(824, 563)
        Me.tab.TabIndex = 0
        '
        'step1
        '
        Me.step1.Controls.Add(Me.flashobj)
        Me.step1.Location = New System.Drawing.Point(4, 22)
        Me.step1.Name = "step1"
        Me.step1.Padding = New System.Windows.Forms.Padding(3)
        Me.step1.Size = New System.Drawing.Size(816, 537)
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
        Me.flashobj.Size = New System.Drawing.Size(810, 531)
        Me.flashobj.TabIndex = 0
        '
        'step2
        '
        Me.step2.Controls.Add(Me.resultbox)
        Me.step2.Controls.Add(Me.executebox)
        Me.step2.Controls.Add(Me.lbl1)
        Me.step2.Controls.Add(Me.PictureBox1)
        Me.step2.Controls.Add(Me.logobox)
        Me.step2.Controls.Add(Me.Label4)
        Me.step2.Controls.Add(Me.group)
        Me.step2.Location = New System.Drawing.Point(4, 22)
        Me.step2.Name = "step2"
        Me.step2.Padding = New System.Windows.Forms.Padding(3)
        Me.step2.Size = New System.Drawing.Size(816, 537)
        Me.step2.TabIndex = 1
        Me.step2.Text = "Step 2"
        Me.step2.UseVisualStyleBackColor = True
        '
        'resultbox
        '
        Me.resultbox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.resultbox.Controls.Add(Me.resultimage)
        Me.resultbox.Location = New System.Drawing.Point(508, 251)
        Me.resultbox.Name = "resultbox"
        Me.resultbox.Size = New System.Drawing.Size(300, 280)
        Me.resultbox.TabIndex = 13
        Me.resultbox.TabStop = False
        Me.resultbox.Text = "Result"
        '
        'resultimage
        '
        Me.resultimage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.resultimage.Location = New System.Drawing.Point(3, 16)
        Me.resultimage.MinimumSize = New System.Drawing.Size(20, 20)
        Me.resultimage.Name = "resultimage"
        Me.resultimage.Size = New System.Drawing.Size(294, 261)
        Me.resultimage.TabIndex = 0
        '
        'executebox
        '
        Me.executebox.Controls.Add(Me.closebott)
        Me.executebox.Controls.Add(Me.createbott)
        Me.executebox.Location = New System.Drawing.Point(690, 95)
        Me.executebox.Name = "executebox"
        Me.executebox.Size = New System.Drawing.Size(120, 150)
        Me.executebox.TabIndex = 12
        Me.executebox.TabStop = False
        Me.executebox.Text = "Step 3"
        '
        'closebott
        '
        Me.closebott.Location = New System.Drawing.Point(2, 90)
        Me.closebott.Name = "closebott"
        Me.closebott.Size = New System.Drawing.Size(118, 51)
        Me.closebott.TabIndex = 11
        Me.closebott.Text = "Return to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Browser Selrozo"
        Me.closebott.UseVisualStyleBackColor = True
        '
        'createbott
        '
        Me.createbott.Location = New System.Drawing.Point(22, 28)
        Me.createbott.Name = "createbott"
        Me.createbott.Size = New System.Drawing.Size(75, 23)
        Me.createbott.TabIndex = 10
        Me.createbott.Text = "CREATE!"
        Me.createbott.UseVisualStyleBackColor = True
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Location = New System.Drawing.Point(550, 223)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(112, 13)
        Me.lbl1.TabIndex = 9
        Me.lbl1.TabStop = True
        Me.lbl1.Text = "QR Code Api Help>>>"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(532, 95)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 150)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'logobox
        '
        Me.logobox.Image = My.Resources.logogoodev
        Me.logobox.Location = New System.Drawing.Point(532, 41)
        Me.logobox.Name = "logobox"
        Me.logobox.Size = New System.Drawing.Size(200, 48)
        Me.logobox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.logobox.TabIndex = 7
        Me.logobox.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(529, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(162, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "QR Code created with the API of"
        '
        'group
        '
        Me.group.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.group.Controls.Add(Me.data)
        Me.group.Controls.Add(Me.heighttxt)
        Me.group.Controls.Add(Me.Label3)
        Me.group.Controls.Add(Me.Label2)
        Me.group.Controls.Add(Me.widthtxt)
        Me.group.Controls.Add(Me.Label1)
        Me.group.Location = New System.Drawing.Point(9, 6)
        Me.group.Name = "group"
        Me.group.Size = New System.Drawing.Size(493, 525)
        Me.group.TabIndex = 1
        Me.group.TabStop = False
        Me.group.Text = "Options"
        '
        'data
        '
        Me.data.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.data.Location = New System.Drawing.Point(9, 64)
        Me.data.Multiline = True
        Me.data.Name = "data"
        Me.data.Size = New System.Drawing.Size(478, 455)
        Me.data.TabIndex = 5
        '
        'heighttxt
        '
        Me.heighttxt.Location = New System.Drawing.Point(344, 16)
        Me.heighttxt.Name = "heighttxt"
        Me.heighttxt.Size = New System.Drawing.Size(143, 20)
        Me.heighttxt.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(146, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(157, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Data encoded in ""STEP 1"" tab:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(265, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Height"
        '
        'widthtxt
        '
        Me.widthtxt.Location = New System.Drawing.Point(51, 16)
        Me.widthtxt.Name = "widthtxt"
        Me.widthtxt.Size = New System.Drawing.Size(143, 20)
        Me.widthtxt.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Width:"
        '
        'qrcode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(824, 563)
        Me.Controls.Add(Me.tab)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "qrcode"
        Me.Text = "QR Code Creator"
        Me.tab.ResumeLayout(False)
        Me.step1.ResumeLayout(False)
        CType(Me.flashobj, System.ComponentModel.ISupportInitialize).EndInit()
        Me.step2.ResumeLayout(False)
        Me.step2.PerformLayout()
        Me.resultbox.ResumeLayout(False)
        Me.executebox.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.logobox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.group.ResumeLayout(False)
        Me.group.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tab As System.Windows.Forms.TabControl
    Friend WithEvents step1 As System.Windows.Forms.TabPage
    Friend WithEvents flashobj As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents step2 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents group As System.Windows.Forms.GroupBox
    Friend WithEvents logobox As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents data As System.Windows.Forms.TextBox
    Friend WithEvents heighttxt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents widthtxt As System.Windows.Forms.TextBox
    Friend WithEvents lbl1 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents createbott As System.Windows.Forms.Button
    Friend WithEvents closebott As System.Windows.Forms.Button
    Friend WithEvents resultbox As System.Windows.Forms.GroupBox
    Friend WithEvents executebox As System.Windows.Forms.GroupBox
    Friend WithEvents resultimage As System.Windows.Forms.WebBrowser
End Class
