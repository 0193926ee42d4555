<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class licbrgall_en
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
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.titlecontainer = New System.Windows.Forms.SplitContainer()
        Me.immbox = New System.Windows.Forms.PictureBox()
        Me.lictext = New System.Windows.Forms.TextBox()
        Me.accliccheck = New System.Windows.Forms.RadioButton()
        Me.rifliccheck = New System.Windows.Forms.RadioButton()
        Me.bottsc3 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.titlecontainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.titlecontainer.Panel1.SuspendLayout()
        Me.titlecontainer.Panel2.SuspendLayout()
        Me.titlecontainer.SuspendLayout()
        CType(Me.immbox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.Location = New System.Drawing.Point(62, 34)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(198, 19)
        Me.lbl1.TabIndex = 0
        Me.lbl1.Text = "Browser Selrozo License"
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Location = New System.Drawing.Point(201, 112)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(91, 13)
        Me.lbl2.TabIndex = 1
        Me.lbl2.Text = "Read this license."
        '
        'titlecontainer
        '
        Me.titlecontainer.BackColor = System.Drawing.Color.White
        Me.titlecontainer.Location = New System.Drawing.Point(1, 0)
        Me.titlecontainer.Name = "titlecontainer"
        '
        'titlecontainer.Panel1
        '
        Me.titlecontainer.Panel1.Controls.Add(Me.lbl1)
        '
        'titlecontainer.Panel2
        '
        Me.titlecontainer.Panel2.Controls.Add(Me.immbox)
        Me.titlecontainer.Size = New System.Drawing.Size(554, 84)
        Me.titlecontainer.SplitterDistance = 340
        Me.titlecontainer.TabIndex = 2
        '
        'immbox
        '
        Me.immbox.Image = My.Resources.Resources.BrowserSelrozo
        Me.immbox.Location = New System.Drawing.Point(3, 0)
        Me.immbox.Name = "immbox"
        Me.immbox.Size = New System.Drawing.Size(207, 81)
        Me.immbox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.immbox.TabIndex = 0
        Me.immbox.TabStop = False
        '
        'lictext
        '
        Me.lictext.Location = New System.Drawing.Point(13, 147)
        Me.lictext.Multiline = True
        Me.lictext.Name = "lictext"
        Me.lictext.ReadOnly = True
        Me.lictext.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.lictext.Size = New System.Drawing.Size(531, 53)
        Me.lictext.TabIndex = 3
        Me.lictext.Text = "This downloader downloads the setup program for the Browser Selrozo 1.0.3.2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This setup was created " & _
    "with Visual Basic 2010 by Luca Bianchi."
        '
        'accliccheck
        '
        Me.accliccheck.AutoSize = True
        Me.accliccheck.Location = New System.Drawing.Point(3, 3)
        Me.accliccheck.Name = "accliccheck"
        Me.accliccheck.Size = New System.Drawing.Size(122, 17)
        Me.accliccheck.TabIndex = 4
        Me.accliccheck.TabStop = True
        Me.accliccheck.Text = "I accept this license."
        Me.accliccheck.UseVisualStyleBackColor = True
        '
        'rifliccheck
        '
        Me.rifliccheck.AutoSize = True
        Me.rifliccheck.Location = New System.Drawing.Point(3, 28)
        Me.rifliccheck.Name = "rifliccheck"
        Me.rifliccheck.Size = New System.Drawing.Size(115, 17)
        Me.rifliccheck.TabIndex = 5
        Me.rifliccheck.TabStop = True
        Me.rifliccheck.Text = "I reject this license."
        Me.rifliccheck.UseVisualStyleBackColor = True
        '
        'bottsc3
        '
        Me.bottsc3.Enabled = False
        Me.bottsc3.Location = New System.Drawing.Point(480, 102)
        Me.bottsc3.Name = "bottsc3"
        Me.bottsc3.Size = New System.Drawing.Size(75, 23)
        Me.bottsc3.TabIndex = 6
        Me.bottsc3.Text = "Next>>>"
        Me.bottsc3.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.accliccheck, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.rifliccheck, 0, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(321, 90)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(135, 51)
        Me.TableLayoutPanel1.TabIndex = 7
        '
        'licbrgall_en
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(556, 209)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.bottsc3)
        Me.Controls.Add(Me.lictext)
        Me.Controls.Add(Me.titlecontainer)
        Me.Controls.Add(Me.lbl2)
        Me.Name = "licbrgall_en"
        Me.ShowIcon = False
        Me.Text = "Browser Selrozo License"
        Me.titlecontainer.Panel1.ResumeLayout(False)
        Me.titlecontainer.Panel1.PerformLayout()
        Me.titlecontainer.Panel2.ResumeLayout(False)
        CType(Me.titlecontainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.titlecontainer.ResumeLayout(False)
        CType(Me.immbox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents titlecontainer As System.Windows.Forms.SplitContainer
    Friend WithEvents immbox As System.Windows.Forms.PictureBox
    Friend WithEvents lictext As System.Windows.Forms.TextBox
    Friend WithEvents accliccheck As System.Windows.Forms.RadioButton
    Friend WithEvents rifliccheck As System.Windows.Forms.RadioButton
    Friend WithEvents bottsc3 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
End Class
