<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Administrator
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelPID = New System.Windows.Forms.Label
        Me.TextBoxPID = New System.Windows.Forms.TextBox
        Me.LabelStatus = New System.Windows.Forms.Label
        Me.TextBoxStatus = New System.Windows.Forms.TextBox
        Me.LabelDateStarted = New System.Windows.Forms.Label
        Me.TextBoxDateStarted = New System.Windows.Forms.TextBox
        Me.Close_Button = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'LabelPID
        '
        Me.LabelPID.Location = New System.Drawing.Point(12, 15)
        Me.LabelPID.Name = "LabelPID"
        Me.LabelPID.Size = New System.Drawing.Size(80, 17)
        Me.LabelPID.TabIndex = 0
        Me.LabelPID.Text = "PID"
        '
        'TextBoxPID
        '
        Me.TextBoxPID.Location = New System.Drawing.Point(98, 12)
        Me.TextBoxPID.Name = "TextBoxPID"
        Me.TextBoxPID.ReadOnly = True
        Me.TextBoxPID.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxPID.TabIndex = 1
        '
        'LabelStatus
        '
        Me.LabelStatus.Location = New System.Drawing.Point(12, 41)
        Me.LabelStatus.Name = "LabelStatus"
        Me.LabelStatus.Size = New System.Drawing.Size(80, 17)
        Me.LabelStatus.TabIndex = 2
        Me.LabelStatus.Text = "Status"
        '
        'TextBoxStatus
        '
        Me.TextBoxStatus.Location = New System.Drawing.Point(98, 38)
        Me.TextBoxStatus.Name = "TextBoxStatus"
        Me.TextBoxStatus.ReadOnly = True
        Me.TextBoxStatus.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxStatus.TabIndex = 3
        '
        'LabelDateStarted
        '
        Me.LabelDateStarted.Location = New System.Drawing.Point(12, 67)
        Me.LabelDateStarted.Name = "LabelDateStarted"
        Me.LabelDateStarted.Size = New System.Drawing.Size(80, 17)
        Me.LabelDateStarted.TabIndex = 4
        Me.LabelDateStarted.Text = "Date Started"
        '
        'TextBoxDateStarted
        '
        Me.TextBoxDateStarted.Location = New System.Drawing.Point(98, 64)
        Me.TextBoxDateStarted.Name = "TextBoxDateStarted"
        Me.TextBoxDateStarted.ReadOnly = True
        Me.TextBoxDateStarted.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxDateStarted.TabIndex = 5
        '
        'Close_Button
        '
        Me.Close_Button.BackColor = System.Drawing.Color.GhostWhite
        Me.Close_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close_Button.Location = New System.Drawing.Point(183, 96)
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.Size = New System.Drawing.Size(75, 23)
        Me.Close_Button.TabIndex = 0
        Me.Close_Button.Text = "Close"
        Me.Close_Button.UseVisualStyleBackColor = False
        '
        'Administrator
        '
        Me.AcceptButton = Me.Close_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.Close_Button
        Me.ClientSize = New System.Drawing.Size(270, 131)
        Me.Controls.Add(Me.LabelPID)
        Me.Controls.Add(Me.TextBoxPID)
        Me.Controls.Add(Me.LabelStatus)
        Me.Controls.Add(Me.TextBoxStatus)
        Me.Controls.Add(Me.LabelDateStarted)
        Me.Controls.Add(Me.TextBoxDateStarted)
        Me.Controls.Add(Me.Close_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Administrator"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Administrator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelPID As System.Windows.Forms.Label
    Friend WithEvents TextBoxPID As System.Windows.Forms.TextBox
    Friend WithEvents LabelStatus As System.Windows.Forms.Label
    Friend WithEvents TextBoxStatus As System.Windows.Forms.TextBox
    Friend WithEvents LabelDateStarted As System.Windows.Forms.Label
    Friend WithEvents TextBoxDateStarted As System.Windows.Forms.TextBox
    Friend WithEvents Close_Button As System.Windows.Forms.Button
End Class
