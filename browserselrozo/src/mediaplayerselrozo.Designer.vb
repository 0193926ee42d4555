<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mediaplayerselrozo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mediaplayerselrozo))
        Me.control_mediaplayer = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txturl = New System.Windows.Forms.TextBox()
        Me.openbott = New System.Windows.Forms.Button()
        Me.lblcont3 = New System.Windows.Forms.Button()
        Me.CloseBott = New System.Windows.Forms.Button()
        Me.opencontrol = New System.Windows.Forms.OpenFileDialog()
        Me.FullBott_APRI = New System.Windows.Forms.Button()
        Me.lblcont4 = New System.Windows.Forms.Label()
        Me.lblcont1 = New System.Windows.Forms.Label()
        Me.lblcont2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.control_mediaplayer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'control_mediaplayer
        '
        Me.control_mediaplayer.Enabled = True
        Me.control_mediaplayer.Location = New System.Drawing.Point(12, 67)
        Me.control_mediaplayer.Name = "control_mediaplayer"
        Me.control_mediaplayer.OcxState = CType(resources.GetObject("control_mediaplayer.OcxState"), System.Windows.Forms.AxHost.State)
        Me.control_mediaplayer.Size = New System.Drawing.Size(618, 334)
        Me.control_mediaplayer.TabIndex = 0
        Me.control_mediaplayer.UseWaitCursor = True
        Me.control_mediaplayer.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "URL : "
        '
        'txturl
        '
        Me.txturl.Location = New System.Drawing.Point(56, 12)
        Me.txturl.Name = "txturl"
        Me.txturl.Size = New System.Drawing.Size(574, 20)
        Me.txturl.TabIndex = 2
        '
        'openbott
        '
        Me.openbott.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.openbott.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.openbott.Location = New System.Drawing.Point(12, 38)
        Me.openbott.Name = "openbott"
        Me.openbott.Size = New System.Drawing.Size(75, 23)
        Me.openbott.TabIndex = 3
        Me.openbott.Text = "..."
        Me.openbott.UseVisualStyleBackColor = False
        '
        'lblcont3
        '
        Me.lblcont3.BackColor = System.Drawing.Color.Red
        Me.lblcont3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblcont3.ForeColor = System.Drawing.Color.White
        Me.lblcont3.Location = New System.Drawing.Point(555, 38)
        Me.lblcont3.Name = "lblcont3"
        Me.lblcont3.Size = New System.Drawing.Size(75, 23)
        Me.lblcont3.TabIndex = 4
        Me.lblcont3.Text = "Play"
        Me.lblcont3.UseVisualStyleBackColor = False
        '
        'CloseBott
        '
        Me.CloseBott.BackColor = System.Drawing.Color.Black
        Me.CloseBott.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseBott.ForeColor = System.Drawing.Color.White
        Me.CloseBott.Location = New System.Drawing.Point(387, 38)
        Me.CloseBott.Name = "CloseBott"
        Me.CloseBott.Size = New System.Drawing.Size(75, 23)
        Me.CloseBott.TabIndex = 5
        Me.CloseBott.Text = "Close"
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
        Me.FullBott_APRI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FullBott_APRI.ForeColor = System.Drawing.Color.Black
        Me.FullBott_APRI.Location = New System.Drawing.Point(179, 38)
        Me.FullBott_APRI.Name = "FullBott_APRI"
        Me.FullBott_APRI.Size = New System.Drawing.Size(75, 23)
        Me.FullBott_APRI.TabIndex = 7
        Me.FullBott_APRI.Text = "Full Screen"
        Me.FullBott_APRI.UseVisualStyleBackColor = False
        '
        'lblcont4
        '
        Me.lblcont4.AutoSize = True
        Me.lblcont4.Location = New System.Drawing.Point(591, 415)
        Me.lblcont4.Name = "lblcont4"
        Me.lblcont4.Size = New System.Drawing.Size(24, 13)
        Me.lblcont4.TabIndex = 8
        Me.lblcont4.Text = "rtsp"
        '
        'lblcont1
        '
        Me.lblcont1.AutoSize = True
        Me.lblcont1.Location = New System.Drawing.Point(9, 417)
        Me.lblcont1.Name = "lblcont1"
        Me.lblcont1.Size = New System.Drawing.Size(25, 13)
        Me.lblcont1.TabIndex = 9
        Me.lblcont1.Text = "http"
        '
        'lblcont2
        '
        Me.lblcont2.AutoSize = True
        Me.lblcont2.Location = New System.Drawing.Point(176, 417)
        Me.lblcont2.Name = "lblcont2"
        Me.lblcont2.Size = New System.Drawing.Size(19, 13)
        Me.lblcont2.TabIndex = 10
        Me.lblcont2.Text = "rtp"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(384, 417)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "mms"
        '
        'mediaplayerselrozo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(642, 437)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblcont4)
        Me.Controls.Add(Me.lblcont1)
        Me.Controls.Add(Me.lblcont2)
        Me.Controls.Add(Me.FullBott_APRI)
        Me.Controls.Add(Me.CloseBott)
        Me.Controls.Add(Me.lblcont3)
        Me.Controls.Add(Me.openbott)
        Me.Controls.Add(Me.txturl)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.control_mediaplayer)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "mediaplayerselrozo"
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
    Friend WithEvents lblcont4 As System.Windows.Forms.Label
    Friend WithEvents lblcont1 As System.Windows.Forms.Label
    Friend WithEvents lblcont2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
