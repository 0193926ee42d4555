<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class timedown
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ordercd = New System.Windows.Forms.Button()
        Me.boximg = New System.Windows.Forms.PictureBox()
        CType(Me.boximg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(114, 384)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(248, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "I thank Intel for the tool to calculate download time."
        '
        'ordercd
        '
        Me.ordercd.Location = New System.Drawing.Point(12, 410)
        Me.ordercd.Name = "ordercd"
        Me.ordercd.Size = New System.Drawing.Size(469, 32)
        Me.ordercd.TabIndex = 2
        Me.ordercd.Text = "Order a CD (if you have 28.8, 33.3, 56.6 or ISDN connection)"
        Me.ordercd.UseVisualStyleBackColor = True
        '
        'boximg
        '
        Me.boximg.Image = My.Resources.Resources.TimeDownload_1032
        Me.boximg.Location = New System.Drawing.Point(0, 0)
        Me.boximg.Name = "boximg"
        Me.boximg.Size = New System.Drawing.Size(496, 381)
        Me.boximg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.boximg.TabIndex = 0
        Me.boximg.TabStop = False
        '
        'timedown
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(498, 454)
        Me.Controls.Add(Me.ordercd)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.boximg)
        Me.Name = "timedown"
        Me.ShowIcon = False
        Me.Text = "Download Time"
        CType(Me.boximg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents boximg As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ordercd As System.Windows.Forms.Button
End Class
