<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mediaplayerselrozo_ita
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mediaplayerselrozo_ita))
        Me.control_mediaplayer = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txturl = New System.Windows.Forms.TextBox()
        Me.openbott = New System.Windows.Forms.Button()
        Me.lblcont3 = New System.Windows.Forms.Button()
        Me.CloseBott = New System.Windows.Forms.Button()
        Me.opencontrol = New System.Windows.Forms.OpenFileDialog()
        Me.FullBott_APRI = New System.Windows.Forms.Button()
        CType(Me.control_mediaplayer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'control_mediaplayer
        '
        Me.control_mediaplayer.Enabled = True
        Me.control_mediaplayer.Location = New System.Drawing.Point(16, 104)
        Me.control_mediaplayer.Margin = New System.Windows.Forms.Padding(4)
        Me.control_mediaplayer.Name = "control_mediaplayer"
        Me.control_mediaplayer.OcxState = CType(resources.GetObject("control_mediaplayer.OcxState"), System.Windows.Forms.AxHost.State)
        Me.control_mediaplayer.Size = New System.Drawing.Size(823, 446)
        Me.control_mediaplayer.TabIndex = 0
        Me.control_mediaplayer.UseWaitCursor = True
        Me.control_mediaplayer.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 21)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "URL : "
        '
        'txturl
        '
        Me.txturl.Location = New System.Drawing.Point(75, 17)
        Me.txturl.Margin = New System.Windows.Forms.Padding(4)
        Me.txturl.Name = "txturl"
        Me.txturl.Size = New System.Drawing.Size(764, 26)
        Me.txturl.TabIndex = 2
        '
        'openbott
        '
        Me.openbott.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.openbott.FlatAppearance.BorderSize = 0
        Me.openbott.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.openbott.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.openbott.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.openbott.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.openbott.Location = New System.Drawing.Point(16, 53)
        Me.openbott.Margin = New System.Windows.Forms.Padding(4)
        Me.openbott.Name = "openbott"
        Me.openbott.Size = New System.Drawing.Size(100, 32)
        Me.openbott.TabIndex = 3
        Me.openbott.Text = "..."
        Me.openbott.UseVisualStyleBackColor = False
        '
        'lblcont3
        '
        Me.lblcont3.BackColor = System.Drawing.Color.Red
        Me.lblcont3.FlatAppearance.BorderSize = 0
        Me.lblcont3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.lblcont3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.lblcont3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.lblcont3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblcont3.ForeColor = System.Drawing.Color.White
        Me.lblcont3.Location = New System.Drawing.Point(740, 53)
        Me.lblcont3.Margin = New System.Windows.Forms.Padding(4)
        Me.lblcont3.Name = "lblcont3"
        Me.lblcont3.Size = New System.Drawing.Size(100, 32)
        Me.lblcont3.TabIndex = 4
        Me.lblcont3.Text = "Play"
        Me.lblcont3.UseVisualStyleBackColor = False
        '
        'CloseBott
        '
        Me.CloseBott.BackColor = System.Drawing.Color.Transparent
        Me.CloseBott.FlatAppearance.BorderSize = 0
        Me.CloseBott.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.CloseBott.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.CloseBott.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.CloseBott.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseBott.Image = My.Resources.Resources.Chiudi
        Me.CloseBott.Location = New System.Drawing.Point(516, 53)
        Me.CloseBott.Margin = New System.Windows.Forms.Padding(4)
        Me.CloseBott.Name = "CloseBott"
        Me.CloseBott.Size = New System.Drawing.Size(100, 32)
        Me.CloseBott.TabIndex = 5
        Me.CloseBott.UseVisualStyleBackColor = False
        '
        'opencontrol
        '
        Me.opencontrol.Filter = "Audio File|*.mp3|Video File|*.avi|Playlist|*.m3u|All Files|*.*"
        Me.opencontrol.InitialDirectory = "C:\"
        Me.opencontrol.Title = "Open File"
        '
        'FullBott_APRI
        '
        Me.FullBott_APRI.BackColor = System.Drawing.Color.White
        Me.FullBott_APRI.FlatAppearance.BorderSize = 0
        Me.FullBott_APRI.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.FullBott_APRI.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.FullBott_APRI.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.FullBott_APRI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FullBott_APRI.ForeColor = System.Drawing.Color.Black
        Me.FullBott_APRI.Location = New System.Drawing.Point(231, 53)
        Me.FullBott_APRI.Margin = New System.Windows.Forms.Padding(4)
        Me.FullBott_APRI.Name = "FullBott_APRI"
        Me.FullBott_APRI.Size = New System.Drawing.Size(128, 32)
        Me.FullBott_APRI.TabIndex = 7
        Me.FullBott_APRI.Text = "A tutto schermo"
        Me.FullBott_APRI.UseVisualStyleBackColor = False
        '
        'mediaplayerselrozo_ita
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(856, 563)
        Me.Controls.Add(Me.FullBott_APRI)
        Me.Controls.Add(Me.CloseBott)
        Me.Controls.Add(Me.lblcont3)
        Me.Controls.Add(Me.openbott)
        Me.Controls.Add(Me.txturl)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.control_mediaplayer)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "mediaplayerselrozo_ita"
        Me.ShowIcon = False
        Me.Text = "Media Player Selrozo"
        CType(Me.control_mediaplayer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents control_mediaplayer As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txturl As System.Windows.Forms.TextBox
    Friend WithEvents openbott As System.Windows.Forms.Button
    Friend WithEvents lblcont3 As System.Windows.Forms.Button
    Friend WithEvents CloseBott As System.Windows.Forms.Button
    Friend WithEvents opencontrol As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FullBott_APRI As System.Windows.Forms.Button
End Class
