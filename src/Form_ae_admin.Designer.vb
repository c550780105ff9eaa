<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_ae_admin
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
        Me.Label_name = New System.Windows.Forms.Label
        Me.TextBox_name = New System.Windows.Forms.TextBox
        Me.Label_password = New System.Windows.Forms.Label
        Me.TextBox_password = New System.Windows.Forms.TextBox
        Me.Button_ok = New System.Windows.Forms.Button
        Me.Button_cancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label_name
        '
        Me.Label_name.AutoSize = True
        Me.Label_name.Location = New System.Drawing.Point(12, 15)
        Me.Label_name.Name = "Label_name"
        Me.Label_name.Size = New System.Drawing.Size(91, 13)
        Me.Label_name.TabIndex = 4
        Me.Label_name.Text = "Admin / Trustee:"
        '
        'TextBox_name
        '
        Me.TextBox_name.Location = New System.Drawing.Point(110, 12)
        Me.TextBox_name.Name = "TextBox_name"
        Me.TextBox_name.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_name.TabIndex = 0
        '
        'Label_password
        '
        Me.Label_password.AutoSize = True
        Me.Label_password.Location = New System.Drawing.Point(12, 41)
        Me.Label_password.Name = "Label_password"
        Me.Label_password.Size = New System.Drawing.Size(56, 13)
        Me.Label_password.TabIndex = 5
        Me.Label_password.Text = "Password:"
        '
        'TextBox_password
        '
        Me.TextBox_password.Location = New System.Drawing.Point(110, 38)
        Me.TextBox_password.Name = "TextBox_password"
        Me.TextBox_password.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_password.TabIndex = 1
        '
        'Button_ok
        '
        Me.Button_ok.Location = New System.Drawing.Point(124, 70)
        Me.Button_ok.Name = "Button_ok"
        Me.Button_ok.Size = New System.Drawing.Size(75, 23)
        Me.Button_ok.TabIndex = 2
        Me.Button_ok.Text = "OK"
        Me.Button_ok.UseVisualStyleBackColor = True
        '
        'Button_cancel
        '
        Me.Button_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_cancel.Location = New System.Drawing.Point(205, 70)
        Me.Button_cancel.Name = "Button_cancel"
        Me.Button_cancel.Size = New System.Drawing.Size(75, 23)
        Me.Button_cancel.TabIndex = 3
        Me.Button_cancel.Text = "Cancel"
        Me.Button_cancel.UseVisualStyleBackColor = True
        '
        'Form_ae_admin
        '
        Me.AcceptButton = Me.Button_ok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button_cancel
        Me.ClientSize = New System.Drawing.Size(292, 105)
        Me.Controls.Add(Me.Button_cancel)
        Me.Controls.Add(Me.Button_ok)
        Me.Controls.Add(Me.TextBox_password)
        Me.Controls.Add(Me.Label_password)
        Me.Controls.Add(Me.TextBox_name)
        Me.Controls.Add(Me.Label_name)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_ae_admin"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_name As System.Windows.Forms.Label
    Friend WithEvents TextBox_name As System.Windows.Forms.TextBox
    Friend WithEvents Label_password As System.Windows.Forms.Label
    Friend WithEvents TextBox_password As System.Windows.Forms.TextBox
    Friend WithEvents Button_ok As System.Windows.Forms.Button
    Friend WithEvents Button_cancel As System.Windows.Forms.Button

End Class
