<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class valbugmenot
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
        Me.entrabott = New System.Windows.Forms.Button()
        Me.regbottbug = New System.Windows.Forms.Button()
        Me.bugmenot_un = New System.Windows.Forms.MaskedTextBox()
        Me.bugmenot_pw = New System.Windows.Forms.MaskedTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'entrabott
        '
        Me.entrabott.Location = New System.Drawing.Point(12, 12)
        Me.entrabott.Name = "entrabott"
        Me.entrabott.Size = New System.Drawing.Size(75, 23)
        Me.entrabott.TabIndex = 0
        Me.entrabott.Text = "Entra"
        Me.entrabott.UseVisualStyleBackColor = True
        '
        'regbottbug
        '
        Me.regbottbug.Location = New System.Drawing.Point(13, 40)
        Me.regbottbug.Name = "regbottbug"
        Me.regbottbug.Size = New System.Drawing.Size(75, 23)
        Me.regbottbug.TabIndex = 1
        Me.regbottbug.Text = "Registrati"
        Me.regbottbug.UseVisualStyleBackColor = True
        '
        'bugmenot_un
        '
        Me.bugmenot_un.Location = New System.Drawing.Point(164, 12)
        Me.bugmenot_un.Mask = "00:00/FREEPW"
        Me.bugmenot_un.Name = "bugmenot_un"
        Me.bugmenot_un.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.bugmenot_un.Size = New System.Drawing.Size(93, 20)
        Me.bugmenot_un.TabIndex = 2
        '
        'bugmenot_pw
        '
        Me.bugmenot_pw.Location = New System.Drawing.Point(164, 42)
        Me.bugmenot_pw.Mask = "UT=000\.000\.000\.000"
        Me.bugmenot_pw.Name = "bugmenot_pw"
        Me.bugmenot_pw.Size = New System.Drawing.Size(93, 20)
        Me.bugmenot_pw.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(107, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Username"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(105, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Password"
        '
        'valbugmenot
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(265, 75)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.bugmenot_pw)
        Me.Controls.Add(Me.bugmenot_un)
        Me.Controls.Add(Me.regbottbug)
        Me.Controls.Add(Me.entrabott)
        Me.Name = "valbugmenot"
        Me.Text = "User Validation"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents entrabott As System.Windows.Forms.Button
    Friend WithEvents regbottbug As System.Windows.Forms.Button
    Friend WithEvents bugmenot_un As System.Windows.Forms.MaskedTextBox
    Friend WithEvents bugmenot_pw As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
