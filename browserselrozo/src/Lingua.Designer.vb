<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Lingua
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Italiano = New System.Windows.Forms.PictureBox()
        Me.English = New System.Windows.Forms.PictureBox()
        Me.logo = New System.Windows.Forms.PictureBox()
        CType(Me.Italiano, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(357, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(255, 78)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Scegli una lingua." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Select a language."
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(255, 330)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(482, 50)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Close" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Chiudi"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Italiano
        '
        Me.Italiano.Image = Global.browserselrozo.My.Resources.Resources.BandieraItaliana
        Me.Italiano.Location = New System.Drawing.Point(533, 146)
        Me.Italiano.Name = "Italiano"
        Me.Italiano.Size = New System.Drawing.Size(204, 120)
        Me.Italiano.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Italiano.TabIndex = 3
        Me.Italiano.TabStop = False
        '
        'English
        '
        Me.English.Image = Global.browserselrozo.My.Resources.Resources.BandieraInglese
        Me.English.Location = New System.Drawing.Point(255, 146)
        Me.English.Name = "English"
        Me.English.Size = New System.Drawing.Size(198, 120)
        Me.English.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.English.TabIndex = 2
        Me.English.TabStop = False
        '
        'logo
        '
        Me.logo.Image = Global.browserselrozo.My.Resources.Resources.LogoGrande
        Me.logo.Location = New System.Drawing.Point(0, -1)
        Me.logo.Margin = New System.Windows.Forms.Padding(4)
        Me.logo.Name = "logo"
        Me.logo.Size = New System.Drawing.Size(248, 423)
        Me.logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.logo.TabIndex = 0
        Me.logo.TabStop = False
        '
        'Lingua
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(749, 422)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Italiano)
        Me.Controls.Add(Me.English)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.logo)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Lingua"
        Me.Text = "Update Service of Browser Selrozo"
        CType(Me.Italiano, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents logo As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents English As System.Windows.Forms.PictureBox
    Friend WithEvents Italiano As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
