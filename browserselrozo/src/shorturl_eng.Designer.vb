<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class shorturl_eng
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
    'Non modificarla mai nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(shorturl_eng))
		Me.createpag = New System.Windows.Forms.TabPage
		Me.closebott = New System.Windows.Forms.Button
		Me.result = New System.Windows.Forms.WebBrowser
		Me.txtlongurl = New System.Windows.Forms.TextBox
		Me.loadshort = New System.Windows.Forms.Button
		Me.Label1 = New System.Windows.Forms.Label
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.other = New System.Windows.Forms.RadioButton
		Me.metamarknet = New System.Windows.Forms.RadioButton
		Me.isgd = New System.Windows.Forms.RadioButton
		Me.yepit = New System.Windows.Forms.RadioButton
		Me.qurlnet = New System.Windows.Forms.RadioButton
		Me.chilpit = New System.Windows.Forms.RadioButton
		Me.vgd = New System.Windows.Forms.RadioButton
		Me.tabpage = New System.Windows.Forms.TabControl
		Me.createpag.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.tabpage.SuspendLayout()
		Me.SuspendLayout()
		'
		'createpag
		'
		Me.createpag.Controls.Add(Me.closebott)
		Me.createpag.Controls.Add(Me.result)
		Me.createpag.Controls.Add(Me.txtlongurl)
		Me.createpag.Controls.Add(Me.loadshort)
		Me.createpag.Controls.Add(Me.Label1)
		Me.createpag.Controls.Add(Me.GroupBox1)
		Me.createpag.Location = New System.Drawing.Point(4, 27)
		Me.createpag.Margin = New System.Windows.Forms.Padding(4)
		Me.createpag.Name = "createpag"
		Me.createpag.Padding = New System.Windows.Forms.Padding(4)
		Me.createpag.Size = New System.Drawing.Size(962, 375)
		Me.createpag.TabIndex = 0
		Me.createpag.Text = "Create Short Url"
		Me.createpag.UseVisualStyleBackColor = True
		'
		'closebott
		'
		Me.closebott.BackColor = System.Drawing.Color.Transparent
		Me.closebott.FlatAppearance.BorderSize = 0
		Me.closebott.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
		Me.closebott.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
		Me.closebott.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
		Me.closebott.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.closebott.Font = New System.Drawing.Font("Calibri", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.closebott.ForeColor = System.Drawing.Color.Transparent
		Me.closebott.Image = My.Resources.Resources.Chiudi
		Me.closebott.Location = New System.Drawing.Point(2, 4)
		Me.closebott.Margin = New System.Windows.Forms.Padding(4)
		Me.closebott.Name = "closebott"
		Me.closebott.Size = New System.Drawing.Size(31, 32)
		Me.closebott.TabIndex = 11
		Me.closebott.UseVisualStyleBackColor = False
		'
		'result
		'
		Me.result.Location = New System.Drawing.Point(2, 108)
		Me.result.Margin = New System.Windows.Forms.Padding(4)
		Me.result.MinimumSize = New System.Drawing.Size(27, 28)
		Me.result.Name = "result"
		Me.result.Size = New System.Drawing.Size(949, 262)
		Me.result.TabIndex = 10
		'
		'txtlongurl
		'
		Me.txtlongurl.Location = New System.Drawing.Point(75, 8)
		Me.txtlongurl.Margin = New System.Windows.Forms.Padding(4)
		Me.txtlongurl.Name = "txtlongurl"
		Me.txtlongurl.Size = New System.Drawing.Size(876, 26)
		Me.txtlongurl.TabIndex = 1
		'
		'loadshort
		'
		Me.loadshort.BackColor = System.Drawing.Color.Black
		Me.loadshort.FlatAppearance.BorderSize = 0
		Me.loadshort.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
		Me.loadshort.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
		Me.loadshort.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
		Me.loadshort.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.loadshort.Font = New System.Drawing.Font("Calibri", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.loadshort.ForeColor = System.Drawing.Color.Red
		Me.loadshort.Location = New System.Drawing.Point(630, 48)
		Me.loadshort.Margin = New System.Windows.Forms.Padding(4)
		Me.loadshort.Name = "loadshort"
		Me.loadshort.Size = New System.Drawing.Size(321, 56)
		Me.loadshort.TabIndex = 8
		Me.loadshort.Text = "SHORT"
		Me.loadshort.UseVisualStyleBackColor = False
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Location = New System.Drawing.Point(29, 11)
		Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(35, 18)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "URL:"
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.other)
		Me.GroupBox1.Controls.Add(Me.metamarknet)
		Me.GroupBox1.Controls.Add(Me.isgd)
		Me.GroupBox1.Controls.Add(Me.yepit)
		Me.GroupBox1.Controls.Add(Me.qurlnet)
		Me.GroupBox1.Controls.Add(Me.chilpit)
		Me.GroupBox1.Controls.Add(Me.vgd)
		Me.GroupBox1.Location = New System.Drawing.Point(4, 44)
		Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
		Me.GroupBox1.Size = New System.Drawing.Size(618, 56)
		Me.GroupBox1.TabIndex = 2
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Service"
		'
		'other
		'
		Me.other.AutoSize = True
		Me.other.Location = New System.Drawing.Point(545, 28)
		Me.other.Name = "other"
		Me.other.Size = New System.Drawing.Size(57, 22)
		Me.other.TabIndex = 9
		Me.other.TabStop = True
		Me.other.Text = "Altro"
		Me.other.UseVisualStyleBackColor = True
		'
		'metamarknet
		'
		Me.metamarknet.AutoSize = True
		Me.metamarknet.Location = New System.Drawing.Point(135, 28)
		Me.metamarknet.Name = "metamarknet"
		Me.metamarknet.Size = New System.Drawing.Size(114, 22)
		Me.metamarknet.TabIndex = 7
		Me.metamarknet.TabStop = True
		Me.metamarknet.Text = "metamark.net"
		Me.metamarknet.UseVisualStyleBackColor = True
		'
		'isgd
		'
		Me.isgd.AutoSize = True
		Me.isgd.Location = New System.Drawing.Point(416, 28)
		Me.isgd.Name = "isgd"
		Me.isgd.Size = New System.Drawing.Size(55, 22)
		Me.isgd.TabIndex = 6
		Me.isgd.TabStop = True
		Me.isgd.Text = "is.gd"
		Me.isgd.UseVisualStyleBackColor = True
		'
		'yepit
		'
		Me.yepit.AutoSize = True
		Me.yepit.Location = New System.Drawing.Point(67, 28)
		Me.yepit.Name = "yepit"
		Me.yepit.Size = New System.Drawing.Size(62, 22)
		Me.yepit.TabIndex = 4
		Me.yepit.TabStop = True
		Me.yepit.Text = "yep.it"
		Me.yepit.UseVisualStyleBackColor = True
		'
		'qurlnet
		'
		Me.qurlnet.AutoSize = True
		Me.qurlnet.Location = New System.Drawing.Point(333, 28)
		Me.qurlnet.Margin = New System.Windows.Forms.Padding(4)
		Me.qurlnet.Name = "qurlnet"
		Me.qurlnet.Size = New System.Drawing.Size(76, 22)
		Me.qurlnet.TabIndex = 3
		Me.qurlnet.TabStop = True
		Me.qurlnet.Text = "qurl.net"
		Me.qurlnet.UseVisualStyleBackColor = True
		'
		'chilpit
		'
		Me.chilpit.AutoSize = True
		Me.chilpit.Location = New System.Drawing.Point(256, 28)
		Me.chilpit.Margin = New System.Windows.Forms.Padding(4)
		Me.chilpit.Name = "chilpit"
		Me.chilpit.Size = New System.Drawing.Size(69, 22)
		Me.chilpit.TabIndex = 1
		Me.chilpit.TabStop = True
		Me.chilpit.Text = "chilp.it"
		Me.chilpit.UseVisualStyleBackColor = True
		'
		'vgd
		'
		Me.vgd.AutoSize = True
		Me.vgd.Location = New System.Drawing.Point(9, 28)
		Me.vgd.Margin = New System.Windows.Forms.Padding(4)
		Me.vgd.Name = "vgd"
		Me.vgd.Size = New System.Drawing.Size(51, 22)
		Me.vgd.TabIndex = 0
		Me.vgd.TabStop = True
		Me.vgd.Text = "v.gd"
		Me.vgd.UseVisualStyleBackColor = True
		'
		'tabpage
		'
		Me.tabpage.Controls.Add(Me.createpag)
		Me.tabpage.Dock = System.Windows.Forms.DockStyle.Fill
		Me.tabpage.Location = New System.Drawing.Point(0, 0)
		Me.tabpage.Margin = New System.Windows.Forms.Padding(4)
		Me.tabpage.Name = "tabpage"
		Me.tabpage.SelectedIndex = 0
		Me.tabpage.Size = New System.Drawing.Size(970, 406)
		Me.tabpage.TabIndex = 9
		'
		'shorturl_eng
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(970, 406)
		Me.Controls.Add(Me.tabpage)
		Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Margin = New System.Windows.Forms.Padding(4)
		Me.Name = "shorturl_eng"
		Me.Text = "Url Shortener Selrozo"
		Me.createpag.ResumeLayout(False)
		Me.createpag.PerformLayout()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.tabpage.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents createpag As System.Windows.Forms.TabPage
	Friend WithEvents result As System.Windows.Forms.WebBrowser
	Friend WithEvents txtlongurl As System.Windows.Forms.TextBox
	Friend WithEvents loadshort As System.Windows.Forms.Button
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents qurlnet As System.Windows.Forms.RadioButton
	Friend WithEvents chilpit As System.Windows.Forms.RadioButton
	Friend WithEvents vgd As System.Windows.Forms.RadioButton
	Friend WithEvents tabpage As System.Windows.Forms.TabControl
	Friend WithEvents other As System.Windows.Forms.RadioButton
	Friend WithEvents isgd As System.Windows.Forms.RadioButton
	Friend WithEvents yepit As System.Windows.Forms.RadioButton
	Friend WithEvents closebott As System.Windows.Forms.Button
	Friend WithEvents metamarknet As System.Windows.Forms.RadioButton
End Class
