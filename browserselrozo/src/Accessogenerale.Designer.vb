<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class accessogenerale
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(accessogenerale))
        Me.accbr = New System.Windows.Forms.Button()
        Me.chiudi = New System.Windows.Forms.Button()
        Me.menusoftcomp = New System.Windows.Forms.MenuStrip()
        Me.compsoftwaremenù = New System.Windows.Forms.ToolStripMenuItem()
        Me.MediaPlayerSelrozoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlashPlayerSelrozoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotepadSelrozoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UrlShortenerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoogleProgrammingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QRCodesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MathFormulaCreatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PhisycalMemoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TotalMemoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TotmemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AvailableMemoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AvmemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VirtualMemoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TotalMemoryToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TommemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AvailableMemoryToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AvvirtmemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsernameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsernameToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionOfWindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblusername = New System.Windows.Forms.Label()
        Me.menusoftcomp.SuspendLayout()
        Me.SuspendLayout()
        '
        'accbr
        '
        Me.accbr.BackColor = System.Drawing.Color.Yellow
        Me.accbr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.accbr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.accbr.ForeColor = System.Drawing.Color.Black
        Me.accbr.Image = My.Resources.Resources.InizialePiccola
        Me.accbr.Location = New System.Drawing.Point(12, 62)
        Me.accbr.Name = "accbr"
        Me.accbr.Size = New System.Drawing.Size(165, 112)
        Me.accbr.TabIndex = 0
        Me.accbr.Text = "Browser Selrozo"
        Me.accbr.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.accbr.UseVisualStyleBackColor = True
        '
        'chiudi
        '
        Me.chiudi.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.chiudi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chiudi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chiudi.Image = My.Resources.Resources.cancbott
        Me.chiudi.Location = New System.Drawing.Point(193, 62)
        Me.chiudi.Name = "chiudi"
        Me.chiudi.Size = New System.Drawing.Size(165, 112)
        Me.chiudi.TabIndex = 2
        Me.chiudi.Text = "Close"
        Me.chiudi.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chiudi.UseVisualStyleBackColor = False
        '
        'menusoftcomp
        '
        Me.menusoftcomp.BackgroundImage = My.Resources.Resources.sfondolingua
        Me.menusoftcomp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.compsoftwaremenù, Me.SystemInfoToolStripMenuItem})
        Me.menusoftcomp.Location = New System.Drawing.Point(0, 0)
        Me.menusoftcomp.Name = "menusoftcomp"
        Me.menusoftcomp.Size = New System.Drawing.Size(370, 24)
        Me.menusoftcomp.TabIndex = 5
        Me.menusoftcomp.Text = "MenuStrip1"
        '
        'compsoftwaremenù
        '
        Me.compsoftwaremenù.BackgroundImage = My.Resources.Resources.sfondolingua
        Me.compsoftwaremenù.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.compsoftwaremenù.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MediaPlayerSelrozoToolStripMenuItem, Me.FlashPlayerSelrozoToolStripMenuItem, Me.NotepadSelrozoToolStripMenuItem, Me.UrlShortenerToolStripMenuItem, Me.GoogleProgrammingToolStripMenuItem})
        Me.compsoftwaremenù.ForeColor = System.Drawing.Color.White
        Me.compsoftwaremenù.Name = "compsoftwaremenù"
        Me.compsoftwaremenù.Size = New System.Drawing.Size(154, 20)
        Me.compsoftwaremenù.Text = "Complementary Software"
        '
        'MediaPlayerSelrozoToolStripMenuItem
        '
        Me.MediaPlayerSelrozoToolStripMenuItem.BackColor = System.Drawing.Color.Lime
        Me.MediaPlayerSelrozoToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.MediaPlayerSelrozoToolStripMenuItem.Image = My.Resources.Resources.mediaplayericon
        Me.MediaPlayerSelrozoToolStripMenuItem.Name = "MediaPlayerSelrozoToolStripMenuItem"
        Me.MediaPlayerSelrozoToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.MediaPlayerSelrozoToolStripMenuItem.Text = "Media Player Selrozo"
        '
        'FlashPlayerSelrozoToolStripMenuItem
        '
        Me.FlashPlayerSelrozoToolStripMenuItem.BackColor = System.Drawing.Color.Red
        Me.FlashPlayerSelrozoToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.FlashPlayerSelrozoToolStripMenuItem.Image = My.Resources.Resources.flashplayericon
        Me.FlashPlayerSelrozoToolStripMenuItem.Name = "FlashPlayerSelrozoToolStripMenuItem"
        Me.FlashPlayerSelrozoToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.FlashPlayerSelrozoToolStripMenuItem.Text = "Flash Player Selrozo"
        '
        'NotepadSelrozoToolStripMenuItem
        '
        Me.NotepadSelrozoToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NotepadSelrozoToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.NotepadSelrozoToolStripMenuItem.Image = My.Resources.Resources.notepadicon
        Me.NotepadSelrozoToolStripMenuItem.Name = "NotepadSelrozoToolStripMenuItem"
        Me.NotepadSelrozoToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.NotepadSelrozoToolStripMenuItem.Text = "Notepad Selrozo"
        '
        'UrlShortenerToolStripMenuItem
        '
        Me.UrlShortenerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UrlShortenerToolStripMenuItem.Image = My.Resources.Resources.shorturlicon
        Me.UrlShortenerToolStripMenuItem.Name = "UrlShortenerToolStripMenuItem"
        Me.UrlShortenerToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.UrlShortenerToolStripMenuItem.Text = "Url Shortener"
        '
        'GoogleProgrammingToolStripMenuItem
        '
        Me.GoogleProgrammingToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.GoogleProgrammingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QRCodesToolStripMenuItem, Me.MathFormulaCreatorToolStripMenuItem})
        Me.GoogleProgrammingToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.GoogleProgrammingToolStripMenuItem.Image = My.Resources.Resources.googleicon
        Me.GoogleProgrammingToolStripMenuItem.Name = "GoogleProgrammingToolStripMenuItem"
        Me.GoogleProgrammingToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.GoogleProgrammingToolStripMenuItem.Text = "Google Programming"
        '
        'QRCodesToolStripMenuItem
        '
        Me.QRCodesToolStripMenuItem.BackColor = System.Drawing.Color.Red
        Me.QRCodesToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.QRCodesToolStripMenuItem.Image = My.Resources.Resources.qrcode
        Me.QRCodesToolStripMenuItem.Name = "QRCodesToolStripMenuItem"
        Me.QRCodesToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.QRCodesToolStripMenuItem.Text = "QR Codes"
        '
        'MathFormulaCreatorToolStripMenuItem
        '
        Me.MathFormulaCreatorToolStripMenuItem.BackColor = System.Drawing.Color.Teal
        Me.MathFormulaCreatorToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.MathFormulaCreatorToolStripMenuItem.Image = My.Resources.Resources.logo_google
        Me.MathFormulaCreatorToolStripMenuItem.Name = "MathFormulaCreatorToolStripMenuItem"
        Me.MathFormulaCreatorToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.MathFormulaCreatorToolStripMenuItem.Text = "Math Formula Creator"
        '
        'SystemInfoToolStripMenuItem
        '
        Me.SystemInfoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PhisycalMemoryToolStripMenuItem, Me.VirtualMemoryToolStripMenuItem, Me.UsernameToolStripMenuItem, Me.VersionOfWindowsToolStripMenuItem, Me.DateToolStripMenuItem})
        Me.SystemInfoToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.SystemInfoToolStripMenuItem.Name = "SystemInfoToolStripMenuItem"
        Me.SystemInfoToolStripMenuItem.Size = New System.Drawing.Size(81, 20)
        Me.SystemInfoToolStripMenuItem.Text = "System Info"
        '
        'PhisycalMemoryToolStripMenuItem
        '
        Me.PhisycalMemoryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TotalMemoryToolStripMenuItem, Me.AvailableMemoryToolStripMenuItem})
        Me.PhisycalMemoryToolStripMenuItem.Name = "PhisycalMemoryToolStripMenuItem"
        Me.PhisycalMemoryToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.PhisycalMemoryToolStripMenuItem.Text = "Phisycal Memory"
        '
        'TotalMemoryToolStripMenuItem
        '
        Me.TotalMemoryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TotmemToolStripMenuItem})
        Me.TotalMemoryToolStripMenuItem.Name = "TotalMemoryToolStripMenuItem"
        Me.TotalMemoryToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.TotalMemoryToolStripMenuItem.Text = "Total Memory"
        '
        'TotmemToolStripMenuItem
        '
        Me.TotmemToolStripMenuItem.Name = "TotmemToolStripMenuItem"
        Me.TotmemToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.TotmemToolStripMenuItem.Text = "totmem"
        '
        'AvailableMemoryToolStripMenuItem
        '
        Me.AvailableMemoryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AvmemToolStripMenuItem})
        Me.AvailableMemoryToolStripMenuItem.Name = "AvailableMemoryToolStripMenuItem"
        Me.AvailableMemoryToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.AvailableMemoryToolStripMenuItem.Text = "Available Memory"
        '
        'AvmemToolStripMenuItem
        '
        Me.AvmemToolStripMenuItem.Name = "AvmemToolStripMenuItem"
        Me.AvmemToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.AvmemToolStripMenuItem.Text = "avmem"
        '
        'VirtualMemoryToolStripMenuItem
        '
        Me.VirtualMemoryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TotalMemoryToolStripMenuItem1, Me.AvailableMemoryToolStripMenuItem1})
        Me.VirtualMemoryToolStripMenuItem.Name = "VirtualMemoryToolStripMenuItem"
        Me.VirtualMemoryToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.VirtualMemoryToolStripMenuItem.Text = "Virtual Memory"
        '
        'TotalMemoryToolStripMenuItem1
        '
        Me.TotalMemoryToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TommemToolStripMenuItem})
        Me.TotalMemoryToolStripMenuItem1.Name = "TotalMemoryToolStripMenuItem1"
        Me.TotalMemoryToolStripMenuItem1.Size = New System.Drawing.Size(170, 22)
        Me.TotalMemoryToolStripMenuItem1.Text = "Total Memory"
        '
        'TommemToolStripMenuItem
        '
        Me.TommemToolStripMenuItem.Name = "TommemToolStripMenuItem"
        Me.TommemToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.TommemToolStripMenuItem.Text = "tommem"
        '
        'AvailableMemoryToolStripMenuItem1
        '
        Me.AvailableMemoryToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AvvirtmemToolStripMenuItem})
        Me.AvailableMemoryToolStripMenuItem1.Name = "AvailableMemoryToolStripMenuItem1"
        Me.AvailableMemoryToolStripMenuItem1.Size = New System.Drawing.Size(170, 22)
        Me.AvailableMemoryToolStripMenuItem1.Text = "Available Memory"
        '
        'AvvirtmemToolStripMenuItem
        '
        Me.AvvirtmemToolStripMenuItem.Name = "AvvirtmemToolStripMenuItem"
        Me.AvvirtmemToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.AvvirtmemToolStripMenuItem.Text = "av.virt.mem"
        '
        'UsernameToolStripMenuItem
        '
        Me.UsernameToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UsernameToolStripMenuItem1})
        Me.UsernameToolStripMenuItem.Name = "UsernameToolStripMenuItem"
        Me.UsernameToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UsernameToolStripMenuItem.Text = "Username"
        '
        'UsernameToolStripMenuItem1
        '
        Me.UsernameToolStripMenuItem1.Name = "UsernameToolStripMenuItem1"
        Me.UsernameToolStripMenuItem1.Size = New System.Drawing.Size(127, 22)
        Me.UsernameToolStripMenuItem1.Text = "Username"
        '
        'VersionOfWindowsToolStripMenuItem
        '
        Me.VersionOfWindowsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FullNameToolStripMenuItem, Me.VersionToolStripMenuItem})
        Me.VersionOfWindowsToolStripMenuItem.Name = "VersionOfWindowsToolStripMenuItem"
        Me.VersionOfWindowsToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.VersionOfWindowsToolStripMenuItem.Text = "Version Of Windows"
        '
        'FullNameToolStripMenuItem
        '
        Me.FullNameToolStripMenuItem.Name = "FullNameToolStripMenuItem"
        Me.FullNameToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.FullNameToolStripMenuItem.Text = "FullName"
        '
        'VersionToolStripMenuItem
        '
        Me.VersionToolStripMenuItem.Name = "VersionToolStripMenuItem"
        Me.VersionToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.VersionToolStripMenuItem.Text = "Version"
        '
        'DateToolStripMenuItem
        '
        Me.DateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DataToolStripMenuItem})
        Me.DateToolStripMenuItem.Name = "DateToolStripMenuItem"
        Me.DateToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.DateToolStripMenuItem.Text = "Date"
        '
        'DataToolStripMenuItem
        '
        Me.DataToolStripMenuItem.Name = "DataToolStripMenuItem"
        Me.DataToolStripMenuItem.Size = New System.Drawing.Size(97, 22)
        Me.DataToolStripMenuItem.Text = "data"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Green
        Me.Label1.Font = New System.Drawing.Font("Miramonte", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 26)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Hello,"
        '
        'lblusername
        '
        Me.lblusername.AutoSize = True
        Me.lblusername.BackColor = System.Drawing.Color.Green
        Me.lblusername.Font = New System.Drawing.Font("Miramonte", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblusername.ForeColor = System.Drawing.Color.White
        Me.lblusername.Location = New System.Drawing.Point(84, 33)
        Me.lblusername.Name = "lblusername"
        Me.lblusername.Size = New System.Drawing.Size(73, 26)
        Me.lblusername.TabIndex = 7
        Me.lblusername.Text = "Label2"
        '
        'accessogenerale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.sfondolingua
        Me.ClientSize = New System.Drawing.Size(370, 186)
        Me.Controls.Add(Me.lblusername)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chiudi)
        Me.Controls.Add(Me.accbr)
        Me.Controls.Add(Me.menusoftcomp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.menusoftcomp
        Me.Name = "accessogenerale"
        Me.Text = "General Access to Browser Selrozo"
        Me.menusoftcomp.ResumeLayout(False)
        Me.menusoftcomp.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents accbr As System.Windows.Forms.Button
    Friend WithEvents chiudi As System.Windows.Forms.Button
    Friend WithEvents menusoftcomp As System.Windows.Forms.MenuStrip
    Friend WithEvents compsoftwaremenù As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MediaPlayerSelrozoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlashPlayerSelrozoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblusername As System.Windows.Forms.Label
    Friend WithEvents SystemInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PhisycalMemoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TotalMemoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TotmemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AvailableMemoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AvmemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VirtualMemoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TotalMemoryToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TommemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AvailableMemoryToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AvvirtmemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsernameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsernameToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersionOfWindowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotepadSelrozoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UrlShortenerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoogleProgrammingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QRCodesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MathFormulaCreatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
