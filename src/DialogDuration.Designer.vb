<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogDuration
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.rdioYear = New System.Windows.Forms.RadioButton
        Me.rdio4thQTR = New System.Windows.Forms.RadioButton
        Me.rdio3rdQTR = New System.Windows.Forms.RadioButton
        Me.rdio1stQTR = New System.Windows.Forms.RadioButton
        Me.rdio2ndQTR = New System.Windows.Forms.RadioButton
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 0, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(88, 20)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(74, 64)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 5)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(3, 37)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'rdioYear
        '
        Me.rdioYear.AutoSize = True
        Me.rdioYear.Checked = True
        Me.rdioYear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdioYear.Location = New System.Drawing.Point(2, 2)
        Me.rdioYear.Name = "rdioYear"
        Me.rdioYear.Size = New System.Drawing.Size(85, 19)
        Me.rdioYear.TabIndex = 1
        Me.rdioYear.TabStop = True
        Me.rdioYear.Text = "Year"
        Me.rdioYear.UseVisualStyleBackColor = True
        '
        'rdio4thQTR
        '
        Me.rdio4thQTR.AutoSize = True
        Me.rdio4thQTR.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdio4thQTR.Location = New System.Drawing.Point(2, 21)
        Me.rdio4thQTR.Name = "rdio4thQTR"
        Me.rdio4thQTR.Size = New System.Drawing.Size(86, 19)
        Me.rdio4thQTR.TabIndex = 2
        Me.rdio4thQTR.TabStop = True
        Me.rdio4thQTR.Text = "4th Quarter"
        Me.rdio4thQTR.UseVisualStyleBackColor = True
        '
        'rdio3rdQTR
        '
        Me.rdio3rdQTR.AutoSize = True
        Me.rdio3rdQTR.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdio3rdQTR.Location = New System.Drawing.Point(2, 40)
        Me.rdio3rdQTR.Name = "rdio3rdQTR"
        Me.rdio3rdQTR.Size = New System.Drawing.Size(87, 19)
        Me.rdio3rdQTR.TabIndex = 3
        Me.rdio3rdQTR.TabStop = True
        Me.rdio3rdQTR.Text = "3rd Quarter"
        Me.rdio3rdQTR.UseVisualStyleBackColor = True
        '
        'rdio1stQTR
        '
        Me.rdio1stQTR.AutoSize = True
        Me.rdio1stQTR.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdio1stQTR.Location = New System.Drawing.Point(2, 78)
        Me.rdio1stQTR.Name = "rdio1stQTR"
        Me.rdio1stQTR.Size = New System.Drawing.Size(86, 19)
        Me.rdio1stQTR.TabIndex = 5
        Me.rdio1stQTR.TabStop = True
        Me.rdio1stQTR.Text = "1st Quarter"
        Me.rdio1stQTR.UseVisualStyleBackColor = True
        '
        'rdio2ndQTR
        '
        Me.rdio2ndQTR.AutoSize = True
        Me.rdio2ndQTR.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdio2ndQTR.Location = New System.Drawing.Point(2, 59)
        Me.rdio2ndQTR.Name = "rdio2ndQTR"
        Me.rdio2ndQTR.Size = New System.Drawing.Size(90, 19)
        Me.rdio2ndQTR.TabIndex = 4
        Me.rdio2ndQTR.TabStop = True
        Me.rdio2ndQTR.Text = "2nd Quarter"
        Me.rdio2ndQTR.UseVisualStyleBackColor = True
        '
        'DialogDuration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(162, 104)
        Me.ControlBox = False
        Me.Controls.Add(Me.rdio1stQTR)
        Me.Controls.Add(Me.rdio2ndQTR)
        Me.Controls.Add(Me.rdio3rdQTR)
        Me.Controls.Add(Me.rdio4thQTR)
        Me.Controls.Add(Me.rdioYear)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogDuration"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Duration"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents rdioYear As System.Windows.Forms.RadioButton
    Friend WithEvents rdio4thQTR As System.Windows.Forms.RadioButton
    Friend WithEvents rdio3rdQTR As System.Windows.Forms.RadioButton
    Friend WithEvents rdio1stQTR As System.Windows.Forms.RadioButton
    Friend WithEvents rdio2ndQTR As System.Windows.Forms.RadioButton

End Class
