Option Explicit On 

Imports EzWagez.EzWagezDataSetTableAdapters

Imports System.Drawing.Printing

Partial Public Class PayChecks

    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim CheckDateLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim GrossLabel As System.Windows.Forms.Label
        Dim HoursLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Dim Label35 As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label
        Dim Label38 As System.Windows.Forms.Label
        Dim Label39 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label40 As System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim lblSUTACap As System.Windows.Forms.Label
        Dim PayPeriodEndingLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PayChecks))
        Me.AllowanceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EzWagezDataSet = New EzWagez.EzWagezDataSet()
        Me.WagesDataGridView = New System.Windows.Forms.DataGridView()
        Me.CheckNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Hours = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OverTimeHours = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Medicare = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AEIC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Net = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.grpModify = New System.Windows.Forms.GroupBox()
        Me.TextBoxCheckNo = New System.Windows.Forms.TextBox()
        Me.TextBoxNotes = New System.Windows.Forms.TextBox()
        Me.GroupTaxes = New System.Windows.Forms.GroupBox()
        Me.lblFed2 = New System.Windows.Forms.Label()
        Me.lblSS2 = New System.Windows.Forms.Label()
        Me.lblMedicare2 = New System.Windows.Forms.Label()
        Me.GroupEarnings = New System.Windows.Forms.GroupBox()
        Me.GrossTextBox = New System.Windows.Forms.TextBox()
        Me.TipsTextBox = New System.Windows.Forms.TextBox()
        Me.GroupHours = New System.Windows.Forms.GroupBox()
        Me.HoursTextBox = New System.Windows.Forms.TextBox()
        Me.OvertimeHoursTextBox = New System.Windows.Forms.TextBox()
        Me.AEICTextBox = New System.Windows.Forms.TextBox()
        Me.lblNet2 = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnCalculateCheck = New System.Windows.Forms.Button()
        Me.lblEmplName2 = New System.Windows.Forms.Label()
        Me.btnRecord = New System.Windows.Forms.Button()
        Me.CheckDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.PayPeriodPicker = New System.Windows.Forms.DateTimePicker()
        Me.grpView = New System.Windows.Forms.GroupBox()
        Me.lblCheckNo = New System.Windows.Forms.Label()
        Me.lblNotes = New System.Windows.Forms.Label()
        Me.GroupTaxesView = New System.Windows.Forms.GroupBox()
        Me.lblFed = New System.Windows.Forms.Label()
        Me.lblSS = New System.Windows.Forms.Label()
        Me.lblMedicare = New System.Windows.Forms.Label()
        Me.GroupHoursView = New System.Windows.Forms.GroupBox()
        Me.lblHours = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupEarningsView = New System.Windows.Forms.GroupBox()
        Me.lblTips = New System.Windows.Forms.Label()
        Me.lblGross = New System.Windows.Forms.Label()
        Me.lstBoxEmployees = New System.Windows.Forms.ListBox()
        Me.EmployeesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblAEIC = New System.Windows.Forms.Label()
        Me.lblNet = New System.Windows.Forms.Label()
        Me.lblPeriodEndingDate = New System.Windows.Forms.Label()
        Me.lblCheckDate = New System.Windows.Forms.Label()
        Me.WagesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonPrtScr = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonDuration = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonYear = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton941 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonClose = New System.Windows.Forms.ToolStripButton()
        Me.grpButtons = New System.Windows.Forms.GroupBox()
        Me.ToolStripPrintPreview = New System.Windows.Forms.ToolStrip()
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.lblEmpTotals = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabHistory = New System.Windows.Forms.TabPage()
        Me.TabEmployeeTotals = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblYTDAEIC = New System.Windows.Forms.Label()
        Me.lblYTDNet = New System.Windows.Forms.Label()
        Me.lblYTDMedicare = New System.Windows.Forms.Label()
        Me.lblYTDSS = New System.Windows.Forms.Label()
        Me.lblYTDFed = New System.Windows.Forms.Label()
        Me.lblYTDGross = New System.Windows.Forms.Label()
        Me.lblYTDOvertimeHours = New System.Windows.Forms.Label()
        Me.lblYTDHours = New System.Windows.Forms.Label()
        Me.TabCompanyTotals = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblcoAEIC = New System.Windows.Forms.Label()
        Me.lblCoMedicare = New System.Windows.Forms.Label()
        Me.lblCoSS = New System.Windows.Forms.Label()
        Me.lblCoFed = New System.Windows.Forms.Label()
        Me.lblCoGross = New System.Windows.Forms.Label()
        Me.lblCoOvertimeHours = New System.Windows.Forms.Label()
        Me.lblCoHours = New System.Windows.Forms.Label()
        Me.TabAllEmployees = New System.Windows.Forms.TabPage()
        Me.ListViewAll = New System.Windows.Forms.ListView()
        Me.CheckNumber = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PeriodEnding = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.CheckPaidDate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GrossAmount = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Tips = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.NetAmount = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TabSUTA = New System.Windows.Forms.TabPage()
        Me.lblTaxableWages = New System.Windows.Forms.Label()
        Me.lblInExcessOfSutaCap = New System.Windows.Forms.Label()
        Me.lblGrossWages = New System.Windows.Forms.Label()
        Me.ListViewSummary = New System.Windows.Forms.ListView()
        Me.SSN = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LastName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.MI = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.FirstName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GrossWages = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.WagesTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.WagesTableAdapter()
        Me.AllowanceTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.AllowanceTableAdapter()
        Me.EmployeesTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.EmployeesTableAdapter()
        Me.AEICBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AEICTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.AEICTableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider = New System.Windows.Forms.HelpProvider()
        Me.Forms941BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Forms941TableAdapter = New EzWagez.EzWagezDataSetTableAdapters.Forms941TableAdapter()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.ToolStripButtonPurge = New System.Windows.Forms.ToolStripButton()
        PayPeriodEndingLabel = New System.Windows.Forms.Label()
        CheckDateLabel = New System.Windows.Forms.Label()
        GrossLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        HoursLabel = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        Label31 = New System.Windows.Forms.Label()
        Label33 = New System.Windows.Forms.Label()
        Label35 = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label23 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        Label28 = New System.Windows.Forms.Label()
        Label36 = New System.Windows.Forms.Label()
        Label34 = New System.Windows.Forms.Label()
        Label39 = New System.Windows.Forms.Label()
        lblSUTACap = New System.Windows.Forms.Label()
        Label32 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label37 = New System.Windows.Forms.Label()
        Label38 = New System.Windows.Forms.Label()
        Label40 = New System.Windows.Forms.Label()
        Label41 = New System.Windows.Forms.Label()
        CType(Me.AllowanceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EzWagezDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WagesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpModify.SuspendLayout()
        Me.GroupTaxes.SuspendLayout()
        Me.GroupEarnings.SuspendLayout()
        Me.GroupHours.SuspendLayout()
        Me.grpView.SuspendLayout()
        Me.GroupTaxesView.SuspendLayout()
        Me.GroupHoursView.SuspendLayout()
        Me.GroupEarningsView.SuspendLayout()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WagesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WagesBindingNavigator.SuspendLayout()
        Me.grpButtons.SuspendLayout()
        Me.ToolStripPrintPreview.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabHistory.SuspendLayout()
        Me.TabEmployeeTotals.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabCompanyTotals.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabAllEmployees.SuspendLayout()
        Me.TabSUTA.SuspendLayout()
        CType(Me.AEICBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Forms941BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PayPeriodEndingLabel
        '
        PayPeriodEndingLabel.AutoSize = True
        PayPeriodEndingLabel.BackColor = System.Drawing.Color.Transparent
        PayPeriodEndingLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PayPeriodEndingLabel.ForeColor = System.Drawing.Color.RoyalBlue
        PayPeriodEndingLabel.Location = New System.Drawing.Point(394, 16)
        PayPeriodEndingLabel.Name = "PayPeriodEndingLabel"
        PayPeriodEndingLabel.Size = New System.Drawing.Size(86, 14)
        PayPeriodEndingLabel.TabIndex = 0
        PayPeriodEndingLabel.Text = "Period Ending:"
        '
        'CheckDateLabel
        '
        CheckDateLabel.AutoSize = True
        CheckDateLabel.BackColor = System.Drawing.Color.Transparent
        CheckDateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckDateLabel.ForeColor = System.Drawing.Color.RoyalBlue
        CheckDateLabel.Location = New System.Drawing.Point(568, 16)
        CheckDateLabel.Name = "CheckDateLabel"
        CheckDateLabel.Size = New System.Drawing.Size(72, 14)
        CheckDateLabel.TabIndex = 2
        CheckDateLabel.Text = "Check Date:"
        '
        'GrossLabel
        '
        GrossLabel.AutoSize = True
        GrossLabel.BackColor = System.Drawing.Color.Transparent
        GrossLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GrossLabel.ForeColor = System.Drawing.Color.RoyalBlue
        GrossLabel.Location = New System.Drawing.Point(4, 25)
        GrossLabel.Name = "GrossLabel"
        GrossLabel.Size = New System.Drawing.Size(44, 14)
        GrossLabel.TabIndex = 4
        GrossLabel.Text = "Gross:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Label1.Location = New System.Drawing.Point(5, 57)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(34, 14)
        Label1.TabIndex = 10
        Label1.Text = "Med:"
        '
        'HoursLabel
        '
        HoursLabel.AutoSize = True
        HoursLabel.BackColor = System.Drawing.Color.Transparent
        HoursLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HoursLabel.ForeColor = System.Drawing.Color.RoyalBlue
        HoursLabel.Location = New System.Drawing.Point(16, 25)
        HoursLabel.Name = "HoursLabel"
        HoursLabel.Size = New System.Drawing.Size(52, 14)
        HoursLabel.TabIndex = 6
        HoursLabel.Text = "Regular:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.Transparent
        Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.Color.RoyalBlue
        Label11.Location = New System.Drawing.Point(5, 57)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(34, 14)
        Label11.TabIndex = 18
        Label11.Text = "Med:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.BackColor = System.Drawing.Color.Transparent
        Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.ForeColor = System.Drawing.Color.RoyalBlue
        Label12.Location = New System.Drawing.Point(13, 38)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(24, 14)
        Label12.TabIndex = 17
        Label12.Text = "SS:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.BackColor = System.Drawing.Color.Transparent
        Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.ForeColor = System.Drawing.Color.RoyalBlue
        Label13.Location = New System.Drawing.Point(7, 19)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(30, 14)
        Label13.TabIndex = 16
        Label13.Text = "Fed:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.Transparent
        Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.ForeColor = System.Drawing.Color.RoyalBlue
        Label7.Location = New System.Drawing.Point(8, 48)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(61, 14)
        Label7.TabIndex = 22
        Label7.Text = "Overtime:"
        '
        'Label10
        '
        Label10.BackColor = System.Drawing.Color.Transparent
        Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.ForeColor = System.Drawing.Color.RoyalBlue
        Label10.Location = New System.Drawing.Point(7, 48)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(62, 14)
        Label10.TabIndex = 20
        Label10.Text = "Overtime:"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.BackColor = System.Drawing.Color.Transparent
        Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.ForeColor = System.Drawing.Color.RoyalBlue
        Label15.Location = New System.Drawing.Point(409, 112)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(28, 14)
        Label15.TabIndex = 25
        Label15.Text = "Net:"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.BackColor = System.Drawing.Color.Transparent
        Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.ForeColor = System.Drawing.Color.RoyalBlue
        Label16.Location = New System.Drawing.Point(409, 112)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(28, 14)
        Label16.TabIndex = 27
        Label16.Text = "Net:"
        '
        'Label14
        '
        Label14.BackColor = System.Drawing.Color.Transparent
        Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.Color.Navy
        Label14.Location = New System.Drawing.Point(-9, 18)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(98, 14)
        Label14.TabIndex = 21
        Label14.Text = "Regular Hours:"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Label17.BackColor = System.Drawing.Color.Transparent
        Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.ForeColor = System.Drawing.Color.Navy
        Label17.Location = New System.Drawing.Point(-9, 37)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(98, 14)
        Label17.TabIndex = 23
        Label17.Text = "Overtime Hours:"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Label19.BackColor = System.Drawing.Color.Transparent
        Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label19.ForeColor = System.Drawing.Color.Navy
        Label19.Location = New System.Drawing.Point(-9, 56)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(98, 14)
        Label19.TabIndex = 25
        Label19.Text = "Gross:"
        Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Label18.BackColor = System.Drawing.Color.Transparent
        Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.ForeColor = System.Drawing.Color.Navy
        Label18.Location = New System.Drawing.Point(169, 18)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(98, 14)
        Label18.TabIndex = 27
        Label18.Text = "Fed:"
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Label20.BackColor = System.Drawing.Color.Transparent
        Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.ForeColor = System.Drawing.Color.Navy
        Label20.Location = New System.Drawing.Point(169, 37)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(98, 14)
        Label20.TabIndex = 29
        Label20.Text = "Soc Sec:"
        Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Label21.BackColor = System.Drawing.Color.Transparent
        Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label21.ForeColor = System.Drawing.Color.Navy
        Label21.Location = New System.Drawing.Point(169, 56)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(98, 14)
        Label21.TabIndex = 31
        Label21.Text = "Medicare:"
        Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Label22.BackColor = System.Drawing.Color.Transparent
        Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label22.ForeColor = System.Drawing.Color.Navy
        Label22.Location = New System.Drawing.Point(351, 55)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(27, 14)
        Label22.TabIndex = 33
        Label22.Text = "Net:"
        Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Label25.BackColor = System.Drawing.Color.Transparent
        Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label25.ForeColor = System.Drawing.Color.Navy
        Label25.Location = New System.Drawing.Point(169, 56)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(98, 14)
        Label25.TabIndex = 31
        Label25.Text = "Medicare:"
        Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Label27.BackColor = System.Drawing.Color.Transparent
        Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label27.ForeColor = System.Drawing.Color.Navy
        Label27.Location = New System.Drawing.Point(169, 37)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(98, 14)
        Label27.TabIndex = 29
        Label27.Text = "Soc Sec:"
        Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Label29.BackColor = System.Drawing.Color.Transparent
        Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.ForeColor = System.Drawing.Color.Navy
        Label29.Location = New System.Drawing.Point(169, 18)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(98, 14)
        Label29.TabIndex = 27
        Label29.Text = "Fed:"
        Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Label31.BackColor = System.Drawing.Color.Transparent
        Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label31.ForeColor = System.Drawing.Color.Navy
        Label31.Location = New System.Drawing.Point(-9, 56)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(98, 14)
        Label31.TabIndex = 25
        Label31.Text = "Gross:"
        Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Label33.BackColor = System.Drawing.Color.Transparent
        Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label33.ForeColor = System.Drawing.Color.Navy
        Label33.Location = New System.Drawing.Point(-9, 37)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(98, 14)
        Label33.TabIndex = 23
        Label33.Text = "Overtime Hours:"
        Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Label35.BackColor = System.Drawing.Color.Transparent
        Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label35.ForeColor = System.Drawing.Color.Navy
        Label35.Location = New System.Drawing.Point(-9, 18)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(98, 14)
        Label35.TabIndex = 21
        Label35.Text = "Regular Hours:"
        Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.BackColor = System.Drawing.Color.Transparent
        Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label24.ForeColor = System.Drawing.Color.RoyalBlue
        Label24.Location = New System.Drawing.Point(14, 48)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(34, 14)
        Label24.TabIndex = 30
        Label24.Text = "Tips:"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.BackColor = System.Drawing.Color.Transparent
        Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label26.ForeColor = System.Drawing.Color.RoyalBlue
        Label26.Location = New System.Drawing.Point(14, 48)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(34, 14)
        Label26.TabIndex = 27
        Label26.Text = "Tips:"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.BackColor = System.Drawing.Color.Transparent
        Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label23.ForeColor = System.Drawing.Color.RoyalBlue
        Label23.Location = New System.Drawing.Point(407, 91)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(35, 14)
        Label23.TabIndex = 32
        Label23.Text = "AEIC:"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.BackColor = System.Drawing.Color.Transparent
        Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label30.ForeColor = System.Drawing.Color.RoyalBlue
        Label30.Location = New System.Drawing.Point(407, 91)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(35, 14)
        Label30.TabIndex = 29
        Label30.Text = "AEIC:"
        '
        'Label28
        '
        Label28.BackColor = System.Drawing.Color.Transparent
        Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label28.ForeColor = System.Drawing.Color.Navy
        Label28.Location = New System.Drawing.Point(346, 36)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(33, 14)
        Label28.TabIndex = 35
        Label28.Text = "AEIC:"
        Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Label36.BackColor = System.Drawing.Color.Transparent
        Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label36.ForeColor = System.Drawing.Color.Navy
        Label36.Location = New System.Drawing.Point(524, 23)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(44, 20)
        Label36.TabIndex = 40
        Label36.Text = "Gross"
        Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Label34.BackColor = System.Drawing.Color.Transparent
        Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label34.ForeColor = System.Drawing.Color.Navy
        Label34.Location = New System.Drawing.Point(450, 50)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(76, 17)
        Label34.TabIndex = 41
        Label34.Text = "In excess of $"
        Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Label39.BackColor = System.Drawing.Color.Transparent
        Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label39.ForeColor = System.Drawing.Color.Navy
        Label39.Location = New System.Drawing.Point(518, 76)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(50, 20)
        Label39.TabIndex = 44
        Label39.Text = "Taxable"
        Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSUTACap
        '
        lblSUTACap.BackColor = System.Drawing.Color.Transparent
        lblSUTACap.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AllowanceBindingSource, "SUTAcap", True))
        lblSUTACap.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblSUTACap.ForeColor = System.Drawing.Color.Navy
        lblSUTACap.Location = New System.Drawing.Point(526, 51)
        lblSUTACap.Name = "lblSUTACap"
        lblSUTACap.Size = New System.Drawing.Size(42, 14)
        lblSUTACap.TabIndex = 45
        lblSUTACap.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AllowanceBindingSource
        '
        Me.AllowanceBindingSource.DataMember = "Allowance"
        Me.AllowanceBindingSource.DataSource = Me.EzWagezDataSet
        '
        'EzWagezDataSet
        '
        Me.EzWagezDataSet.DataSetName = "EzWagezDataSet"
        Me.EzWagezDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label32
        '
        Label32.BackColor = System.Drawing.Color.Transparent
        Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label32.ForeColor = System.Drawing.Color.Navy
        Label32.Location = New System.Drawing.Point(-9, 75)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(98, 14)
        Label32.TabIndex = 33
        Label32.Text = "AEIC:"
        Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.Color.RoyalBlue
        Label2.Location = New System.Drawing.Point(4, 25)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(44, 14)
        Label2.TabIndex = 39
        Label2.Text = "Gross:"
        '
        'Label3
        '
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.ForeColor = System.Drawing.Color.RoyalBlue
        Label3.Location = New System.Drawing.Point(16, 24)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(53, 14)
        Label3.TabIndex = 40
        Label3.Text = "Regular:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.Transparent
        Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.RoyalBlue
        Label4.Location = New System.Drawing.Point(7, 19)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(30, 14)
        Label4.TabIndex = 41
        Label4.Text = "Fed:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.Transparent
        Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.ForeColor = System.Drawing.Color.RoyalBlue
        Label5.Location = New System.Drawing.Point(13, 38)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(24, 14)
        Label5.TabIndex = 42
        Label5.Text = "SS:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.Transparent
        Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.ForeColor = System.Drawing.Color.RoyalBlue
        Label6.Location = New System.Drawing.Point(394, 16)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(86, 14)
        Label6.TabIndex = 43
        Label6.Text = "Period Ending:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.Color.RoyalBlue
        Label8.Location = New System.Drawing.Point(568, 16)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(72, 14)
        Label8.TabIndex = 44
        Label8.Text = "Check Date:"
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.BackColor = System.Drawing.Color.Transparent
        Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label37.ForeColor = System.Drawing.Color.RoyalBlue
        Label37.Location = New System.Drawing.Point(32, 141)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(42, 14)
        Label37.TabIndex = 48
        Label37.Text = "Notes:"
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.BackColor = System.Drawing.Color.Transparent
        Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label38.ForeColor = System.Drawing.Color.RoyalBlue
        Label38.Location = New System.Drawing.Point(32, 141)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(42, 14)
        Label38.TabIndex = 49
        Label38.Text = "Notes:"
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.BackColor = System.Drawing.Color.Transparent
        Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label40.ForeColor = System.Drawing.Color.RoyalBlue
        Label40.Location = New System.Drawing.Point(280, 16)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(62, 14)
        Label40.TabIndex = 50
        Label40.Text = "Check No."
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.BackColor = System.Drawing.Color.Transparent
        Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label41.ForeColor = System.Drawing.Color.RoyalBlue
        Label41.Location = New System.Drawing.Point(280, 16)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(62, 14)
        Label41.TabIndex = 52
        Label41.Text = "Check No."
        '
        'WagesDataGridView
        '
        Me.WagesDataGridView.AllowUserToAddRows = False
        Me.WagesDataGridView.AllowUserToDeleteRows = False
        Me.WagesDataGridView.AllowUserToOrderColumns = True
        Me.WagesDataGridView.AllowUserToResizeRows = False
        Me.WagesDataGridView.AutoGenerateColumns = False
        Me.WagesDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.WagesDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedHorizontal
        Me.WagesDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.CornflowerBlue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.WagesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.WagesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CheckNo, Me.CheckDate, Me.Hours, Me.OverTimeHours, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn1, Me.Fed, Me.SS, Me.Medicare, Me.AEIC, Me.Net})
        Me.WagesDataGridView.DataSource = Me.WagesBindingSource
        Me.WagesDataGridView.GridColor = System.Drawing.Color.LightSteelBlue
        Me.WagesDataGridView.Location = New System.Drawing.Point(0, 2)
        Me.WagesDataGridView.Name = "WagesDataGridView"
        Me.WagesDataGridView.ReadOnly = True
        Me.WagesDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        Me.WagesDataGridView.Size = New System.Drawing.Size(708, 150)
        Me.WagesDataGridView.TabIndex = 0
        '
        'CheckNo
        '
        Me.CheckNo.DataPropertyName = "CheckNo"
        Me.CheckNo.HeaderText = "Check No"
        Me.CheckNo.Name = "CheckNo"
        Me.CheckNo.ReadOnly = True
        Me.CheckNo.Width = 65
        '
        'CheckDate
        '
        Me.CheckDate.DataPropertyName = "CheckDate"
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.CheckDate.DefaultCellStyle = DataGridViewCellStyle2
        Me.CheckDate.HeaderText = "Check Date"
        Me.CheckDate.Name = "CheckDate"
        Me.CheckDate.ReadOnly = True
        Me.CheckDate.Width = 70
        '
        'Hours
        '
        Me.Hours.DataPropertyName = "Hours"
        Me.Hours.HeaderText = "Hours"
        Me.Hours.Name = "Hours"
        Me.Hours.ReadOnly = True
        Me.Hours.Width = 40
        '
        'OverTimeHours
        '
        Me.OverTimeHours.DataPropertyName = "OverTimeHours"
        Me.OverTimeHours.HeaderText = "O/T"
        Me.OverTimeHours.Name = "OverTimeHours"
        Me.OverTimeHours.ReadOnly = True
        Me.OverTimeHours.Width = 35
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Gross"
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.Format = "C2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn4.HeaderText = "Gross Amount"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 85
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Tips"
        DataGridViewCellStyle4.Format = "C2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn1.HeaderText = "Tips"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'Fed
        '
        Me.Fed.DataPropertyName = "Fed"
        DataGridViewCellStyle5.Format = "C2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Fed.DefaultCellStyle = DataGridViewCellStyle5
        Me.Fed.HeaderText = "Fed"
        Me.Fed.Name = "Fed"
        Me.Fed.ReadOnly = True
        Me.Fed.Width = 55
        '
        'SS
        '
        Me.SS.DataPropertyName = "SS"
        DataGridViewCellStyle6.Format = "C2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.SS.DefaultCellStyle = DataGridViewCellStyle6
        Me.SS.HeaderText = "SS"
        Me.SS.Name = "SS"
        Me.SS.ReadOnly = True
        Me.SS.Width = 50
        '
        'Medicare
        '
        Me.Medicare.DataPropertyName = "Medicare"
        DataGridViewCellStyle7.Format = "C2"
        Me.Medicare.DefaultCellStyle = DataGridViewCellStyle7
        Me.Medicare.HeaderText = "Medicare"
        Me.Medicare.Name = "Medicare"
        Me.Medicare.ReadOnly = True
        Me.Medicare.Width = 55
        '
        'AEIC
        '
        Me.AEIC.DataPropertyName = "AEIC"
        DataGridViewCellStyle8.Format = "C2"
        Me.AEIC.DefaultCellStyle = DataGridViewCellStyle8
        Me.AEIC.HeaderText = "AEIC"
        Me.AEIC.Name = "AEIC"
        Me.AEIC.ReadOnly = True
        Me.AEIC.Width = 50
        '
        'Net
        '
        Me.Net.DataPropertyName = "Net"
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.Format = "C2"
        Me.Net.DefaultCellStyle = DataGridViewCellStyle9
        Me.Net.HeaderText = "Net Amount"
        Me.Net.Name = "Net"
        Me.Net.ReadOnly = True
        Me.Net.Width = 85
        '
        'WagesBindingSource
        '
        Me.WagesBindingSource.DataMember = "Wages"
        Me.WagesBindingSource.DataSource = Me.EzWagezDataSet
        '
        'grpModify
        '
        Me.grpModify.BackColor = System.Drawing.Color.White
        Me.grpModify.Controls.Add(Me.TextBoxCheckNo)
        Me.grpModify.Controls.Add(Label41)
        Me.grpModify.Controls.Add(Me.TextBoxNotes)
        Me.grpModify.Controls.Add(Label38)
        Me.grpModify.Controls.Add(Me.GroupTaxes)
        Me.grpModify.Controls.Add(Me.GroupEarnings)
        Me.grpModify.Controls.Add(Me.GroupHours)
        Me.grpModify.Controls.Add(Me.AEICTextBox)
        Me.grpModify.Controls.Add(Label30)
        Me.grpModify.Controls.Add(Me.lblNet2)
        Me.grpModify.Controls.Add(Me.btnCancel)
        Me.grpModify.Controls.Add(Me.btnCalculateCheck)
        Me.grpModify.Controls.Add(Label15)
        Me.grpModify.Controls.Add(Me.lblEmplName2)
        Me.grpModify.Controls.Add(Me.btnRecord)
        Me.grpModify.Controls.Add(CheckDateLabel)
        Me.grpModify.Controls.Add(Me.CheckDatePicker)
        Me.grpModify.Controls.Add(PayPeriodEndingLabel)
        Me.grpModify.Controls.Add(Me.PayPeriodPicker)
        Me.grpModify.Location = New System.Drawing.Point(0, 24)
        Me.grpModify.Name = "grpModify"
        Me.grpModify.Size = New System.Drawing.Size(738, 170)
        Me.grpModify.TabIndex = 1
        Me.grpModify.TabStop = False
        Me.grpModify.Text = " "
        '
        'TextBoxCheckNo
        '
        Me.TextBoxCheckNo.BackColor = System.Drawing.Color.White
        Me.TextBoxCheckNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "CheckNo", True))
        Me.TextBoxCheckNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider.SetHelpString(Me.TextBoxCheckNo, "Enter the hours worked")
        Me.TextBoxCheckNo.Location = New System.Drawing.Point(341, 13)
        Me.TextBoxCheckNo.MaxLength = 6
        Me.TextBoxCheckNo.Name = "TextBoxCheckNo"
        Me.HelpProvider.SetShowHelp(Me.TextBoxCheckNo, True)
        Me.TextBoxCheckNo.Size = New System.Drawing.Size(49, 21)
        Me.TextBoxCheckNo.TabIndex = 0
        '
        'TextBoxNotes
        '
        Me.TextBoxNotes.BackColor = System.Drawing.Color.White
        Me.TextBoxNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "Notes", True))
        Me.TextBoxNotes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider.SetHelpNavigator(Me.TextBoxNotes, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider.SetHelpString(Me.TextBoxNotes, "Enter a gross amount. Gross Amount is Calculated from hours worked for hourly empl" & _
                "oyees")
        Me.TextBoxNotes.Location = New System.Drawing.Point(74, 139)
        Me.TextBoxNotes.MaxLength = 50
        Me.TextBoxNotes.Name = "TextBoxNotes"
        Me.HelpProvider.SetShowHelp(Me.TextBoxNotes, True)
        Me.TextBoxNotes.Size = New System.Drawing.Size(375, 21)
        Me.TextBoxNotes.TabIndex = 51
        '
        'GroupTaxes
        '
        Me.GroupTaxes.BackColor = System.Drawing.Color.Transparent
        Me.GroupTaxes.Controls.Add(Me.lblFed2)
        Me.GroupTaxes.Controls.Add(Label13)
        Me.GroupTaxes.Controls.Add(Label12)
        Me.GroupTaxes.Controls.Add(Me.lblSS2)
        Me.GroupTaxes.Controls.Add(Me.lblMedicare2)
        Me.GroupTaxes.Controls.Add(Label11)
        Me.GroupTaxes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupTaxes.Location = New System.Drawing.Point(273, 53)
        Me.GroupTaxes.Name = "GroupTaxes"
        Me.GroupTaxes.Size = New System.Drawing.Size(116, 80)
        Me.GroupTaxes.TabIndex = 32
        Me.GroupTaxes.TabStop = False
        Me.GroupTaxes.Text = "Taxes"
        '
        'lblFed2
        '
        Me.lblFed2.BackColor = System.Drawing.Color.Transparent
        Me.lblFed2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "Fed", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.lblFed2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFed2.ForeColor = System.Drawing.Color.Navy
        Me.lblFed2.Location = New System.Drawing.Point(40, 18)
        Me.lblFed2.Name = "lblFed2"
        Me.lblFed2.Size = New System.Drawing.Size(66, 16)
        Me.lblFed2.TabIndex = 19
        '
        'lblSS2
        '
        Me.lblSS2.BackColor = System.Drawing.Color.Transparent
        Me.lblSS2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "SS", True))
        Me.lblSS2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSS2.ForeColor = System.Drawing.Color.Navy
        Me.lblSS2.Location = New System.Drawing.Point(40, 37)
        Me.lblSS2.Name = "lblSS2"
        Me.lblSS2.Size = New System.Drawing.Size(66, 16)
        Me.lblSS2.TabIndex = 20
        '
        'lblMedicare2
        '
        Me.lblMedicare2.BackColor = System.Drawing.Color.Transparent
        Me.lblMedicare2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "Medicare", True))
        Me.lblMedicare2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMedicare2.ForeColor = System.Drawing.Color.Navy
        Me.lblMedicare2.Location = New System.Drawing.Point(40, 56)
        Me.lblMedicare2.Name = "lblMedicare2"
        Me.lblMedicare2.Size = New System.Drawing.Size(66, 16)
        Me.lblMedicare2.TabIndex = 21
        '
        'GroupEarnings
        '
        Me.GroupEarnings.BackColor = System.Drawing.Color.Transparent
        Me.GroupEarnings.Controls.Add(Me.GrossTextBox)
        Me.GroupEarnings.Controls.Add(GrossLabel)
        Me.GroupEarnings.Controls.Add(Me.TipsTextBox)
        Me.GroupEarnings.Controls.Add(Label26)
        Me.GroupEarnings.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupEarnings.Location = New System.Drawing.Point(129, 53)
        Me.GroupEarnings.Name = "GroupEarnings"
        Me.GroupEarnings.Size = New System.Drawing.Size(140, 80)
        Me.GroupEarnings.TabIndex = 31
        Me.GroupEarnings.TabStop = False
        Me.GroupEarnings.Text = "Earnings"
        '
        'GrossTextBox
        '
        Me.GrossTextBox.BackColor = System.Drawing.Color.White
        Me.GrossTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "Gross", True))
        Me.GrossTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider.SetHelpNavigator(Me.GrossTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider.SetHelpString(Me.GrossTextBox, "Enter a gross amount. Gross Amount is Calculated from hours worked for hourly empl" & _
                "oyees")
        Me.GrossTextBox.Location = New System.Drawing.Point(48, 22)
        Me.GrossTextBox.Name = "GrossTextBox"
        Me.HelpProvider.SetShowHelp(Me.GrossTextBox, True)
        Me.GrossTextBox.Size = New System.Drawing.Size(84, 21)
        Me.GrossTextBox.TabIndex = 5
        '
        'TipsTextBox
        '
        Me.TipsTextBox.BackColor = System.Drawing.Color.White
        Me.TipsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "Tips", True))
        Me.TipsTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider.SetHelpString(Me.TipsTextBox, "Enter any tips earned and declared by this employee")
        Me.TipsTextBox.Location = New System.Drawing.Point(48, 46)
        Me.TipsTextBox.Name = "TipsTextBox"
        Me.HelpProvider.SetShowHelp(Me.TipsTextBox, True)
        Me.TipsTextBox.Size = New System.Drawing.Size(84, 21)
        Me.TipsTextBox.TabIndex = 6
        '
        'GroupHours
        '
        Me.GroupHours.BackColor = System.Drawing.Color.Transparent
        Me.GroupHours.Controls.Add(Me.HoursTextBox)
        Me.GroupHours.Controls.Add(HoursLabel)
        Me.GroupHours.Controls.Add(Me.OvertimeHoursTextBox)
        Me.GroupHours.Controls.Add(Label7)
        Me.GroupHours.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupHours.Location = New System.Drawing.Point(7, 53)
        Me.GroupHours.Name = "GroupHours"
        Me.GroupHours.Size = New System.Drawing.Size(118, 80)
        Me.GroupHours.TabIndex = 30
        Me.GroupHours.TabStop = False
        Me.GroupHours.Text = "Hours"
        '
        'HoursTextBox
        '
        Me.HoursTextBox.BackColor = System.Drawing.Color.White
        Me.HoursTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "Hours", True))
        Me.HoursTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider.SetHelpString(Me.HoursTextBox, "Enter the hours worked")
        Me.HoursTextBox.Location = New System.Drawing.Point(68, 22)
        Me.HoursTextBox.Name = "HoursTextBox"
        Me.HelpProvider.SetShowHelp(Me.HoursTextBox, True)
        Me.HoursTextBox.Size = New System.Drawing.Size(44, 21)
        Me.HoursTextBox.TabIndex = 3
        '
        'OvertimeHoursTextBox
        '
        Me.OvertimeHoursTextBox.AcceptsReturn = True
        Me.OvertimeHoursTextBox.BackColor = System.Drawing.Color.White
        Me.OvertimeHoursTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "OverTimeHours", True))
        Me.OvertimeHoursTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider.SetHelpString(Me.OvertimeHoursTextBox, "Any overtime hours?")
        Me.OvertimeHoursTextBox.Location = New System.Drawing.Point(68, 46)
        Me.OvertimeHoursTextBox.Name = "OvertimeHoursTextBox"
        Me.HelpProvider.SetShowHelp(Me.OvertimeHoursTextBox, True)
        Me.OvertimeHoursTextBox.Size = New System.Drawing.Size(44, 21)
        Me.OvertimeHoursTextBox.TabIndex = 4
        '
        'AEICTextBox
        '
        Me.AEICTextBox.BackColor = System.Drawing.Color.White
        Me.AEICTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "AEIC", True))
        Me.AEICTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider.SetHelpString(Me.AEICTextBox, "Advance Income Credit is automatically calculated. You may override this amount i" & _
                "f you have to")
        Me.AEICTextBox.Location = New System.Drawing.Point(444, 87)
        Me.AEICTextBox.Name = "AEICTextBox"
        Me.HelpProvider.SetShowHelp(Me.AEICTextBox, True)
        Me.AEICTextBox.Size = New System.Drawing.Size(78, 21)
        Me.AEICTextBox.TabIndex = 7
        Me.AEICTextBox.TabStop = False
        '
        'lblNet2
        '
        Me.lblNet2.BackColor = System.Drawing.Color.White
        Me.lblNet2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNet2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "Net", True))
        Me.lblNet2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNet2.ForeColor = System.Drawing.Color.Navy
        Me.HelpProvider.SetHelpString(Me.lblNet2, "This is the Net Amount that goes on the paycheck")
        Me.lblNet2.Location = New System.Drawing.Point(444, 110)
        Me.lblNet2.Name = "lblNet2"
        Me.HelpProvider.SetShowHelp(Me.lblNet2, True)
        Me.lblNet2.Size = New System.Drawing.Size(78, 21)
        Me.lblNet2.TabIndex = 8
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.Snow
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(412, 56)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(66, 23)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.TabStop = False
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnCalculateCheck
        '
        Me.btnCalculateCheck.BackColor = System.Drawing.Color.Snow
        Me.btnCalculateCheck.Location = New System.Drawing.Point(480, 56)
        Me.btnCalculateCheck.Name = "btnCalculateCheck"
        Me.btnCalculateCheck.Size = New System.Drawing.Size(66, 23)
        Me.btnCalculateCheck.TabIndex = 9
        Me.btnCalculateCheck.TabStop = False
        Me.btnCalculateCheck.Text = "Calculate"
        Me.btnCalculateCheck.UseVisualStyleBackColor = False
        '
        'lblEmplName2
        '
        Me.lblEmplName2.BackColor = System.Drawing.Color.Transparent
        Me.lblEmplName2.Font = New System.Drawing.Font("Eurostile", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmplName2.ForeColor = System.Drawing.Color.Chocolate
        Me.lblEmplName2.Location = New System.Drawing.Point(6, 11)
        Me.lblEmplName2.Name = "lblEmplName2"
        Me.lblEmplName2.Size = New System.Drawing.Size(262, 23)
        Me.lblEmplName2.TabIndex = 24
        Me.lblEmplName2.Text = "Employee Name"
        Me.lblEmplName2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnRecord
        '
        Me.btnRecord.BackColor = System.Drawing.Color.Snow
        Me.btnRecord.Enabled = False
        Me.btnRecord.Location = New System.Drawing.Point(546, 56)
        Me.btnRecord.Name = "btnRecord"
        Me.btnRecord.Size = New System.Drawing.Size(66, 23)
        Me.btnRecord.TabIndex = 10
        Me.btnRecord.Text = "Record"
        Me.btnRecord.UseVisualStyleBackColor = False
        '
        'CheckDatePicker
        '
        Me.CheckDatePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.WagesBindingSource, "CheckDate", True))
        Me.CheckDatePicker.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CheckDatePicker.Location = New System.Drawing.Point(640, 13)
        Me.CheckDatePicker.Name = "CheckDatePicker"
        Me.CheckDatePicker.Size = New System.Drawing.Size(84, 20)
        Me.CheckDatePicker.TabIndex = 2
        '
        'PayPeriodPicker
        '
        Me.PayPeriodPicker.CalendarTitleForeColor = System.Drawing.Color.FloralWhite
        Me.PayPeriodPicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.WagesBindingSource, "PayPeriodEnding", True))
        Me.PayPeriodPicker.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayPeriodPicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.PayPeriodPicker.Location = New System.Drawing.Point(480, 13)
        Me.PayPeriodPicker.Name = "PayPeriodPicker"
        Me.PayPeriodPicker.Size = New System.Drawing.Size(84, 20)
        Me.PayPeriodPicker.TabIndex = 1
        '
        'grpView
        '
        Me.grpView.BackColor = System.Drawing.Color.White
        Me.grpView.Controls.Add(Me.lblCheckNo)
        Me.grpView.Controls.Add(Label40)
        Me.grpView.Controls.Add(Me.lblNotes)
        Me.grpView.Controls.Add(Label37)
        Me.grpView.Controls.Add(Me.GroupTaxesView)
        Me.grpView.Controls.Add(Me.GroupHoursView)
        Me.grpView.Controls.Add(Me.GroupEarningsView)
        Me.grpView.Controls.Add(Label8)
        Me.grpView.Controls.Add(Label6)
        Me.grpView.Controls.Add(Me.lstBoxEmployees)
        Me.grpView.Controls.Add(Me.lblAEIC)
        Me.grpView.Controls.Add(Label23)
        Me.grpView.Controls.Add(Me.lblNet)
        Me.grpView.Controls.Add(Label16)
        Me.grpView.Controls.Add(Me.lblPeriodEndingDate)
        Me.grpView.Controls.Add(Me.lblCheckDate)
        Me.grpView.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpView.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpView.Location = New System.Drawing.Point(0, 25)
        Me.grpView.Name = "grpView"
        Me.grpView.Size = New System.Drawing.Size(738, 171)
        Me.grpView.TabIndex = 3
        Me.grpView.TabStop = False
        '
        'lblCheckNo
        '
        Me.lblCheckNo.BackColor = System.Drawing.Color.Transparent
        Me.lblCheckNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "CheckNo", True))
        Me.lblCheckNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCheckNo.ForeColor = System.Drawing.Color.Navy
        Me.lblCheckNo.Location = New System.Drawing.Point(341, 13)
        Me.lblCheckNo.Name = "lblCheckNo"
        Me.lblCheckNo.Size = New System.Drawing.Size(49, 21)
        Me.lblCheckNo.TabIndex = 51
        Me.lblCheckNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNotes
        '
        Me.lblNotes.BackColor = System.Drawing.Color.Transparent
        Me.lblNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "Notes", True))
        Me.lblNotes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotes.ForeColor = System.Drawing.Color.Navy
        Me.lblNotes.Location = New System.Drawing.Point(74, 141)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(364, 15)
        Me.lblNotes.TabIndex = 49
        Me.lblNotes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupTaxesView
        '
        Me.GroupTaxesView.BackColor = System.Drawing.Color.Transparent
        Me.GroupTaxesView.Controls.Add(Me.lblFed)
        Me.GroupTaxesView.Controls.Add(Me.lblSS)
        Me.GroupTaxesView.Controls.Add(Label4)
        Me.GroupTaxesView.Controls.Add(Label5)
        Me.GroupTaxesView.Controls.Add(Me.lblMedicare)
        Me.GroupTaxesView.Controls.Add(Label1)
        Me.GroupTaxesView.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupTaxesView.Location = New System.Drawing.Point(273, 53)
        Me.GroupTaxesView.Name = "GroupTaxesView"
        Me.GroupTaxesView.Size = New System.Drawing.Size(116, 80)
        Me.GroupTaxesView.TabIndex = 47
        Me.GroupTaxesView.TabStop = False
        Me.GroupTaxesView.Text = "Taxes"
        '
        'lblFed
        '
        Me.lblFed.BackColor = System.Drawing.Color.Transparent
        Me.lblFed.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "Fed", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.lblFed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFed.ForeColor = System.Drawing.Color.Navy
        Me.lblFed.Location = New System.Drawing.Point(40, 18)
        Me.lblFed.Name = "lblFed"
        Me.lblFed.Size = New System.Drawing.Size(66, 16)
        Me.lblFed.TabIndex = 13
        Me.lblFed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSS
        '
        Me.lblSS.BackColor = System.Drawing.Color.Transparent
        Me.lblSS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "SS", True))
        Me.lblSS.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSS.ForeColor = System.Drawing.Color.Navy
        Me.lblSS.Location = New System.Drawing.Point(40, 37)
        Me.lblSS.Name = "lblSS"
        Me.lblSS.Size = New System.Drawing.Size(66, 16)
        Me.lblSS.TabIndex = 14
        Me.lblSS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMedicare
        '
        Me.lblMedicare.BackColor = System.Drawing.Color.Transparent
        Me.lblMedicare.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "Medicare", True))
        Me.lblMedicare.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMedicare.ForeColor = System.Drawing.Color.Navy
        Me.lblMedicare.Location = New System.Drawing.Point(40, 56)
        Me.lblMedicare.Name = "lblMedicare"
        Me.lblMedicare.Size = New System.Drawing.Size(66, 16)
        Me.lblMedicare.TabIndex = 15
        Me.lblMedicare.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupHoursView
        '
        Me.GroupHoursView.BackColor = System.Drawing.Color.Transparent
        Me.GroupHoursView.Controls.Add(Me.lblHours)
        Me.GroupHoursView.Controls.Add(Me.Label9)
        Me.GroupHoursView.Controls.Add(Label3)
        Me.GroupHoursView.Controls.Add(Label10)
        Me.GroupHoursView.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupHoursView.Location = New System.Drawing.Point(7, 53)
        Me.GroupHoursView.Name = "GroupHoursView"
        Me.GroupHoursView.Size = New System.Drawing.Size(118, 80)
        Me.GroupHoursView.TabIndex = 45
        Me.GroupHoursView.TabStop = False
        Me.GroupHoursView.Text = "Hours"
        '
        'lblHours
        '
        Me.lblHours.BackColor = System.Drawing.Color.Transparent
        Me.lblHours.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "Hours", True))
        Me.lblHours.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHours.ForeColor = System.Drawing.Color.Navy
        Me.lblHours.Location = New System.Drawing.Point(68, 24)
        Me.lblHours.Name = "lblHours"
        Me.lblHours.Size = New System.Drawing.Size(44, 16)
        Me.lblHours.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "OverTimeHours", True))
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Navy
        Me.Label9.Location = New System.Drawing.Point(68, 47)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 16)
        Me.Label9.TabIndex = 21
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupEarningsView
        '
        Me.GroupEarningsView.BackColor = System.Drawing.Color.Transparent
        Me.GroupEarningsView.Controls.Add(Me.lblTips)
        Me.GroupEarningsView.Controls.Add(Label24)
        Me.GroupEarningsView.Controls.Add(Me.lblGross)
        Me.GroupEarningsView.Controls.Add(Label2)
        Me.GroupEarningsView.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupEarningsView.Location = New System.Drawing.Point(129, 53)
        Me.GroupEarningsView.Name = "GroupEarningsView"
        Me.GroupEarningsView.Size = New System.Drawing.Size(140, 80)
        Me.GroupEarningsView.TabIndex = 46
        Me.GroupEarningsView.TabStop = False
        Me.GroupEarningsView.Text = "Earnings"
        '
        'lblTips
        '
        Me.lblTips.BackColor = System.Drawing.Color.Transparent
        Me.lblTips.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "Tips", True))
        Me.lblTips.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTips.ForeColor = System.Drawing.Color.Navy
        Me.lblTips.Location = New System.Drawing.Point(48, 47)
        Me.lblTips.Name = "lblTips"
        Me.lblTips.Size = New System.Drawing.Size(84, 16)
        Me.lblTips.TabIndex = 31
        Me.lblTips.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGross
        '
        Me.lblGross.BackColor = System.Drawing.Color.Transparent
        Me.lblGross.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "Gross", True))
        Me.lblGross.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGross.ForeColor = System.Drawing.Color.Navy
        Me.lblGross.Location = New System.Drawing.Point(48, 24)
        Me.lblGross.Name = "lblGross"
        Me.lblGross.Size = New System.Drawing.Size(84, 16)
        Me.lblGross.TabIndex = 12
        Me.lblGross.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstBoxEmployees
        '
        Me.lstBoxEmployees.BackColor = System.Drawing.Color.GhostWhite
        Me.lstBoxEmployees.DataSource = Me.EmployeesBindingSource
        Me.lstBoxEmployees.DisplayMember = "FormattedName"
        Me.lstBoxEmployees.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBoxEmployees.ForeColor = System.Drawing.Color.MediumBlue
        Me.lstBoxEmployees.FormattingEnabled = True
        Me.HelpProvider.SetHelpString(Me.lstBoxEmployees, "Select an employee. View payment history. Create new paychecks.")
        Me.lstBoxEmployees.ItemHeight = 17
        Me.lstBoxEmployees.Location = New System.Drawing.Point(548, 40)
        Me.lstBoxEmployees.Name = "lstBoxEmployees"
        Me.HelpProvider.SetShowHelp(Me.lstBoxEmployees, True)
        Me.lstBoxEmployees.Size = New System.Drawing.Size(184, 89)
        Me.lstBoxEmployees.TabIndex = 34
        '
        'EmployeesBindingSource
        '
        Me.EmployeesBindingSource.DataMember = "Employees"
        Me.EmployeesBindingSource.DataSource = Me.EzWagezDataSet
        '
        'lblAEIC
        '
        Me.lblAEIC.BackColor = System.Drawing.Color.Transparent
        Me.lblAEIC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "AEIC", True))
        Me.lblAEIC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAEIC.ForeColor = System.Drawing.Color.Navy
        Me.lblAEIC.Location = New System.Drawing.Point(444, 87)
        Me.lblAEIC.Name = "lblAEIC"
        Me.lblAEIC.Size = New System.Drawing.Size(78, 21)
        Me.lblAEIC.TabIndex = 33
        Me.lblAEIC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNet
        '
        Me.lblNet.BackColor = System.Drawing.Color.Transparent
        Me.lblNet.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "Net", True))
        Me.lblNet.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNet.ForeColor = System.Drawing.Color.Navy
        Me.lblNet.Location = New System.Drawing.Point(444, 110)
        Me.lblNet.Name = "lblNet"
        Me.lblNet.Size = New System.Drawing.Size(78, 21)
        Me.lblNet.TabIndex = 28
        Me.lblNet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPeriodEndingDate
        '
        Me.lblPeriodEndingDate.BackColor = System.Drawing.Color.Transparent
        Me.lblPeriodEndingDate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "PayPeriodEnding", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.lblPeriodEndingDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodEndingDate.ForeColor = System.Drawing.Color.Navy
        Me.lblPeriodEndingDate.Location = New System.Drawing.Point(480, 15)
        Me.lblPeriodEndingDate.Name = "lblPeriodEndingDate"
        Me.lblPeriodEndingDate.Size = New System.Drawing.Size(84, 16)
        Me.lblPeriodEndingDate.TabIndex = 17
        '
        'lblCheckDate
        '
        Me.lblCheckDate.BackColor = System.Drawing.Color.Transparent
        Me.lblCheckDate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "CheckDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.lblCheckDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCheckDate.ForeColor = System.Drawing.Color.Navy
        Me.lblCheckDate.Location = New System.Drawing.Point(640, 15)
        Me.lblCheckDate.Name = "lblCheckDate"
        Me.lblCheckDate.Size = New System.Drawing.Size(84, 16)
        Me.lblCheckDate.TabIndex = 16
        '
        'WagesBindingNavigator
        '
        Me.WagesBindingNavigator.AddNewItem = Nothing
        Me.WagesBindingNavigator.BindingSource = Me.WagesBindingSource
        Me.WagesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.WagesBindingNavigator.DeleteItem = Nothing
        Me.WagesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.NewToolStripButton, Me.ToolStripButtonPrtScr, Me.BindingNavigatorDeleteItem, Me.toolStripSeparator1, Me.ToolStripButtonDuration, Me.ToolStripButtonYear, Me.ToolStripButton941, Me.ToolStripButtonPurge, Me.ToolStripButtonClose})
        Me.WagesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.WagesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.WagesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.WagesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.WagesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.WagesBindingNavigator.Name = "WagesBindingNavigator"
        Me.WagesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.WagesBindingNavigator.Size = New System.Drawing.Size(738, 25)
        Me.WagesBindingNavigator.TabIndex = 5
        Me.WagesBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.NewToolStripButton.Text = "New Paycheck"
        '
        'ToolStripButtonPrtScr
        '
        Me.ToolStripButtonPrtScr.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonPrtScr.Image = CType(resources.GetObject("ToolStripButtonPrtScr.Image"), System.Drawing.Image)
        Me.ToolStripButtonPrtScr.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonPrtScr.Name = "ToolStripButtonPrtScr"
        Me.ToolStripButtonPrtScr.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonPrtScr.Text = "&Print"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete this Paycheck"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonDuration
        '
        Me.ToolStripButtonDuration.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonDuration.ForeColor = System.Drawing.Color.SteelBlue
        Me.ToolStripButtonDuration.Image = CType(resources.GetObject("ToolStripButtonDuration.Image"), System.Drawing.Image)
        Me.ToolStripButtonDuration.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonDuration.Name = "ToolStripButtonDuration"
        Me.ToolStripButtonDuration.Size = New System.Drawing.Size(33, 22)
        Me.ToolStripButtonDuration.Text = "Year"
        Me.ToolStripButtonDuration.ToolTipText = "View Other Period"
        '
        'ToolStripButtonYear
        '
        Me.ToolStripButtonYear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonYear.ForeColor = System.Drawing.Color.SteelBlue
        Me.ToolStripButtonYear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonYear.Name = "ToolStripButtonYear"
        Me.ToolStripButtonYear.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonYear.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolStripButtonYear.ToolTipText = "View Other Year"
        '
        'ToolStripButton941
        '
        Me.ToolStripButton941.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton941.ForeColor = System.Drawing.Color.SteelBlue
        Me.ToolStripButton941.Image = CType(resources.GetObject("ToolStripButton941.Image"), System.Drawing.Image)
        Me.ToolStripButton941.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton941.Name = "ToolStripButton941"
        Me.ToolStripButton941.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripButton941.Text = "Form 941"
        Me.ToolStripButton941.Visible = False
        '
        'ToolStripButtonClose
        '
        Me.ToolStripButtonClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonClose.ForeColor = System.Drawing.Color.SteelBlue
        Me.ToolStripButtonClose.Image = CType(resources.GetObject("ToolStripButtonClose.Image"), System.Drawing.Image)
        Me.ToolStripButtonClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonClose.Name = "ToolStripButtonClose"
        Me.ToolStripButtonClose.Size = New System.Drawing.Size(37, 22)
        Me.ToolStripButtonClose.Text = "Close"
        '
        'grpButtons
        '
        Me.grpButtons.BackColor = System.Drawing.Color.GhostWhite
        Me.grpButtons.Controls.Add(Me.ToolStripPrintPreview)
        Me.grpButtons.Controls.Add(Me.lblEmpTotals)
        Me.grpButtons.Controls.Add(Me.TabControl1)
        Me.grpButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.grpButtons.Location = New System.Drawing.Point(0, 200)
        Me.grpButtons.Name = "grpButtons"
        Me.grpButtons.Size = New System.Drawing.Size(738, 228)
        Me.grpButtons.TabIndex = 26
        Me.grpButtons.TabStop = False
        '
        'ToolStripPrintPreview
        '
        Me.ToolStripPrintPreview.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripPrintPreview.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripButton})
        Me.ToolStripPrintPreview.Location = New System.Drawing.Point(12, 8)
        Me.ToolStripPrintPreview.Name = "ToolStripPrintPreview"
        Me.ToolStripPrintPreview.Size = New System.Drawing.Size(35, 25)
        Me.ToolStripPrintPreview.TabIndex = 35
        Me.ToolStripPrintPreview.Text = "ToolStrip1"
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintToolStripButton.Text = "&Print"
        Me.PrintToolStripButton.ToolTipText = "Print Preview"
        '
        'lblEmpTotals
        '
        Me.lblEmpTotals.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmpTotals.ForeColor = System.Drawing.Color.CadetBlue
        Me.lblEmpTotals.Location = New System.Drawing.Point(566, 11)
        Me.lblEmpTotals.Name = "lblEmpTotals"
        Me.lblEmpTotals.Size = New System.Drawing.Size(120, 18)
        Me.lblEmpTotals.TabIndex = 34
        Me.lblEmpTotals.Text = "Label23"
        Me.lblEmpTotals.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabHistory)
        Me.TabControl1.Controls.Add(Me.TabEmployeeTotals)
        Me.TabControl1.Controls.Add(Me.TabCompanyTotals)
        Me.TabControl1.Controls.Add(Me.TabAllEmployees)
        Me.TabControl1.Controls.Add(Me.TabSUTA)
        Me.HelpProvider.SetHelpString(Me.TabControl1, "Payment history and wage totals for the selected period. Amounts needed for quarte" & _
                "rly returns")
        Me.TabControl1.Location = New System.Drawing.Point(10, 34)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.HelpProvider.SetShowHelp(Me.TabControl1, True)
        Me.TabControl1.Size = New System.Drawing.Size(720, 184)
        Me.TabControl1.TabIndex = 26
        '
        'TabHistory
        '
        Me.TabHistory.Controls.Add(Me.WagesDataGridView)
        Me.TabHistory.Location = New System.Drawing.Point(4, 22)
        Me.TabHistory.Name = "TabHistory"
        Me.TabHistory.Size = New System.Drawing.Size(712, 158)
        Me.TabHistory.TabIndex = 2
        Me.TabHistory.Text = "History"
        Me.TabHistory.UseVisualStyleBackColor = True
        '
        'TabEmployeeTotals
        '
        Me.TabEmployeeTotals.Controls.Add(Me.GroupBox1)
        Me.HelpProvider.SetHelpString(Me.TabEmployeeTotals, "")
        Me.TabEmployeeTotals.Location = New System.Drawing.Point(4, 22)
        Me.TabEmployeeTotals.Name = "TabEmployeeTotals"
        Me.TabEmployeeTotals.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpProvider.SetShowHelp(Me.TabEmployeeTotals, True)
        Me.TabEmployeeTotals.Size = New System.Drawing.Size(712, 158)
        Me.TabEmployeeTotals.TabIndex = 0
        Me.TabEmployeeTotals.Text = "Employee Totals"
        Me.TabEmployeeTotals.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Label28)
        Me.GroupBox1.Controls.Add(Me.lblYTDAEIC)
        Me.GroupBox1.Controls.Add(Label22)
        Me.GroupBox1.Controls.Add(Me.lblYTDNet)
        Me.GroupBox1.Controls.Add(Label21)
        Me.GroupBox1.Controls.Add(Me.lblYTDMedicare)
        Me.GroupBox1.Controls.Add(Label20)
        Me.GroupBox1.Controls.Add(Me.lblYTDSS)
        Me.GroupBox1.Controls.Add(Label18)
        Me.GroupBox1.Controls.Add(Me.lblYTDFed)
        Me.GroupBox1.Controls.Add(Label19)
        Me.GroupBox1.Controls.Add(Me.lblYTDGross)
        Me.GroupBox1.Controls.Add(Label17)
        Me.GroupBox1.Controls.Add(Me.lblYTDOvertimeHours)
        Me.GroupBox1.Controls.Add(Label14)
        Me.GroupBox1.Controls.Add(Me.lblYTDHours)
        Me.GroupBox1.Location = New System.Drawing.Point(38, 22)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(460, 106)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        '
        'lblYTDAEIC
        '
        Me.lblYTDAEIC.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDAEIC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDAEIC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYTDAEIC.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDAEIC.Location = New System.Drawing.Point(379, 36)
        Me.lblYTDAEIC.Name = "lblYTDAEIC"
        Me.lblYTDAEIC.Size = New System.Drawing.Size(75, 16)
        Me.lblYTDAEIC.TabIndex = 34
        '
        'lblYTDNet
        '
        Me.lblYTDNet.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDNet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDNet.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYTDNet.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDNet.Location = New System.Drawing.Point(379, 55)
        Me.lblYTDNet.Name = "lblYTDNet"
        Me.lblYTDNet.Size = New System.Drawing.Size(75, 16)
        Me.lblYTDNet.TabIndex = 32
        '
        'lblYTDMedicare
        '
        Me.lblYTDMedicare.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDMedicare.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDMedicare.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYTDMedicare.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDMedicare.Location = New System.Drawing.Point(268, 56)
        Me.lblYTDMedicare.Name = "lblYTDMedicare"
        Me.lblYTDMedicare.Size = New System.Drawing.Size(75, 16)
        Me.lblYTDMedicare.TabIndex = 30
        '
        'lblYTDSS
        '
        Me.lblYTDSS.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDSS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDSS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYTDSS.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDSS.Location = New System.Drawing.Point(268, 37)
        Me.lblYTDSS.Name = "lblYTDSS"
        Me.lblYTDSS.Size = New System.Drawing.Size(75, 16)
        Me.lblYTDSS.TabIndex = 28
        '
        'lblYTDFed
        '
        Me.lblYTDFed.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDFed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDFed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYTDFed.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDFed.Location = New System.Drawing.Point(268, 18)
        Me.lblYTDFed.Name = "lblYTDFed"
        Me.lblYTDFed.Size = New System.Drawing.Size(75, 16)
        Me.lblYTDFed.TabIndex = 26
        '
        'lblYTDGross
        '
        Me.lblYTDGross.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDGross.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDGross.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYTDGross.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDGross.Location = New System.Drawing.Point(90, 56)
        Me.lblYTDGross.Name = "lblYTDGross"
        Me.lblYTDGross.Size = New System.Drawing.Size(75, 16)
        Me.lblYTDGross.TabIndex = 24
        '
        'lblYTDOvertimeHours
        '
        Me.lblYTDOvertimeHours.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDOvertimeHours.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDOvertimeHours.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYTDOvertimeHours.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDOvertimeHours.Location = New System.Drawing.Point(90, 37)
        Me.lblYTDOvertimeHours.Name = "lblYTDOvertimeHours"
        Me.lblYTDOvertimeHours.Size = New System.Drawing.Size(44, 16)
        Me.lblYTDOvertimeHours.TabIndex = 22
        '
        'lblYTDHours
        '
        Me.lblYTDHours.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDHours.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDHours.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYTDHours.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDHours.Location = New System.Drawing.Point(90, 18)
        Me.lblYTDHours.Name = "lblYTDHours"
        Me.lblYTDHours.Size = New System.Drawing.Size(44, 16)
        Me.lblYTDHours.TabIndex = 20
        '
        'TabCompanyTotals
        '
        Me.TabCompanyTotals.Controls.Add(Me.GroupBox2)
        Me.HelpProvider.SetHelpString(Me.TabCompanyTotals, "Shows the totals for the selected employee for the current period")
        Me.TabCompanyTotals.Location = New System.Drawing.Point(4, 22)
        Me.TabCompanyTotals.Name = "TabCompanyTotals"
        Me.TabCompanyTotals.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpProvider.SetShowHelp(Me.TabCompanyTotals, True)
        Me.TabCompanyTotals.Size = New System.Drawing.Size(712, 158)
        Me.TabCompanyTotals.TabIndex = 1
        Me.TabCompanyTotals.Text = "Company Totals"
        Me.TabCompanyTotals.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Label32)
        Me.GroupBox2.Controls.Add(Me.lblcoAEIC)
        Me.GroupBox2.Controls.Add(Label25)
        Me.GroupBox2.Controls.Add(Me.lblCoMedicare)
        Me.GroupBox2.Controls.Add(Label27)
        Me.GroupBox2.Controls.Add(Me.lblCoSS)
        Me.GroupBox2.Controls.Add(Label29)
        Me.GroupBox2.Controls.Add(Me.lblCoFed)
        Me.GroupBox2.Controls.Add(Label31)
        Me.GroupBox2.Controls.Add(Me.lblCoGross)
        Me.GroupBox2.Controls.Add(Label33)
        Me.GroupBox2.Controls.Add(Me.lblCoOvertimeHours)
        Me.GroupBox2.Controls.Add(Label35)
        Me.GroupBox2.Controls.Add(Me.lblCoHours)
        Me.HelpProvider.SetHelpString(Me.GroupBox2, "this is a groupbox")
        Me.GroupBox2.Location = New System.Drawing.Point(38, 22)
        Me.GroupBox2.Name = "GroupBox2"
        Me.HelpProvider.SetShowHelp(Me.GroupBox2, True)
        Me.GroupBox2.Size = New System.Drawing.Size(460, 106)
        Me.GroupBox2.TabIndex = 22
        Me.GroupBox2.TabStop = False
        '
        'lblcoAEIC
        '
        Me.lblcoAEIC.BackColor = System.Drawing.Color.Transparent
        Me.lblcoAEIC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcoAEIC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcoAEIC.ForeColor = System.Drawing.Color.Navy
        Me.lblcoAEIC.Location = New System.Drawing.Point(90, 75)
        Me.lblcoAEIC.Name = "lblcoAEIC"
        Me.lblcoAEIC.Size = New System.Drawing.Size(75, 16)
        Me.lblcoAEIC.TabIndex = 32
        '
        'lblCoMedicare
        '
        Me.lblCoMedicare.BackColor = System.Drawing.Color.Transparent
        Me.lblCoMedicare.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCoMedicare.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoMedicare.ForeColor = System.Drawing.Color.Navy
        Me.lblCoMedicare.Location = New System.Drawing.Point(268, 56)
        Me.lblCoMedicare.Name = "lblCoMedicare"
        Me.lblCoMedicare.Size = New System.Drawing.Size(75, 16)
        Me.lblCoMedicare.TabIndex = 30
        '
        'lblCoSS
        '
        Me.lblCoSS.BackColor = System.Drawing.Color.Transparent
        Me.lblCoSS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCoSS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoSS.ForeColor = System.Drawing.Color.Navy
        Me.lblCoSS.Location = New System.Drawing.Point(268, 37)
        Me.lblCoSS.Name = "lblCoSS"
        Me.lblCoSS.Size = New System.Drawing.Size(75, 16)
        Me.lblCoSS.TabIndex = 28
        '
        'lblCoFed
        '
        Me.lblCoFed.BackColor = System.Drawing.Color.Transparent
        Me.lblCoFed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCoFed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoFed.ForeColor = System.Drawing.Color.Navy
        Me.lblCoFed.Location = New System.Drawing.Point(268, 18)
        Me.lblCoFed.Name = "lblCoFed"
        Me.lblCoFed.Size = New System.Drawing.Size(75, 16)
        Me.lblCoFed.TabIndex = 26
        '
        'lblCoGross
        '
        Me.lblCoGross.BackColor = System.Drawing.Color.Transparent
        Me.lblCoGross.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCoGross.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoGross.ForeColor = System.Drawing.Color.Navy
        Me.lblCoGross.Location = New System.Drawing.Point(90, 56)
        Me.lblCoGross.Name = "lblCoGross"
        Me.lblCoGross.Size = New System.Drawing.Size(75, 16)
        Me.lblCoGross.TabIndex = 24
        '
        'lblCoOvertimeHours
        '
        Me.lblCoOvertimeHours.BackColor = System.Drawing.Color.Transparent
        Me.lblCoOvertimeHours.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCoOvertimeHours.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoOvertimeHours.ForeColor = System.Drawing.Color.Navy
        Me.lblCoOvertimeHours.Location = New System.Drawing.Point(90, 37)
        Me.lblCoOvertimeHours.Name = "lblCoOvertimeHours"
        Me.lblCoOvertimeHours.Size = New System.Drawing.Size(44, 16)
        Me.lblCoOvertimeHours.TabIndex = 22
        '
        'lblCoHours
        '
        Me.lblCoHours.BackColor = System.Drawing.Color.Transparent
        Me.lblCoHours.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCoHours.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoHours.ForeColor = System.Drawing.Color.Navy
        Me.lblCoHours.Location = New System.Drawing.Point(90, 18)
        Me.lblCoHours.Name = "lblCoHours"
        Me.lblCoHours.Size = New System.Drawing.Size(44, 16)
        Me.lblCoHours.TabIndex = 20
        '
        'TabAllEmployees
        '
        Me.TabAllEmployees.Controls.Add(Me.ListViewAll)
        Me.TabAllEmployees.Location = New System.Drawing.Point(4, 22)
        Me.TabAllEmployees.Name = "TabAllEmployees"
        Me.TabAllEmployees.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAllEmployees.Size = New System.Drawing.Size(712, 158)
        Me.TabAllEmployees.TabIndex = 3
        Me.TabAllEmployees.Text = "All Employees"
        Me.TabAllEmployees.UseVisualStyleBackColor = True
        '
        'ListViewAll
        '
        Me.ListViewAll.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.CheckNumber, Me.PeriodEnding, Me.CheckPaidDate, Me.GrossAmount, Me.Tips, Me.NetAmount})
        Me.ListViewAll.Location = New System.Drawing.Point(36, 4)
        Me.ListViewAll.Name = "ListViewAll"
        Me.ListViewAll.Size = New System.Drawing.Size(506, 148)
        Me.ListViewAll.TabIndex = 37
        Me.ListViewAll.UseCompatibleStateImageBehavior = False
        Me.ListViewAll.View = System.Windows.Forms.View.Details
        '
        'CheckNumber
        '
        Me.CheckNumber.Text = "Check No"
        Me.CheckNumber.Width = 80
        '
        'PeriodEnding
        '
        Me.PeriodEnding.Text = "Period Ending"
        Me.PeriodEnding.Width = 84
        '
        'CheckPaidDate
        '
        Me.CheckPaidDate.Text = "Check Date"
        Me.CheckPaidDate.Width = 84
        '
        'GrossAmount
        '
        Me.GrossAmount.Text = "Gross Amount"
        Me.GrossAmount.Width = 86
        '
        'Tips
        '
        Me.Tips.Text = "Tips"
        '
        'NetAmount
        '
        Me.NetAmount.Text = "Net Amount"
        Me.NetAmount.Width = 86
        '
        'TabSUTA
        '
        Me.TabSUTA.Controls.Add(lblSUTACap)
        Me.TabSUTA.Controls.Add(Label39)
        Me.TabSUTA.Controls.Add(Me.lblTaxableWages)
        Me.TabSUTA.Controls.Add(Me.lblInExcessOfSutaCap)
        Me.TabSUTA.Controls.Add(Label34)
        Me.TabSUTA.Controls.Add(Label36)
        Me.TabSUTA.Controls.Add(Me.lblGrossWages)
        Me.TabSUTA.Controls.Add(Me.ListViewSummary)
        Me.TabSUTA.Location = New System.Drawing.Point(4, 22)
        Me.TabSUTA.Name = "TabSUTA"
        Me.TabSUTA.Padding = New System.Windows.Forms.Padding(3)
        Me.TabSUTA.Size = New System.Drawing.Size(712, 158)
        Me.TabSUTA.TabIndex = 4
        Me.TabSUTA.Text = "State Unemployment Wages this Qtr"
        Me.TabSUTA.UseVisualStyleBackColor = True
        '
        'lblTaxableWages
        '
        Me.lblTaxableWages.BackColor = System.Drawing.Color.Transparent
        Me.lblTaxableWages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTaxableWages.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaxableWages.ForeColor = System.Drawing.Color.Navy
        Me.lblTaxableWages.Location = New System.Drawing.Point(578, 78)
        Me.lblTaxableWages.Name = "lblTaxableWages"
        Me.lblTaxableWages.Size = New System.Drawing.Size(75, 16)
        Me.lblTaxableWages.TabIndex = 43
        '
        'lblInExcessOfSutaCap
        '
        Me.lblInExcessOfSutaCap.BackColor = System.Drawing.Color.Transparent
        Me.lblInExcessOfSutaCap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInExcessOfSutaCap.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInExcessOfSutaCap.ForeColor = System.Drawing.Color.Navy
        Me.lblInExcessOfSutaCap.Location = New System.Drawing.Point(578, 51)
        Me.lblInExcessOfSutaCap.Name = "lblInExcessOfSutaCap"
        Me.lblInExcessOfSutaCap.Size = New System.Drawing.Size(75, 16)
        Me.lblInExcessOfSutaCap.TabIndex = 42
        '
        'lblGrossWages
        '
        Me.lblGrossWages.BackColor = System.Drawing.Color.Transparent
        Me.lblGrossWages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGrossWages.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrossWages.ForeColor = System.Drawing.Color.Navy
        Me.lblGrossWages.Location = New System.Drawing.Point(578, 26)
        Me.lblGrossWages.Name = "lblGrossWages"
        Me.lblGrossWages.Size = New System.Drawing.Size(75, 16)
        Me.lblGrossWages.TabIndex = 39
        '
        'ListViewSummary
        '
        Me.ListViewSummary.AllowColumnReorder = True
        Me.ListViewSummary.AutoArrange = False
        Me.ListViewSummary.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.SSN, Me.LastName, Me.MI, Me.FirstName, Me.GrossWages})
        Me.ListViewSummary.FullRowSelect = True
        Me.ListViewSummary.GridLines = True
        Me.ListViewSummary.HideSelection = False
        Me.ListViewSummary.Location = New System.Drawing.Point(3, 7)
        Me.ListViewSummary.Name = "ListViewSummary"
        Me.ListViewSummary.ShowGroups = False
        Me.ListViewSummary.Size = New System.Drawing.Size(441, 147)
        Me.ListViewSummary.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListViewSummary.TabIndex = 38
        Me.ListViewSummary.UseCompatibleStateImageBehavior = False
        Me.ListViewSummary.View = System.Windows.Forms.View.Details
        '
        'SSN
        '
        Me.SSN.Text = "SSN"
        Me.SSN.Width = 80
        '
        'LastName
        '
        Me.LastName.Text = "Last Name"
        Me.LastName.Width = 100
        '
        'MI
        '
        Me.MI.Text = "MI"
        Me.MI.Width = 30
        '
        'FirstName
        '
        Me.FirstName.Text = "First Name"
        Me.FirstName.Width = 100
        '
        'GrossWages
        '
        Me.GrossWages.Text = "Gross Wages"
        Me.GrossWages.Width = 100
        '
        'WagesTableAdapter
        '
        Me.WagesTableAdapter.ClearBeforeFill = True
        '
        'AllowanceTableAdapter
        '
        Me.AllowanceTableAdapter.ClearBeforeFill = True
        '
        'EmployeesTableAdapter
        '
        Me.EmployeesTableAdapter.ClearBeforeFill = True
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
        'ToolTip1
        '
        Me.ToolTip1.ForeColor = System.Drawing.Color.Navy
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipTitle = "Please Note"
        '
        'Forms941BindingSource
        '
        Me.Forms941BindingSource.DataMember = "Forms941"
        Me.Forms941BindingSource.DataSource = Me.EzWagezDataSet
        '
        'Forms941TableAdapter
        '
        Me.Forms941TableAdapter.ClearBeforeFill = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'ToolStripButtonPurge
        '
        Me.ToolStripButtonPurge.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonPurge.ForeColor = System.Drawing.Color.SteelBlue
        Me.ToolStripButtonPurge.Image = CType(resources.GetObject("ToolStripButtonPurge.Image"), System.Drawing.Image)
        Me.ToolStripButtonPurge.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonPurge.Name = "ToolStripButtonPurge"
        Me.ToolStripButtonPurge.Size = New System.Drawing.Size(39, 22)
        Me.ToolStripButtonPurge.Text = "Purge"
        '
        'PayChecks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Ivory
        Me.ClientSize = New System.Drawing.Size(738, 428)
        Me.Controls.Add(Me.grpView)
        Me.Controls.Add(Me.grpButtons)
        Me.Controls.Add(Me.WagesBindingNavigator)
        Me.Controls.Add(Me.grpModify)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "FormattedName", True))
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PayChecks"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "PayChecks"
        CType(Me.AllowanceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EzWagezDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WagesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        ' Mono refuses a sort while the binding source is being initialized.
        Me.WagesBindingSource.Sort = "CheckDate desc"
        Me.grpModify.ResumeLayout(False)
        Me.grpModify.PerformLayout()
        Me.GroupTaxes.ResumeLayout(False)
        Me.GroupTaxes.PerformLayout()
        Me.GroupEarnings.ResumeLayout(False)
        Me.GroupEarnings.PerformLayout()
        Me.GroupHours.ResumeLayout(False)
        Me.GroupHours.PerformLayout()
        Me.grpView.ResumeLayout(False)
        Me.grpView.PerformLayout()
        Me.GroupTaxesView.ResumeLayout(False)
        Me.GroupTaxesView.PerformLayout()
        Me.GroupHoursView.ResumeLayout(False)
        Me.GroupEarningsView.ResumeLayout(False)
        Me.GroupEarningsView.PerformLayout()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WagesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WagesBindingNavigator.ResumeLayout(False)
        Me.WagesBindingNavigator.PerformLayout()
        Me.grpButtons.ResumeLayout(False)
        Me.grpButtons.PerformLayout()
        Me.ToolStripPrintPreview.ResumeLayout(False)
        Me.ToolStripPrintPreview.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabHistory.ResumeLayout(False)
        Me.TabEmployeeTotals.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabCompanyTotals.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TabAllEmployees.ResumeLayout(False)
        Me.TabSUTA.ResumeLayout(False)
        CType(Me.AEICBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Forms941BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
