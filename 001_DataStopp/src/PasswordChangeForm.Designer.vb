<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PasswordChangeForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PasswordChangeForm))
        Me.CurrentPasswordLabel = New System.Windows.Forms.Label
        Me.CurrentPasswordBox = New System.Windows.Forms.TextBox
        Me.NewPasswordBox = New System.Windows.Forms.TextBox
        Me.NewPasswordLabel = New System.Windows.Forms.Label
        Me.ConfirmPasswordBox = New System.Windows.Forms.TextBox
        Me.SaveButton = New System.Windows.Forms.Button
        Me.ConfirmPasswordLabel = New System.Windows.Forms.Label
        Me.CancelChangeButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'CurrentPasswordLabel
        '
        Me.CurrentPasswordLabel.AutoSize = True
        Me.CurrentPasswordLabel.BackColor = System.Drawing.Color.Transparent
        Me.CurrentPasswordLabel.Location = New System.Drawing.Point(6, 11)
        Me.CurrentPasswordLabel.Name = "CurrentPasswordLabel"
        Me.CurrentPasswordLabel.Size = New System.Drawing.Size(106, 13)
        Me.CurrentPasswordLabel.TabIndex = 0
        Me.CurrentPasswordLabel.Text = "Altes Passwort:"
        '
        'CurrentPasswordBox
        '
        Me.CurrentPasswordBox.Location = New System.Drawing.Point(118, 8)
        Me.CurrentPasswordBox.Name = "CurrentPasswordBox"
        Me.CurrentPasswordBox.Size = New System.Drawing.Size(143, 20)
        Me.CurrentPasswordBox.TabIndex = 1
        Me.CurrentPasswordBox.UseSystemPasswordChar = True
        '
        'NewPasswordBox
        '
        Me.NewPasswordBox.Location = New System.Drawing.Point(118, 33)
        Me.NewPasswordBox.Name = "NewPasswordBox"
        Me.NewPasswordBox.Size = New System.Drawing.Size(143, 20)
        Me.NewPasswordBox.TabIndex = 3
        Me.NewPasswordBox.UseSystemPasswordChar = True
        '
        'NewPasswordLabel
        '
        Me.NewPasswordLabel.AutoSize = True
        Me.NewPasswordLabel.BackColor = System.Drawing.Color.Transparent
        Me.NewPasswordLabel.Location = New System.Drawing.Point(40, 36)
        Me.NewPasswordLabel.Name = "NewPasswordLabel"
        Me.NewPasswordLabel.Size = New System.Drawing.Size(72, 13)
        Me.NewPasswordLabel.TabIndex = 2
        Me.NewPasswordLabel.Text = "Neues Pswt.:"
        '
        'ConfirmPasswordBox
        '
        Me.ConfirmPasswordBox.Location = New System.Drawing.Point(118, 59)
        Me.ConfirmPasswordBox.Name = "ConfirmPasswordBox"
        Me.ConfirmPasswordBox.Size = New System.Drawing.Size(143, 20)
        Me.ConfirmPasswordBox.TabIndex = 5
        Me.ConfirmPasswordBox.UseSystemPasswordChar = True
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(175, 85)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(85, 24)
        Me.SaveButton.TabIndex = 6
        Me.SaveButton.Text = "OK"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'ConfirmPasswordLabel
        '
        Me.ConfirmPasswordLabel.AutoSize = True
        Me.ConfirmPasswordLabel.BackColor = System.Drawing.Color.Transparent
        Me.ConfirmPasswordLabel.Location = New System.Drawing.Point(61, 62)
        Me.ConfirmPasswordLabel.Name = "ConfirmPasswordLabel"
        Me.ConfirmPasswordLabel.Size = New System.Drawing.Size(51, 13)
        Me.ConfirmPasswordLabel.TabIndex = 4
        Me.ConfirmPasswordLabel.Text = "Wiederh.:"
        '
        'CancelChangeButton
        '
        Me.CancelChangeButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelChangeButton.Location = New System.Drawing.Point(12, 85)
        Me.CancelChangeButton.Name = "CancelChangeButton"
        Me.CancelChangeButton.Size = New System.Drawing.Size(85, 24)
        Me.CancelChangeButton.TabIndex = 7
        Me.CancelChangeButton.Text = "Abbrechen"
        Me.CancelChangeButton.UseVisualStyleBackColor = True
        '
        'PasswordChangeForm
        '
        Me.AcceptButton = Me.SaveButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(272, 114)
        Me.Controls.Add(Me.CancelChangeButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.ConfirmPasswordBox)
        Me.Controls.Add(Me.ConfirmPasswordLabel)
        Me.Controls.Add(Me.NewPasswordBox)
        Me.Controls.Add(Me.NewPasswordLabel)
        Me.Controls.Add(Me.CurrentPasswordBox)
        Me.Controls.Add(Me.CurrentPasswordLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PasswordChangeForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Passwort ändern"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CurrentPasswordLabel As System.Windows.Forms.Label
    Friend WithEvents CurrentPasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents NewPasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents NewPasswordLabel As System.Windows.Forms.Label
    Friend WithEvents ConfirmPasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents ConfirmPasswordLabel As System.Windows.Forms.Label
    Friend WithEvents CancelChangeButton As System.Windows.Forms.Button
End Class
