<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class finish_en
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
        Me.titlecontainer = New System.Windows.Forms.SplitContainer()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.immbox = New System.Windows.Forms.PictureBox()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.savetext = New System.Windows.Forms.TextBox()
        Me.bottfine = New System.Windows.Forms.Button()
        CType(Me.titlecontainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.titlecontainer.Panel1.SuspendLayout()
        Me.titlecontainer.Panel2.SuspendLayout()
        Me.titlecontainer.SuspendLayout()
        CType(Me.immbox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'titlecontainer
        '
        Me.titlecontainer.BackColor = System.Drawing.Color.White
        Me.titlecontainer.Location = New System.Drawing.Point(0, 1)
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
        Me.titlecontainer.TabIndex = 0
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.Location = New System.Drawing.Point(24, 34)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(296, 19)
        Me.lbl1.TabIndex = 0
        Me.lbl1.Text = "Download complete"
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
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.Location = New System.Drawing.Point(25, 103)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(416, 18)
        Me.lbl2.TabIndex = 1
        Me.lbl2.Text = "The setup of ""Browser Selrozo 1.0.3.2"" was downloaded to:"
        '
        'savetext
        '
        Me.savetext.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.savetext.Location = New System.Drawing.Point(12, 172)
        Me.savetext.Name = "savetext"
        Me.savetext.ReadOnly = True
        Me.savetext.Size = New System.Drawing.Size(524, 31)
        Me.savetext.TabIndex = 2
        '
        'bottfine
        '
        Me.bottfine.Location = New System.Drawing.Point(461, 235)
        Me.bottfine.Name = "bottfine"
        Me.bottfine.Size = New System.Drawing.Size(75, 23)
        Me.bottfine.TabIndex = 3
        Me.bottfine.Text = "Finish"
        Me.bottfine.UseVisualStyleBackColor = True
        '
        'finish_en
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(556, 266)
        Me.Controls.Add(Me.bottfine)
        Me.Controls.Add(Me.savetext)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.titlecontainer)
        Me.Name = "finish_en"
        Me.ShowIcon = False
        Me.Text = "Browser Selrozo 1.0.3.2 downloaded"
        Me.titlecontainer.Panel1.ResumeLayout(False)
        Me.titlecontainer.Panel1.PerformLayout()
        Me.titlecontainer.Panel2.ResumeLayout(False)
        CType(Me.titlecontainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.titlecontainer.ResumeLayout(False)
        CType(Me.immbox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents titlecontainer As System.Windows.Forms.SplitContainer
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents immbox As System.Windows.Forms.PictureBox
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents savetext As System.Windows.Forms.TextBox
    Friend WithEvents bottfine As System.Windows.Forms.Button
End Class
