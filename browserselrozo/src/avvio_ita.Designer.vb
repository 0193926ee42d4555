<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class avvio_ita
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(avvio_ita))
        Me.barramenu = New System.Windows.Forms.ToolStrip()
        Me.startbott = New System.Windows.Forms.ToolStripSplitButton()
        Me.OfficeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotepadSelrozoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelrozoMathFormulaCreatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultimediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MediaPlayerSelrozoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArrestaToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.Arresta = New System.Windows.Forms.ToolStripMenuItem()
        Me.orariolbl = New System.Windows.Forms.ToolStripLabel()
        Me.sep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BrowserSelrozo = New System.Windows.Forms.Button()
        Me.Username = New System.Windows.Forms.Label()
        Me.INTERNET = New System.Windows.Forms.Button()
        Me.orariotimer = New System.Windows.Forms.Timer(Me.components)
        Me.barramenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'barramenu
        '
        Me.barramenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.barramenu.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barramenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.startbott, Me.orariolbl, Me.sep1})
        Me.barramenu.Location = New System.Drawing.Point(0, 0)
        Me.barramenu.Name = "barramenu"
        Me.barramenu.Size = New System.Drawing.Size(820, 25)
        Me.barramenu.TabIndex = 0
        Me.barramenu.Text = "Barra"
        '
        'startbott
        '
        Me.startbott.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.startbott.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OfficeToolStripMenuItem, Me.MultimediaToolStripMenuItem, Me.ArrestaToolStripMenuItem, Me.Arresta})
        Me.startbott.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.startbott.Image = My.Resources.Resources.StartOrb_Default
        Me.startbott.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.startbott.Name = "startbott"
        Me.startbott.Size = New System.Drawing.Size(69, 22)
        Me.startbott.Text = "Start"
        '
        'OfficeToolStripMenuItem
        '
        Me.OfficeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NotepadSelrozoToolStripMenuItem, Me.SelrozoMathFormulaCreatorToolStripMenuItem})
        Me.OfficeToolStripMenuItem.Name = "OfficeToolStripMenuItem"
        Me.OfficeToolStripMenuItem.Size = New System.Drawing.Size(147, 24)
        Me.OfficeToolStripMenuItem.Text = "Office"
        '
        'NotepadSelrozoToolStripMenuItem
        '
        Me.NotepadSelrozoToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotepadSelrozoToolStripMenuItem.Image = My.Resources.Resources.Notepad
        Me.NotepadSelrozoToolStripMenuItem.Name = "NotepadSelrozoToolStripMenuItem"
        Me.NotepadSelrozoToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.NotepadSelrozoToolStripMenuItem.Text = "Notepad Selrozo"
        '
        'SelrozoMathFormulaCreatorToolStripMenuItem
        '
        Me.SelrozoMathFormulaCreatorToolStripMenuItem.Image = My.Resources.Resources.LogoGoogleDeveloperPiccolo
        Me.SelrozoMathFormulaCreatorToolStripMenuItem.Name = "SelrozoMathFormulaCreatorToolStripMenuItem"
        Me.SelrozoMathFormulaCreatorToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.SelrozoMathFormulaCreatorToolStripMenuItem.Text = "Selrozo Math Formula Creator"
        '
        'MultimediaToolStripMenuItem
        '
        Me.MultimediaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MediaPlayerSelrozoToolStripMenuItem})
        Me.MultimediaToolStripMenuItem.Name = "MultimediaToolStripMenuItem"
        Me.MultimediaToolStripMenuItem.Size = New System.Drawing.Size(147, 24)
        Me.MultimediaToolStripMenuItem.Text = "Multimedia"
        '
        'MediaPlayerSelrozoToolStripMenuItem
        '
        Me.MediaPlayerSelrozoToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MediaPlayerSelrozoToolStripMenuItem.Image = My.Resources.Resources.MediaPlayer
        Me.MediaPlayerSelrozoToolStripMenuItem.Name = "MediaPlayerSelrozoToolStripMenuItem"
        Me.MediaPlayerSelrozoToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.MediaPlayerSelrozoToolStripMenuItem.Text = "Media Player Selrozo"
        '
        'ArrestaToolStripMenuItem
        '
        Me.ArrestaToolStripMenuItem.Name = "ArrestaToolStripMenuItem"
        Me.ArrestaToolStripMenuItem.Size = New System.Drawing.Size(144, 6)
        '
        'Arresta
        '
        Me.Arresta.BackColor = System.Drawing.Color.Red
        Me.Arresta.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Arresta.ForeColor = System.Drawing.Color.White
        Me.Arresta.Image = My.Resources.Resources.Spegni
        Me.Arresta.Name = "Arresta"
        Me.Arresta.Size = New System.Drawing.Size(147, 24)
        Me.Arresta.Text = "Arresta"
        '
        'orariolbl
        '
        Me.orariolbl.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.orariolbl.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.orariolbl.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.orariolbl.Name = "orariolbl"
        Me.orariolbl.Size = New System.Drawing.Size(47, 22)
        Me.orariolbl.Text = "Orario"
        '
        'sep1
        '
        Me.sep1.Name = "sep1"
        Me.sep1.Size = New System.Drawing.Size(6, 25)
        '
        'BrowserSelrozo
        '
        Me.BrowserSelrozo.BackColor = System.Drawing.Color.Transparent
        Me.BrowserSelrozo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BrowserSelrozo.FlatAppearance.BorderSize = 0
        Me.BrowserSelrozo.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.BrowserSelrozo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BrowserSelrozo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BrowserSelrozo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrowserSelrozo.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowserSelrozo.Location = New System.Drawing.Point(25, 28)
        Me.BrowserSelrozo.Name = "BrowserSelrozo"
        Me.BrowserSelrozo.Size = New System.Drawing.Size(609, 78)
        Me.BrowserSelrozo.TabIndex = 1
        Me.BrowserSelrozo.UseVisualStyleBackColor = False
        '
        'Username
        '
        Me.Username.AutoSize = True
        Me.Username.BackColor = System.Drawing.Color.Yellow
        Me.Username.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Username.Location = New System.Drawing.Point(40, 121)
        Me.Username.Name = "Username"
        Me.Username.Size = New System.Drawing.Size(111, 18)
        Me.Username.TabIndex = 2
        Me.Username.Text = "Sei: <Username>"
        '
        'INTERNET
        '
        Me.INTERNET.BackColor = System.Drawing.Color.Transparent
        Me.INTERNET.FlatAppearance.BorderSize = 0
        Me.INTERNET.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.INTERNET.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.INTERNET.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.INTERNET.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.INTERNET.Image = My.Resources.Resources.LANDisponibile
        Me.INTERNET.Location = New System.Drawing.Point(0, 410)
        Me.INTERNET.Name = "INTERNET"
        Me.INTERNET.Size = New System.Drawing.Size(48, 52)
        Me.INTERNET.TabIndex = 3
        Me.INTERNET.UseVisualStyleBackColor = False
        '
        'orariotimer
        '
        Me.orariotimer.Enabled = True
        Me.orariotimer.Interval = 1000
        '
        'avvio_ita
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.LogoGrande
        Me.ClientSize = New System.Drawing.Size(820, 461)
        Me.Controls.Add(Me.INTERNET)
        Me.Controls.Add(Me.Username)
        Me.Controls.Add(Me.BrowserSelrozo)
        Me.Controls.Add(Me.barramenu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "avvio_ita"
        Me.Text = "Browser Selrozo >>> Start"
        Me.barramenu.ResumeLayout(False)
        Me.barramenu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents barramenu As System.Windows.Forms.ToolStrip
    Friend WithEvents startbott As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ArrestaToolStripMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Arresta As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents orariolbl As System.Windows.Forms.ToolStripLabel
    Friend WithEvents sep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BrowserSelrozo As System.Windows.Forms.Button
    Friend WithEvents Username As System.Windows.Forms.Label
    Friend WithEvents OfficeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotepadSelrozoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultimediaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MediaPlayerSelrozoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelrozoMathFormulaCreatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents INTERNET As System.Windows.Forms.Button
    Friend WithEvents orariotimer As System.Windows.Forms.Timer

End Class
