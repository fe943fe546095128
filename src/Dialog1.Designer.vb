<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog1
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
        Me.LogLabel = New System.Windows.Forms.Label()
        Me.LogTextBox = New System.Windows.Forms.TextBox()
        Me.WhitelistLabel = New System.Windows.Forms.Label()
        Me.WhitelistTextBox = New System.Windows.Forms.TextBox()
        Me.LoadOnStartupCheckBox = New System.Windows.Forms.CheckBox()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LogLabel
        '
        Me.LogLabel.AutoSize = True
        Me.LogLabel.Location = New System.Drawing.Point(12, 9)
        Me.LogLabel.Name = "LogLabel"
        Me.LogLabel.Text = "Log:"
        '
        'LogTextBox
        '
        Me.LogTextBox.Location = New System.Drawing.Point(12, 25)
        Me.LogTextBox.Multiline = True
        Me.LogTextBox.Name = "LogTextBox"
        Me.LogTextBox.ReadOnly = True
        Me.LogTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.LogTextBox.Size = New System.Drawing.Size(360, 120)
        Me.LogTextBox.TabIndex = 0
        '
        'WhitelistLabel
        '
        Me.WhitelistLabel.AutoSize = True
        Me.WhitelistLabel.Location = New System.Drawing.Point(12, 154)
        Me.WhitelistLabel.Name = "WhitelistLabel"
        Me.WhitelistLabel.Text = "Whitelist (one process name a line):"
        '
        'WhitelistTextBox
        '
        Me.WhitelistTextBox.AcceptsReturn = True
        Me.WhitelistTextBox.Location = New System.Drawing.Point(12, 170)
        Me.WhitelistTextBox.Multiline = True
        Me.WhitelistTextBox.Name = "WhitelistTextBox"
        Me.WhitelistTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WhitelistTextBox.Size = New System.Drawing.Size(360, 100)
        Me.WhitelistTextBox.TabIndex = 1
        '
        'LoadOnStartupCheckBox
        '
        Me.LoadOnStartupCheckBox.AutoSize = True
        Me.LoadOnStartupCheckBox.Location = New System.Drawing.Point(12, 280)
        Me.LoadOnStartupCheckBox.Name = "LoadOnStartupCheckBox"
        Me.LoadOnStartupCheckBox.TabIndex = 2
        Me.LoadOnStartupCheckBox.Text = "Load on startup"
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(216, 310)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 3
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(297, 310)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 4
        Me.Cancel_Button.Text = "Cancel"
        '
        'Dialog1
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(384, 345)
        Me.Controls.Add(Me.LogLabel)
        Me.Controls.Add(Me.LogTextBox)
        Me.Controls.Add(Me.WhitelistLabel)
        Me.Controls.Add(Me.WhitelistTextBox)
        Me.Controls.Add(Me.LoadOnStartupCheckBox)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Log and whitelist"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LogLabel As System.Windows.Forms.Label
    Friend WithEvents LogTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WhitelistLabel As System.Windows.Forms.Label
    Friend WithEvents WhitelistTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LoadOnStartupCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
