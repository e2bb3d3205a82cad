<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TransmissionForm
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
        Me.components = New System.ComponentModel.Container
        me.btnContinue = New System.Windows.Forms.Button
        me.PanelConnecting = New System.Windows.Forms.Panel
        me.picConnect = New System.Windows.Forms.PictureBox
        me.btnTryAgain = New System.Windows.Forms.Button
        me.btnCancel = New System.Windows.Forms.Button
        me.PanelInfo = New System.Windows.Forms.Panel
        me.Label1 = New System.Windows.Forms.Label
        me.lblMsg = New System.Windows.Forms.Label
        me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        me.lblConnect = New System.Windows.Forms.Label
        Me.PanelConnecting.SuspendLayout()
        CType(Me.picConnect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnContinue
        '
        Me.btnContinue.BackColor = System.Drawing.Color.Azure
        Me.btnContinue.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnContinue.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnContinue.Location = New System.Drawing.Point(234, 104)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.Size = New System.Drawing.Size(76, 26)
        Me.btnContinue.TabIndex = 3
        Me.btnContinue.Text = "Continue"
        Me.btnContinue.UseVisualStyleBackColor = False
        '
        'PanelConnecting
        '
        Me.PanelConnecting.BackColor = System.Drawing.Color.Transparent
        Me.PanelConnecting.Controls.Add(Me.picConnect)
        Me.PanelConnecting.Controls.Add(Me.btnTryAgain)
        Me.PanelConnecting.Controls.Add(Me.btnCancel)
        Me.PanelConnecting.Controls.Add(Me.lblConnect)
        Me.PanelConnecting.Location = New System.Drawing.Point(81, 38)
        Me.PanelConnecting.Name = "PanelConnecting"
        Me.PanelConnecting.Size = New System.Drawing.Size(174, 110)
        Me.PanelConnecting.TabIndex = 5
        Me.PanelConnecting.Visible = False
        '
        'picConnect
        '
        Me.picConnect.Image = My.Resources.Resources.Connect
        Me.picConnect.Location = New System.Drawing.Point(71, 49)
        Me.picConnect.Name = "picConnect"
        Me.picConnect.Size = New System.Drawing.Size(11, 10)
        Me.picConnect.TabIndex = 8
        Me.picConnect.TabStop = False
        '
        'btnTryAgain
        '
        Me.btnTryAgain.Location = New System.Drawing.Point(90, 41)
        Me.btnTryAgain.Name = "btnTryAgain"
        Me.btnTryAgain.Size = New System.Drawing.Size(75, 25)
        Me.btnTryAgain.TabIndex = 4
        Me.btnTryAgain.Text = "Try Again"
        Me.btnTryAgain.UseVisualStyleBackColor = True
        Me.btnTryAgain.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(12, 41)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.Visible = False
        '
        'PanelInfo
        '
        Me.PanelInfo.BackColor = System.Drawing.Color.Transparent
        Me.PanelInfo.Controls.Add(Me.btnContinue)
        Me.PanelInfo.Controls.Add(Me.Label1)
        Me.PanelInfo.Location = New System.Drawing.Point(3, 28)
        Me.PanelInfo.Name = "PanelInfo"
        Me.PanelInfo.Size = New System.Drawing.Size(330, 138)
        Me.PanelInfo.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label1.Location = New System.Drawing.Point(8, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(308, 90)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Welcome to EzWagez, the small business payroll system.  Please press the Continue" & _
            " button now to activate your copy."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMsg
        '
        Me.lblMsg.BackColor = System.Drawing.Color.Transparent
        Me.lblMsg.Font = New System.Drawing.Font("Maiandra GD", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.ForeColor = System.Drawing.Color.Gold
        Me.lblMsg.Location = New System.Drawing.Point(2, 176)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(332, 30)
        Me.lblMsg.TabIndex = 7
        Me.lblMsg.Text = "EzWagez Free Trial "
        '
        'BackgroundWorker1
        '
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'lblConnect
        '
        Me.lblConnect.BackColor = System.Drawing.Color.Transparent
        Me.lblConnect.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblConnect.Location = New System.Drawing.Point(41, 48)
        Me.lblConnect.Name = "lblConnect"
        Me.lblConnect.Size = New System.Drawing.Size(100, 12)
        Me.lblConnect.TabIndex = 9
        '
        'TransmissionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.Splash
        Me.ClientSize = New System.Drawing.Size(337, 208)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblMsg)
        Me.Controls.Add(Me.PanelInfo)
        Me.Controls.Add(Me.PanelConnecting)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "TransmissionForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EzWagez"
        Me.TopMost = True
        Me.PanelConnecting.ResumeLayout(False)
        CType(Me.picConnect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelInfo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnContinue As System.Windows.Forms.Button
    Friend WithEvents PanelConnecting As System.Windows.Forms.Panel
    Friend WithEvents PanelInfo As System.Windows.Forms.Panel
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnTryAgain As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents picConnect As System.Windows.Forms.PictureBox
    Friend WithEvents lblConnect As System.Windows.Forms.Label
End Class
