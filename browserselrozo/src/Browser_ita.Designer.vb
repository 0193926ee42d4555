<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Browser_ita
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
    'Non modificarla con l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.int_browser = New System.Windows.Forms.WebBrowser()
        Me.accessobarra = New System.Windows.Forms.Button()
        Me.barra = New System.Windows.Forms.StatusStrip()
        Me.caricamentobar = New System.Windows.Forms.ToolStripProgressBar()
        Me.indietro = New System.Windows.Forms.ToolStripSplitButton()
        Me.avanti = New System.Windows.Forms.ToolStripSplitButton()
        Me.annulla = New System.Windows.Forms.ToolStripSplitButton()
        Me.ricarica = New System.Windows.Forms.ToolStripSplitButton()
        Me.urlga = New System.Windows.Forms.ToolStripSplitButton()
        Me.qrcodeaccesso = New System.Windows.Forms.ToolStripSplitButton()
        Me.save = New System.Windows.Forms.ToolStripSplitButton()
        Me.print = New System.Windows.Forms.ToolStripSplitButton()
        Me.proprieta = New System.Windows.Forms.ToolStripSplitButton()
        Me.txturl = New System.Windows.Forms.TextBox()
        Me.chiudibott = New System.Windows.Forms.Button()
        Me.urlgo = New System.Windows.Forms.Button()
        Me.barra.SuspendLayout()
        Me.SuspendLayout()
        '
        'int_browser
        '
        Me.int_browser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.int_browser.Location = New System.Drawing.Point(0, 0)
        Me.int_browser.Margin = New System.Windows.Forms.Padding(4)
        Me.int_browser.MinimumSize = New System.Drawing.Size(27, 28)
        Me.int_browser.Name = "int_browser"
        Me.int_browser.ScriptErrorsSuppressed = True
        Me.int_browser.Size = New System.Drawing.Size(1305, 874)
        Me.int_browser.TabIndex = 0
        Me.int_browser.Url = New System.Uri("http://start.example/interno", System.UriKind.Absolute)
        Me.int_browser.WebBrowserShortcutsEnabled = False
        '
        'accessobarra
        '
        Me.accessobarra.BackColor = System.Drawing.Color.White
        Me.accessobarra.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.accessobarra.Dock = System.Windows.Forms.DockStyle.Left
        Me.accessobarra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.accessobarra.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.accessobarra.Location = New System.Drawing.Point(0, 0)
        Me.accessobarra.Margin = New System.Windows.Forms.Padding(4)
        Me.accessobarra.Name = "accessobarra"
        Me.accessobarra.Size = New System.Drawing.Size(31, 874)
        Me.accessobarra.TabIndex = 1
        Me.accessobarra.Text = "&>"
        Me.accessobarra.UseVisualStyleBackColor = False
        '
        'barra
        '
        Me.barra.BackColor = System.Drawing.Color.White
        Me.barra.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.barra.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.caricamentobar, Me.indietro, Me.avanti, Me.annulla, Me.ricarica, Me.urlga, Me.qrcodeaccesso, Me.save, Me.print, Me.proprieta})
        Me.barra.Location = New System.Drawing.Point(31, 844)
        Me.barra.Name = "barra"
        Me.barra.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.barra.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.barra.Size = New System.Drawing.Size(1274, 30)
        Me.barra.TabIndex = 2
        Me.barra.Text = "StatusStrip1"
        Me.barra.Visible = False
        '
        'caricamentobar
        '
        Me.caricamentobar.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.caricamentobar.ForeColor = System.Drawing.Color.Red
        Me.caricamentobar.Name = "caricamentobar"
        Me.caricamentobar.Size = New System.Drawing.Size(133, 24)
        Me.caricamentobar.Step = 1
        '
        'indietro
        '
        Me.indietro.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.indietro.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indietro.Image = My.Resources.Resources.Indietro
        Me.indietro.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.indietro.Name = "indietro"
        Me.indietro.Size = New System.Drawing.Size(32, 28)
        '
        'avanti
        '
        Me.avanti.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.avanti.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.avanti.Image = My.Resources.Resources.Avanti
        Me.avanti.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.avanti.Name = "avanti"
        Me.avanti.Size = New System.Drawing.Size(32, 28)
        '
        'annulla
        '
        Me.annulla.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.annulla.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.annulla.Image = My.Resources.Resources.Annulla
        Me.annulla.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.annulla.Name = "annulla"
        Me.annulla.Size = New System.Drawing.Size(32, 28)
        '
        'ricarica
        '
        Me.ricarica.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ricarica.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricarica.Image = My.Resources.Resources.Aggiorna
        Me.ricarica.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ricarica.Name = "ricarica"
        Me.ricarica.Size = New System.Drawing.Size(32, 28)
        '
        'urlga
        '
        Me.urlga.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.urlga.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.urlga.Image = My.Resources.Resources.URLShortener
        Me.urlga.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.urlga.Name = "urlga"
        Me.urlga.Size = New System.Drawing.Size(32, 28)
        '
        'qrcodeaccesso
        '
        Me.qrcodeaccesso.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.qrcodeaccesso.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qrcodeaccesso.Image = My.Resources.Resources.QRCode
        Me.qrcodeaccesso.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.qrcodeaccesso.Name = "qrcodeaccesso"
        Me.qrcodeaccesso.Size = New System.Drawing.Size(32, 28)
        '
        'save
        '
        Me.save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.save.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.save.Image = My.Resources.Resources.Salva
        Me.save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.save.Name = "save"
        Me.save.Size = New System.Drawing.Size(32, 28)
        '
        'print
        '
        Me.print.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.print.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.print.Image = My.Resources.Resources.Stampa
        Me.print.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.print.Name = "print"
        Me.print.Size = New System.Drawing.Size(32, 28)
        '
        'proprieta
        '
        Me.proprieta.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.proprieta.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.proprieta.Image = My.Resources.Resources.Info
        Me.proprieta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.proprieta.Name = "proprieta"
        Me.proprieta.Size = New System.Drawing.Size(32, 28)
        '
        'txturl
        '
        Me.txturl.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txturl.Location = New System.Drawing.Point(599, 18)
        Me.txturl.Margin = New System.Windows.Forms.Padding(4)
        Me.txturl.Name = "txturl"
        Me.txturl.Size = New System.Drawing.Size(608, 26)
        Me.txturl.TabIndex = 3
        Me.txturl.Visible = False
        '
        'chiudibott
        '
        Me.chiudibott.BackColor = System.Drawing.Color.Transparent
        Me.chiudibott.BackgroundImage = My.Resources.Resources.Chiudi
        Me.chiudibott.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.chiudibott.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chiudibott.Location = New System.Drawing.Point(0, -3)
        Me.chiudibott.Margin = New System.Windows.Forms.Padding(4)
        Me.chiudibott.Name = "chiudibott"
        Me.chiudibott.Size = New System.Drawing.Size(48, 47)
        Me.chiudibott.TabIndex = 5
        Me.chiudibott.UseVisualStyleBackColor = False
        '
        'urlgo
        '
        Me.urlgo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.urlgo.BackColor = System.Drawing.Color.Transparent
        Me.urlgo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.urlgo.Image = My.Resources.Resources.OK
        Me.urlgo.Location = New System.Drawing.Point(1215, 8)
        Me.urlgo.Margin = New System.Windows.Forms.Padding(4)
        Me.urlgo.Name = "urlgo"
        Me.urlgo.Size = New System.Drawing.Size(47, 45)
        Me.urlgo.TabIndex = 4
        Me.urlgo.UseVisualStyleBackColor = False
        Me.urlgo.Visible = False
        '
        'Browser_ita
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(1305, 874)
        Me.Controls.Add(Me.chiudibott)
        Me.Controls.Add(Me.urlgo)
        Me.Controls.Add(Me.txturl)
        Me.Controls.Add(Me.barra)
        Me.Controls.Add(Me.accessobarra)
        Me.Controls.Add(Me.int_browser)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpButton = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Browser_ita"
        Me.Text = "Browser"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.barra.ResumeLayout(False)
        Me.barra.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents int_browser As System.Windows.Forms.WebBrowser
    Friend WithEvents accessobarra As System.Windows.Forms.Button
    Friend WithEvents barra As System.Windows.Forms.StatusStrip
    Friend WithEvents caricamentobar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents indietro As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents avanti As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents annulla As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ricarica As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents txturl As System.Windows.Forms.TextBox
    Friend WithEvents urlgo As System.Windows.Forms.Button
    Friend WithEvents urlga As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents qrcodeaccesso As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents chiudibott As System.Windows.Forms.Button
    Friend WithEvents save As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents print As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents proprieta As System.Windows.Forms.ToolStripSplitButton
End Class
