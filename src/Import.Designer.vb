<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Import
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
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SingleDailyTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.SingleDailyTableAdapter()
        Me.EzWagezDataSet = New EzWagez.EzWagezDataSet()
        Me.AllowanceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AllowanceTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.AllowanceTableAdapter()
        Me.SingleDailyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SingleWeeklyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SingleWeeklyTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.SingleWeeklyTableAdapter()
        Me.SingleBiWeeklyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SingleBiWeeklyTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.SingleBiWeeklyTableAdapter()
        Me.SingleSemiMonthlyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SingleSemiMonthlyTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.SingleSemiMonthlyTableAdapter()
        Me.SingleMonthlyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SingleMonthlyTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.SingleMonthlyTableAdapter()
        Me.MarriedDailyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MarriedDailyTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.MarriedDailyTableAdapter()
        Me.MarriedWeeklyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MarriedWeeklyTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.MarriedWeeklyTableAdapter()
        Me.MarriedBiWeeklyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MarriedBiWeeklyTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.MarriedBiWeeklyTableAdapter()
        Me.MarriedSemiMonthlyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MarriedSemiMonthlyTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.MarriedSemiMonthlyTableAdapter()
        Me.MarriedMonthlyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MarriedMonthlyTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.MarriedMonthlyTableAdapter()
        Me.AEICBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AEICTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.AEICTableAdapter()
        Me.AEICPercBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AEICPercTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.AEICPercTableAdapter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblYear = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnContinue = New System.Windows.Forms.Button()
        Me.SingleDailyTableAdapter1 = New EzWagez.dbDataSetTableAdapters.SingleDailyTableAdapter()
        Me.DbDataSet = New EzWagez.dbDataSet()
        Me.PIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PIDTableAdapter = New EzWagez.dbDataSetTableAdapters.PIDTableAdapter()
        Me.AllowanceBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.AllowanceTableAdapter1 = New EzWagez.dbDataSetTableAdapters.AllowanceTableAdapter()
        Me.SingleDailyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SingleWeeklyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SingleWeeklyTableAdapter1 = New EzWagez.dbDataSetTableAdapters.SingleWeeklyTableAdapter()
        Me.SingleBiWeeklyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SingleBiWeeklyTableAdapter1 = New EzWagez.dbDataSetTableAdapters.SingleBiWeeklyTableAdapter()
        Me.SingleSemiMonthlyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SingleSemiMonthlyTableAdapter1 = New EzWagez.dbDataSetTableAdapters.SingleSemiMonthlyTableAdapter()
        Me.SingleMonthlyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SingleMonthlyTableAdapter1 = New EzWagez.dbDataSetTableAdapters.SingleMonthlyTableAdapter()
        Me.MarriedDailyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MarriedDailyTableAdapter1 = New EzWagez.dbDataSetTableAdapters.MarriedDailyTableAdapter()
        Me.MarriedWeeklyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MarriedWeeklyTableAdapter1 = New EzWagez.dbDataSetTableAdapters.MarriedWeeklyTableAdapter()
        Me.MarriedBiWeeklyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MarriedBiWeeklyTableAdapter1 = New EzWagez.dbDataSetTableAdapters.MarriedBiWeeklyTableAdapter()
        Me.MarriedSemiMonthlyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MarriedSemiMonthlyTableAdapter1 = New EzWagez.dbDataSetTableAdapters.MarriedSemiMonthlyTableAdapter()
        Me.MarriedMonthlyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MarriedMonthlyTableAdapter1 = New EzWagez.dbDataSetTableAdapters.MarriedMonthlyTableAdapter()
        Me.AEICBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.AEICTableAdapter1 = New EzWagez.dbDataSetTableAdapters.AEICTableAdapter()
        Me.AEICPercBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.AEICPercTableAdapter1 = New EzWagez.dbDataSetTableAdapters.AEICPercTableAdapter()
        CType(Me.EzWagezDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AllowanceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SingleDailyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SingleWeeklyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SingleBiWeeklyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SingleSemiMonthlyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SingleMonthlyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarriedDailyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarriedWeeklyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarriedBiWeeklyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarriedSemiMonthlyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarriedMonthlyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AEICBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AEICPercBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AllowanceBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SingleDailyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SingleWeeklyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SingleBiWeeklyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SingleSemiMonthlyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SingleMonthlyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarriedDailyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarriedWeeklyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarriedBiWeeklyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarriedSemiMonthlyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarriedMonthlyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AEICBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AEICPercBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(0, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(282, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Please Do Not Interrupt this Procedure"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SingleDailyTableAdapter
        '
        Me.SingleDailyTableAdapter.ClearBeforeFill = True
        '
        'EzWagezDataSet
        '
        Me.EzWagezDataSet.DataSetName = "EzWagezDataSet"
        Me.EzWagezDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AllowanceBindingSource
        '
        Me.AllowanceBindingSource.DataMember = "Allowance"
        Me.AllowanceBindingSource.DataSource = Me.EzWagezDataSet
        '
        'AllowanceTableAdapter
        '
        Me.AllowanceTableAdapter.ClearBeforeFill = True
        '
        'SingleDailyBindingSource
        '
        Me.SingleDailyBindingSource.DataMember = "SingleDaily"
        Me.SingleDailyBindingSource.DataSource = Me.EzWagezDataSet
        '
        'SingleWeeklyBindingSource
        '
        Me.SingleWeeklyBindingSource.DataMember = "SingleWeekly"
        Me.SingleWeeklyBindingSource.DataSource = Me.EzWagezDataSet
        '
        'SingleWeeklyTableAdapter
        '
        Me.SingleWeeklyTableAdapter.ClearBeforeFill = True
        '
        'SingleBiWeeklyBindingSource
        '
        Me.SingleBiWeeklyBindingSource.DataMember = "SingleBiWeekly"
        Me.SingleBiWeeklyBindingSource.DataSource = Me.EzWagezDataSet
        '
        'SingleBiWeeklyTableAdapter
        '
        Me.SingleBiWeeklyTableAdapter.ClearBeforeFill = True
        '
        'SingleSemiMonthlyBindingSource
        '
        Me.SingleSemiMonthlyBindingSource.DataMember = "SingleSemiMonthly"
        Me.SingleSemiMonthlyBindingSource.DataSource = Me.EzWagezDataSet
        '
        'SingleSemiMonthlyTableAdapter
        '
        Me.SingleSemiMonthlyTableAdapter.ClearBeforeFill = True
        '
        'SingleMonthlyBindingSource
        '
        Me.SingleMonthlyBindingSource.DataMember = "SingleMonthly"
        Me.SingleMonthlyBindingSource.DataSource = Me.EzWagezDataSet
        '
        'SingleMonthlyTableAdapter
        '
        Me.SingleMonthlyTableAdapter.ClearBeforeFill = True
        '
        'MarriedDailyBindingSource
        '
        Me.MarriedDailyBindingSource.DataMember = "MarriedDaily"
        Me.MarriedDailyBindingSource.DataSource = Me.EzWagezDataSet
        '
        'MarriedDailyTableAdapter
        '
        Me.MarriedDailyTableAdapter.ClearBeforeFill = True
        '
        'MarriedWeeklyBindingSource
        '
        Me.MarriedWeeklyBindingSource.DataMember = "MarriedWeekly"
        Me.MarriedWeeklyBindingSource.DataSource = Me.EzWagezDataSet
        '
        'MarriedWeeklyTableAdapter
        '
        Me.MarriedWeeklyTableAdapter.ClearBeforeFill = True
        '
        'MarriedBiWeeklyBindingSource
        '
        Me.MarriedBiWeeklyBindingSource.DataMember = "MarriedBiWeekly"
        Me.MarriedBiWeeklyBindingSource.DataSource = Me.EzWagezDataSet
        '
        'MarriedBiWeeklyTableAdapter
        '
        Me.MarriedBiWeeklyTableAdapter.ClearBeforeFill = True
        '
        'MarriedSemiMonthlyBindingSource
        '
        Me.MarriedSemiMonthlyBindingSource.DataMember = "MarriedSemiMonthly"
        Me.MarriedSemiMonthlyBindingSource.DataSource = Me.EzWagezDataSet
        '
        'MarriedSemiMonthlyTableAdapter
        '
        Me.MarriedSemiMonthlyTableAdapter.ClearBeforeFill = True
        '
        'MarriedMonthlyBindingSource
        '
        Me.MarriedMonthlyBindingSource.DataMember = "MarriedMonthly"
        Me.MarriedMonthlyBindingSource.DataSource = Me.EzWagezDataSet
        '
        'MarriedMonthlyTableAdapter
        '
        Me.MarriedMonthlyTableAdapter.ClearBeforeFill = True
        '
        'AEICBindingSource
        '
        Me.AEICBindingSource.DataMember = "AEIC"
        Me.AEICBindingSource.DataSource = Me.EzWagezDataSet
        '
        'AEICTableAdapter
        '
        Me.AEICTableAdapter.ClearBeforeFill = True
        '
        'AEICPercBindingSource
        '
        Me.AEICPercBindingSource.DataMember = "AEICPerc"
        Me.AEICPercBindingSource.DataSource = Me.EzWagezDataSet
        '
        'AEICPercTableAdapter
        '
        Me.AEICPercTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblYear)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.btnCancel)
        Me.GroupBox1.Controls.Add(Me.btnContinue)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(266, 134)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'lblYear
        '
        Me.lblYear.BackColor = System.Drawing.Color.Transparent
        Me.lblYear.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYear.ForeColor = System.Drawing.Color.LimeGreen
        Me.lblYear.Location = New System.Drawing.Point(0, 64)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Size = New System.Drawing.Size(266, 28)
        Me.lblYear.TabIndex = 3
        Me.lblYear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.Location = New System.Drawing.Point(6, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(254, 50)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Press Continue to Import the latest tax tables for the year:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(57, 102)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnContinue
        '
        Me.btnContinue.Location = New System.Drawing.Point(135, 102)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.Size = New System.Drawing.Size(75, 23)
        Me.btnContinue.TabIndex = 0
        Me.btnContinue.Text = "Continue"
        Me.btnContinue.UseVisualStyleBackColor = True
        '
        'SingleDailyTableAdapter1
        '
        Me.SingleDailyTableAdapter1.ClearBeforeFill = True
        '
        'DbDataSet
        '
        Me.DbDataSet.DataSetName = "dbDataSet"
        Me.DbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PIDBindingSource
        '
        Me.PIDBindingSource.DataMember = "PID"
        Me.PIDBindingSource.DataSource = Me.DbDataSet
        '
        'PIDTableAdapter
        '
        Me.PIDTableAdapter.ClearBeforeFill = True
        '
        'AllowanceBindingSource1
        '
        Me.AllowanceBindingSource1.DataMember = "Allowance"
        Me.AllowanceBindingSource1.DataSource = Me.DbDataSet
        '
        'AllowanceTableAdapter1
        '
        Me.AllowanceTableAdapter1.ClearBeforeFill = True
        '
        'SingleDailyBindingSource1
        '
        Me.SingleDailyBindingSource1.DataMember = "SingleDaily"
        Me.SingleDailyBindingSource1.DataSource = Me.DbDataSet
        '
        'SingleWeeklyBindingSource1
        '
        Me.SingleWeeklyBindingSource1.DataMember = "SingleWeekly"
        Me.SingleWeeklyBindingSource1.DataSource = Me.DbDataSet
        '
        'SingleWeeklyTableAdapter1
        '
        Me.SingleWeeklyTableAdapter1.ClearBeforeFill = True
        '
        'SingleBiWeeklyBindingSource1
        '
        Me.SingleBiWeeklyBindingSource1.DataMember = "SingleBiWeekly"
        Me.SingleBiWeeklyBindingSource1.DataSource = Me.DbDataSet
        '
        'SingleBiWeeklyTableAdapter1
        '
        Me.SingleBiWeeklyTableAdapter1.ClearBeforeFill = True
        '
        'SingleSemiMonthlyBindingSource1
        '
        Me.SingleSemiMonthlyBindingSource1.DataMember = "SingleSemiMonthly"
        Me.SingleSemiMonthlyBindingSource1.DataSource = Me.DbDataSet
        '
        'SingleSemiMonthlyTableAdapter1
        '
        Me.SingleSemiMonthlyTableAdapter1.ClearBeforeFill = True
        '
        'SingleMonthlyBindingSource1
        '
        Me.SingleMonthlyBindingSource1.DataMember = "SingleMonthly"
        Me.SingleMonthlyBindingSource1.DataSource = Me.DbDataSet
        '
        'SingleMonthlyTableAdapter1
        '
        Me.SingleMonthlyTableAdapter1.ClearBeforeFill = True
        '
        'MarriedDailyBindingSource1
        '
        Me.MarriedDailyBindingSource1.DataMember = "MarriedDaily"
        Me.MarriedDailyBindingSource1.DataSource = Me.DbDataSet
        '
        'MarriedDailyTableAdapter1
        '
        Me.MarriedDailyTableAdapter1.ClearBeforeFill = True
        '
        'MarriedWeeklyBindingSource1
        '
        Me.MarriedWeeklyBindingSource1.DataMember = "MarriedWeekly"
        Me.MarriedWeeklyBindingSource1.DataSource = Me.DbDataSet
        '
        'MarriedWeeklyTableAdapter1
        '
        Me.MarriedWeeklyTableAdapter1.ClearBeforeFill = True
        '
        'MarriedBiWeeklyBindingSource1
        '
        Me.MarriedBiWeeklyBindingSource1.DataMember = "MarriedBiWeekly"
        Me.MarriedBiWeeklyBindingSource1.DataSource = Me.DbDataSet
        '
        'MarriedBiWeeklyTableAdapter1
        '
        Me.MarriedBiWeeklyTableAdapter1.ClearBeforeFill = True
        '
        'MarriedSemiMonthlyBindingSource1
        '
        Me.MarriedSemiMonthlyBindingSource1.DataMember = "MarriedSemiMonthly"
        Me.MarriedSemiMonthlyBindingSource1.DataSource = Me.DbDataSet
        '
        'MarriedSemiMonthlyTableAdapter1
        '
        Me.MarriedSemiMonthlyTableAdapter1.ClearBeforeFill = True
        '
        'MarriedMonthlyBindingSource1
        '
        Me.MarriedMonthlyBindingSource1.DataMember = "MarriedMonthly"
        Me.MarriedMonthlyBindingSource1.DataSource = Me.DbDataSet
        '
        'MarriedMonthlyTableAdapter1
        '
        Me.MarriedMonthlyTableAdapter1.ClearBeforeFill = True
        '
        'AEICBindingSource1
        '
        Me.AEICBindingSource1.DataMember = "AEIC"
        Me.AEICBindingSource1.DataSource = Me.DbDataSet
        '
        'AEICTableAdapter1
        '
        Me.AEICTableAdapter1.ClearBeforeFill = True
        '
        'AEICPercBindingSource1
        '
        Me.AEICPercBindingSource1.DataMember = "AEICPerc"
        Me.AEICPercBindingSource1.DataSource = Me.DbDataSet
        '
        'AEICPercTableAdapter1
        '
        Me.AEICPercTableAdapter1.ClearBeforeFill = True
        '
        'Import
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(277, 142)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Import"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Import Tax Tables"
        CType(Me.EzWagezDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AllowanceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SingleDailyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SingleWeeklyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SingleBiWeeklyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SingleSemiMonthlyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SingleMonthlyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarriedDailyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarriedWeeklyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarriedBiWeeklyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarriedSemiMonthlyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarriedMonthlyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AEICBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AEICPercBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AllowanceBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SingleDailyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SingleWeeklyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SingleBiWeeklyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SingleSemiMonthlyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SingleMonthlyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarriedDailyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarriedWeeklyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarriedBiWeeklyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarriedSemiMonthlyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarriedMonthlyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AEICBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AEICPercBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DbDataSet As EzWagez.dbDataSet
    Friend WithEvents PIDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PIDTableAdapter As EzWagez.dbDataSetTableAdapters.PIDTableAdapter
    Friend WithEvents EzWagezDataSet As EzWagez.EzWagezDataSet
    Friend WithEvents AllowanceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AllowanceTableAdapter As EzWagez.EzWagezDataSetTableAdapters.AllowanceTableAdapter
    Friend WithEvents AllowanceBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents AllowanceTableAdapter1 As EzWagez.dbDataSetTableAdapters.AllowanceTableAdapter
    Friend WithEvents SingleDailyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SingleDailyTableAdapter As EzWagez.EzWagezDataSetTableAdapters.SingleDailyTableAdapter
    Friend WithEvents SingleDailyBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents SingleDailyTableAdapter1 As EzWagez.dbDataSetTableAdapters.SingleDailyTableAdapter
    Friend WithEvents SingleWeeklyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SingleWeeklyTableAdapter As EzWagez.EzWagezDataSetTableAdapters.SingleWeeklyTableAdapter
    Friend WithEvents SingleBiWeeklyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SingleBiWeeklyTableAdapter As EzWagez.EzWagezDataSetTableAdapters.SingleBiWeeklyTableAdapter
    Friend WithEvents SingleSemiMonthlyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SingleSemiMonthlyTableAdapter As EzWagez.EzWagezDataSetTableAdapters.SingleSemiMonthlyTableAdapter
    Friend WithEvents SingleMonthlyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SingleMonthlyTableAdapter As EzWagez.EzWagezDataSetTableAdapters.SingleMonthlyTableAdapter
    Friend WithEvents SingleWeeklyBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents SingleWeeklyTableAdapter1 As EzWagez.dbDataSetTableAdapters.SingleWeeklyTableAdapter
    Friend WithEvents SingleBiWeeklyBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents SingleBiWeeklyTableAdapter1 As EzWagez.dbDataSetTableAdapters.SingleBiWeeklyTableAdapter
    Friend WithEvents SingleSemiMonthlyBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents SingleSemiMonthlyTableAdapter1 As EzWagez.dbDataSetTableAdapters.SingleSemiMonthlyTableAdapter
    Friend WithEvents SingleMonthlyBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents SingleMonthlyTableAdapter1 As EzWagez.dbDataSetTableAdapters.SingleMonthlyTableAdapter
    Friend WithEvents MarriedDailyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MarriedDailyTableAdapter As EzWagez.EzWagezDataSetTableAdapters.MarriedDailyTableAdapter
    Friend WithEvents MarriedWeeklyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MarriedWeeklyTableAdapter As EzWagez.EzWagezDataSetTableAdapters.MarriedWeeklyTableAdapter
    Friend WithEvents MarriedBiWeeklyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MarriedBiWeeklyTableAdapter As EzWagez.EzWagezDataSetTableAdapters.MarriedBiWeeklyTableAdapter
    Friend WithEvents MarriedSemiMonthlyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MarriedSemiMonthlyTableAdapter As EzWagez.EzWagezDataSetTableAdapters.MarriedSemiMonthlyTableAdapter
    Friend WithEvents MarriedMonthlyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MarriedMonthlyTableAdapter As EzWagez.EzWagezDataSetTableAdapters.MarriedMonthlyTableAdapter
    Friend WithEvents MarriedDailyBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents MarriedDailyTableAdapter1 As EzWagez.dbDataSetTableAdapters.MarriedDailyTableAdapter
    Friend WithEvents MarriedWeeklyBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents MarriedWeeklyTableAdapter1 As EzWagez.dbDataSetTableAdapters.MarriedWeeklyTableAdapter
    Friend WithEvents MarriedBiWeeklyBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents MarriedBiWeeklyTableAdapter1 As EzWagez.dbDataSetTableAdapters.MarriedBiWeeklyTableAdapter
    Friend WithEvents MarriedSemiMonthlyBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents MarriedSemiMonthlyTableAdapter1 As EzWagez.dbDataSetTableAdapters.MarriedSemiMonthlyTableAdapter
    Friend WithEvents MarriedMonthlyBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents MarriedMonthlyTableAdapter1 As EzWagez.dbDataSetTableAdapters.MarriedMonthlyTableAdapter
    Friend WithEvents AEICBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AEICTableAdapter As EzWagez.EzWagezDataSetTableAdapters.AEICTableAdapter
    Friend WithEvents AEICPercBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AEICPercTableAdapter As EzWagez.EzWagezDataSetTableAdapters.AEICPercTableAdapter
    Friend WithEvents AEICBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents AEICTableAdapter1 As EzWagez.dbDataSetTableAdapters.AEICTableAdapter
    Friend WithEvents AEICPercBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents AEICPercTableAdapter1 As EzWagez.dbDataSetTableAdapters.AEICPercTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnContinue As System.Windows.Forms.Button
    Friend WithEvents lblYear As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
