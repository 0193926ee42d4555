<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Notepad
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Notepad))
        Me.AxShortcutBar1 = New AxXtremeSuiteControls.AxShortcutBar()
        Me.barraapp = New System.Windows.Forms.ToolStrip()
        Me.ApriToolStripButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.OpenFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenEncryptedFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalvaToolStripButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.SaveAsTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsEncryptedTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StampaToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.closebott = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.optbott = New System.Windows.Forms.ToolStripSplitButton()
        Me.ChangeFontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeBackColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeColorOfTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.maxbott = New System.Windows.Forms.ToolStripButton()
        Me.normbott = New System.Windows.Forms.ToolStripButton()
        Me.txtnote = New System.Windows.Forms.TextBox()
        Me.openfile = New System.Windows.Forms.OpenFileDialog()
        Me.savefile = New System.Windows.Forms.SaveFileDialog()
        Me.fontdialog = New System.Windows.Forms.FontDialog()
        Me.colortextdiag = New System.Windows.Forms.ColorDialog()
        Me.backdiag = New System.Windows.Forms.ColorDialog()
        CType(Me.AxShortcutBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.barraapp.SuspendLayout()
        Me.SuspendLayout()
        '
        'AxShortcutBar1
        '
        Me.AxShortcutBar1.Location = New System.Drawing.Point(0, 0)
        Me.AxShortcutBar1.Name = "AxShortcutBar1"
        Me.AxShortcutBar1.TabIndex = 0
        '
        'barraapp
        '
        Me.barraapp.BackColor = System.Drawing.Color.White
        Me.barraapp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ApriToolStripButton, Me.SalvaToolStripButton, Me.StampaToolStripButton, Me.closebott, Me.toolStripSeparator, Me.ToolStripButton, Me.ToolStripSeparator1, Me.optbott})
        Me.barraapp.Location = New System.Drawing.Point(0, 0)
        Me.barraapp.Name = "barraapp"
        Me.barraapp.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.barraapp.Size = New System.Drawing.Size(552, 25)
        Me.barraapp.TabIndex = 0
        '
        'ApriToolStripButton
        '
        Me.ApriToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ApriToolStripButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenFileToolStripMenuItem, Me.OpenEncryptedFileToolStripMenuItem})
        Me.ApriToolStripButton.Image = CType(resources.GetObject("ApriToolStripButton.Image"), System.Drawing.Image)
        Me.ApriToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ApriToolStripButton.Name = "ApriToolStripButton"
        Me.ApriToolStripButton.Size = New System.Drawing.Size(29, 22)
        Me.ApriToolStripButton.Text = "&Apri"
        '
        'OpenFileToolStripMenuItem
        '
        Me.OpenFileToolStripMenuItem.Name = "OpenFileToolStripMenuItem"
        Me.OpenFileToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.OpenFileToolStripMenuItem.Text = "Open File"
        '
        'OpenEncryptedFileToolStripMenuItem
        '
        Me.OpenEncryptedFileToolStripMenuItem.Name = "OpenEncryptedFileToolStripMenuItem"
        Me.OpenEncryptedFileToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.OpenEncryptedFileToolStripMenuItem.Text = "Open Encrypted File"
        '
        'SalvaToolStripButton
        '
        Me.SalvaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SalvaToolStripButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveAsTextToolStripMenuItem, Me.SaveAsEncryptedTextToolStripMenuItem})
        Me.SalvaToolStripButton.Image = CType(resources.GetObject("SalvaToolStripButton.Image"), System.Drawing.Image)
        Me.SalvaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SalvaToolStripButton.Name = "SalvaToolStripButton"
        Me.SalvaToolStripButton.Size = New System.Drawing.Size(29, 22)
        Me.SalvaToolStripButton.Text = "&Salva"
        '
        'SaveAsTextToolStripMenuItem
        '
        Me.SaveAsTextToolStripMenuItem.Name = "SaveAsTextToolStripMenuItem"
        Me.SaveAsTextToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.SaveAsTextToolStripMenuItem.Text = "Save as text"
        '
        'SaveAsEncryptedTextToolStripMenuItem
        '
        Me.SaveAsEncryptedTextToolStripMenuItem.Name = "SaveAsEncryptedTextToolStripMenuItem"
        Me.SaveAsEncryptedTextToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.SaveAsEncryptedTextToolStripMenuItem.Text = "Save as Encrypted Text"
        '
        'StampaToolStripButton
        '
        Me.StampaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StampaToolStripButton.Image = CType(resources.GetObject("StampaToolStripButton.Image"), System.Drawing.Image)
        Me.StampaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.StampaToolStripButton.Name = "StampaToolStripButton"
        Me.StampaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.StampaToolStripButton.Text = "&Stampa"
        '
        'closebott
        '
        Me.closebott.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.closebott.Enabled = False
        Me.closebott.Image = My.Resources.Resources.cancbott
        Me.closebott.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.closebott.Name = "closebott"
        Me.closebott.Size = New System.Drawing.Size(23, 22)
        Me.closebott.Text = "Close"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton
        '
        Me.ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton.Image = My.Resources.Resources.iniziale
        Me.ToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton.Name = "ToolStripButton"
        Me.ToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton.Text = "Return to Browser Selrozo"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'optbott
        '
        Me.optbott.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.optbott.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeFontToolStripMenuItem, Me.ChangeBackColorToolStripMenuItem, Me.ChangeColorOfTextToolStripMenuItem, Me.ToolStripSeparator2, Me.maxbott, Me.normbott})
        Me.optbott.Image = CType(resources.GetObject("optbott.Image"), System.Drawing.Image)
        Me.optbott.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.optbott.Name = "optbott"
        Me.optbott.Size = New System.Drawing.Size(60, 22)
        Me.optbott.Text = "Option"
        '
        'ChangeFontToolStripMenuItem
        '
        Me.ChangeFontToolStripMenuItem.Name = "ChangeFontToolStripMenuItem"
        Me.ChangeFontToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ChangeFontToolStripMenuItem.Text = "Change Font"
        '
        'ChangeBackColorToolStripMenuItem
        '
        Me.ChangeBackColorToolStripMenuItem.Name = "ChangeBackColorToolStripMenuItem"
        Me.ChangeBackColorToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ChangeBackColorToolStripMenuItem.Text = "Change Back Color"
        '
        'ChangeColorOfTextToolStripMenuItem
        '
        Me.ChangeColorOfTextToolStripMenuItem.Name = "ChangeColorOfTextToolStripMenuItem"
        Me.ChangeColorOfTextToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ChangeColorOfTextToolStripMenuItem.Text = "Change Color of Text"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(183, 6)
        '
        'maxbott
        '
        Me.maxbott.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.maxbott.Image = CType(resources.GetObject("maxbott.Image"), System.Drawing.Image)
        Me.maxbott.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.maxbott.Name = "maxbott"
        Me.maxbott.Size = New System.Drawing.Size(61, 19)
        Me.maxbott.Text = "Maximize"
        '
        'normbott
        '
        Me.normbott.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.normbott.Enabled = False
        Me.normbott.Image = CType(resources.GetObject("normbott.Image"), System.Drawing.Image)
        Me.normbott.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.normbott.Name = "normbott"
        Me.normbott.Size = New System.Drawing.Size(76, 19)
        Me.normbott.Text = "Windowized"
        '
        'txtnote
        '
        Me.txtnote.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtnote.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtnote.Location = New System.Drawing.Point(0, 25)
        Me.txtnote.Multiline = True
        Me.txtnote.Name = "txtnote"
        Me.txtnote.Size = New System.Drawing.Size(552, 459)
        Me.txtnote.TabIndex = 1
        '
        'openfile
        '
        Me.openfile.Filter = resources.GetString("openfile.Filter")
        Me.openfile.Title = "Open a Text File"
        '
        'savefile
        '
        Me.savefile.Filter = resources.GetString("savefile.Filter")
        Me.savefile.Title = "Save as..."
        '
        'fontdialog
        '
        Me.fontdialog.Color = System.Drawing.SystemColors.ControlText
        '
        'colortextdiag
        '
        Me.colortextdiag.AnyColor = True
        Me.colortextdiag.FullOpen = True
        '
        'backdiag
        '
        Me.backdiag.AnyColor = True
        Me.backdiag.FullOpen = True
        '
        'Notepad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(552, 484)
        Me.Controls.Add(Me.txtnote)
        Me.Controls.Add(Me.barraapp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Notepad"
        Me.ShowIcon = False
        Me.Text = "Notepad Selrozo"
        CType(Me.AxShortcutBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.barraapp.ResumeLayout(False)
        Me.barraapp.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents AxShortcutBar1 As AxXtremeSuiteControls.AxShortcutBar
    Friend WithEvents barraapp As System.Windows.Forms.ToolStrip
    Friend WithEvents ApriToolStripButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents OpenFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenEncryptedFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalvaToolStripButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents SaveAsTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsEncryptedTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents closebott As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents txtnote As System.Windows.Forms.TextBox
    Friend WithEvents openfile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents savefile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents StampaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents optbott As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ChangeFontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents normbott As System.Windows.Forms.ToolStripButton
    Friend WithEvents ChangeBackColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeColorOfTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents maxbott As System.Windows.Forms.ToolStripButton
    Friend WithEvents fontdialog As System.Windows.Forms.FontDialog
    Friend WithEvents colortextdiag As System.Windows.Forms.ColorDialog
    Friend WithEvents backdiag As System.Windows.Forms.ColorDialog
End Class
