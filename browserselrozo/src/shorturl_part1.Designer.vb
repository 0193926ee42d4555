<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class shorturl_part1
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
    'Non modificarla nell'editor del codice.
<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(shorturl_part1))
        Me.createpag = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.vgd = New System.Windows.Forms.RadioButton()
        Me.chilpit = New System.Windows.Forms.RadioButton()
        Me.qurlnet = New System.Windows.Forms.RadioButton()
        Me.lnk_murls = New System.Windows.Forms.LinkLabel()
        Me.txtlongurl = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.loadshort = New System.Windows.Forms.Button()
        Me.closebott = New System.Windows.Forms.Button()
        Me.tabpage = New System.Windows.Forms.TabControl()
        Me.browser = New System.Windows.Forms.WebBrowser()
        Me.createpag.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tabpage.SuspendLayout()
        Me.SuspendLayout()
        '
        'createpag
        '
        Me.createpag.Controls.Add(Me.browser)
        Me.createpag.Controls.Add(Me.txtlongurl)
        Me.createpag.Controls.Add(Me.closebott)
        Me.createpag.Controls.Add(Me.loadshort)
        Me.createpag.Controls.Add(Me.Label1)
        Me.createpag.Controls.Add(Me.lnk_murls)
        Me.createpag.Controls.Add(Me.GroupBox1)
        Me.createpag.Location = New System.Drawing.Point(4, 22)
        Me.createpag.Name = "createpag"
        Me.createpag.Padding = New System.Windows.Forms.Padding(3)
        Me.createpag.Size = New System.Drawing.Size(848, 451)
        Me.createpag.TabIndex = 0
        Me.createpag.Text = "Create Short Url"
        Me.createpag.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.qurlnet)
        Me.GroupBox1.Controls.Add(Me.chilpit)
        Me.GroupBox1.Controls.Add(Me.vgd)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(106, 88)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Service"
        '
        'vgd
        '
        Me.vgd.AutoSize = True
        Me.vgd.Location = New System.Drawing.Point(7, 20)
        Me.vgd.Name = "vgd"
        Me.vgd.Size = New System.Drawing.Size(46, 17)
        Me.vgd.TabIndex = 0
        Me.vgd.TabStop = True
        Me.vgd.Text = "v.gd"
        Me.vgd.UseVisualStyleBackColor = True
        '
        'chilpit
        '
        Me.chilpit.AutoSize = True
        Me.chilpit.Location = New System.Drawing.Point(6, 43)
        Me.chilpit.Name = "chilpit"
        Me.chilpit.Size = New System.Drawing.Size(55, 17)
        Me.chilpit.TabIndex = 1
        Me.chilpit.TabStop = True
        Me.chilpit.Text = "chilp.it"
        Me.chilpit.UseVisualStyleBackColor = True
        '
        'qurlnet
        '
        Me.qurlnet.AutoSize = True
        Me.qurlnet.Location = New System.Drawing.Point(6, 66)
        Me.qurlnet.Name = "qurlnet"
        Me.qurlnet.Size = New System.Drawing.Size(60, 17)
        Me.qurlnet.TabIndex = 3
        Me.qurlnet.TabStop = True
        Me.qurlnet.Text = "qurl.net"
        Me.qurlnet.UseVisualStyleBackColor = True
        '
        'lnk_murls
        '
        Me.lnk_murls.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnk_murls.AutoSize = True
        Me.lnk_murls.Location = New System.Drawing.Point(0, 123)
        Me.lnk_murls.Name = "lnk_murls"
        Me.lnk_murls.Size = New System.Drawing.Size(110, 13)
        Me.lnk_murls.TabIndex = 5
        Me.lnk_murls.TabStop = True
        Me.lnk_murls.Text = "Need Other services?"
        '
        'txtlongurl
        '
        Me.txtlongurl.Location = New System.Drawing.Point(56, 6)
        Me.txtlongurl.Name = "txtlongurl"
        Me.txtlongurl.Size = New System.Drawing.Size(792, 20)
        Me.txtlongurl.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(0, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Long Url:"
        '
        'loadshort
        '
        Me.loadshort.BackColor = System.Drawing.Color.Black
        Me.loadshort.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.loadshort.Font = New System.Drawing.Font("Arial Black", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadshort.ForeColor = System.Drawing.Color.Red
        Me.loadshort.Location = New System.Drawing.Point(119, 32)
        Me.loadshort.Name = "loadshort"
        Me.loadshort.Size = New System.Drawing.Size(729, 221)
        Me.loadshort.TabIndex = 8
        Me.loadshort.Text = "SHORT!"
        Me.loadshort.UseVisualStyleBackColor = False
        '
        'closebott
        '
        Me.closebott.BackColor = System.Drawing.Color.Yellow
        Me.closebott.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closebott.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closebott.Image = Global.browserselrozo.My.Resources.Resources.cancbott
        Me.closebott.Location = New System.Drawing.Point(3, 139)
        Me.closebott.Name = "closebott"
        Me.closebott.Size = New System.Drawing.Size(110, 114)
        Me.closebott.TabIndex = 9
        Me.closebott.Text = "Close"
        Me.closebott.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.closebott.UseVisualStyleBackColor = False
        '
        'tabpage
        '
        Me.tabpage.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabpage.Controls.Add(Me.createpag)
        Me.tabpage.Location = New System.Drawing.Point(6, 2)
        Me.tabpage.Name = "tabpage"
        Me.tabpage.SelectedIndex = 0
        Me.tabpage.Size = New System.Drawing.Size(856, 477)
        Me.tabpage.TabIndex = 9
        '
        'browser
        '
        Me.browser.Location = New System.Drawing.Point(3, 259)
        Me.browser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.browser.Name = "browser"
        Me.browser.Size = New System.Drawing.Size(845, 189)
        Me.browser.TabIndex = 10
        '
        'shorturl_part1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(874, 477)
        Me.Controls.Add(Me.tabpage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "shorturl_part1"
        Me.Text = "Url Shortener"
        Me.createpag.ResumeLayout(False)
        Me.createpag.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tabpage.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents createpag As System.Windows.Forms.TabPage
    Friend WithEvents browser As System.Windows.Forms.WebBrowser
    Friend WithEvents txtlongurl As System.Windows.Forms.TextBox
    Friend WithEvents closebott As System.Windows.Forms.Button
    Friend WithEvents loadshort As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lnk_murls As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents qurlnet As System.Windows.Forms.RadioButton
    Friend WithEvents chilpit As System.Windows.Forms.RadioButton
    Friend WithEvents vgd As System.Windows.Forms.RadioButton
    Friend WithEvents tabpage As System.Windows.Forms.TabControl
End Class
