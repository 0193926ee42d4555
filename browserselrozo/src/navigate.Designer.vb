<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Navigate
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
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.lblInfoUrl = New System.Windows.Forms.Label()
        Me.txtUrl = New System.Windows.Forms.TextBox()
        Me.cronbott = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(419, 54)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(56, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Close"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(15, 54)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(43, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'lblInfoUrl
        '
        Me.lblInfoUrl.AutoSize = True
        Me.lblInfoUrl.Location = New System.Drawing.Point(48, 9)
        Me.lblInfoUrl.Name = "lblInfoUrl"
        Me.lblInfoUrl.Size = New System.Drawing.Size(399, 13)
        Me.lblInfoUrl.TabIndex = 1
        Me.lblInfoUrl.Text = "Enter here the web site and your browser will go directly. (NO QUERY RESEARCH)"
        '
        'txtUrl
        '
        Me.txtUrl.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtUrl.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.AllUrl
        Me.txtUrl.Location = New System.Drawing.Point(15, 28)
        Me.txtUrl.Name = "txtUrl"
        Me.txtUrl.Size = New System.Drawing.Size(460, 20)
        Me.txtUrl.TabIndex = 2
        '
        'cronbott
        '
        Me.cronbott.Location = New System.Drawing.Point(183, 54)
        Me.cronbott.Name = "cronbott"
        Me.cronbott.Size = New System.Drawing.Size(109, 23)
        Me.cronbott.TabIndex = 2
        Me.cronbott.Text = "Web Timeline"
        Me.cronbott.UseVisualStyleBackColor = True
        '
        'Navigate
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(487, 85)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.txtUrl)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.lblInfoUrl)
        Me.Controls.Add(Me.cronbott)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Navigate"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Apri Web"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents lblInfoUrl As System.Windows.Forms.Label
    Friend WithEvents txtUrl As System.Windows.Forms.TextBox
    Friend WithEvents cronbott As System.Windows.Forms.Button

End Class
