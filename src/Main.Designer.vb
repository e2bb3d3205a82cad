<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Dim SSNLabel As System.Windows.Forms.Label
        Dim FirstNameLabel As System.Windows.Forms.Label
        Dim MILabel As System.Windows.Forms.Label
        Dim LastNameLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim StateLabel As System.Windows.Forms.Label
        Dim ZipLabel As System.Windows.Forms.Label
        Dim HomePhoneLabel As System.Windows.Forms.Label
        Dim CellPhoneLabel As System.Windows.Forms.Label
        Dim HireDateLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim AllowancesLabel As System.Windows.Forms.Label
        Dim FilingStatusLabel As System.Windows.Forms.Label
        Dim PayPeriodLabel As System.Windows.Forms.Label
        Dim PayTypeLabel As System.Windows.Forms.Label
        Dim RateLabel As System.Windows.Forms.Label
        Dim AEICLabel As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim EmployeesDataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DOBLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.EmployeesDataGridView = New System.Windows.Forms.DataGridView
        Me.FormattedNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EmployeesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EzWagezDataSet = New EzWagez.EzWagezDataSet
        Me.PanelEmplDetail = New System.Windows.Forms.Panel
        Me.DOBDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.TerminationDateLabel = New System.Windows.Forms.Label
        Me.AllowancesTextBox = New System.Windows.Forms.TextBox
        Me.RateTextBox = New System.Windows.Forms.TextBox
        Me.CellPhoneTextBox = New System.Windows.Forms.MaskedTextBox
        Me.HomePhoneTextBox = New System.Windows.Forms.MaskedTextBox
        Me.OvertimeRateLabel = New System.Windows.Forms.Label
        Me.lblBoth = New System.Windows.Forms.Label
        Me.cboPaytype = New System.Windows.Forms.ComboBox
        Me.cboPayperiod = New System.Windows.Forms.ComboBox
        Me.cboFilingStatus = New System.Windows.Forms.ComboBox
        Me.DateTimePickerEnd = New System.Windows.Forms.DateTimePicker
        Me.DateTimePickerStart = New System.Windows.Forms.DateTimePicker
        Me.cboStatus = New System.Windows.Forms.ComboBox
        Me.SSNTextBox = New System.Windows.Forms.MaskedTextBox
        Me.FirstNameTextBox = New System.Windows.Forms.TextBox
        Me.MITextBox = New System.Windows.Forms.TextBox
        Me.LastNameTextBox = New System.Windows.Forms.TextBox
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.StateTextBox = New System.Windows.Forms.TextBox
        Me.ZipTextBox = New System.Windows.Forms.TextBox
        Me.OvertimeRateTextBox = New System.Windows.Forms.TextBox
        Me.AEICCheckBox = New System.Windows.Forms.CheckBox
        Me.BothSpousesFilingCertCheckBox = New System.Windows.Forms.CheckBox
        Me.NotesTextBox = New System.Windows.Forms.TextBox
        Me.EmployeesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCancel = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteEmployee = New System.Windows.Forms.ToolStripButton
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SplitterVert = New System.Windows.Forms.Splitter
        Me.WagesDataGridView = New System.Windows.Forms.DataGridView
        Me.Gross = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitterHorz = New System.Windows.Forms.Splitter
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.WagesTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.WagesTableAdapter
        Me.AllowanceTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.AllowanceTableAdapter
        Me.EmployeesTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.EmployeesTableAdapter
        SSNLabel = New System.Windows.Forms.Label
        FirstNameLabel = New System.Windows.Forms.Label
        MILabel = New System.Windows.Forms.Label
        LastNameLabel = New System.Windows.Forms.Label
        AddressLabel = New System.Windows.Forms.Label
        CityLabel = New System.Windows.Forms.Label
        StateLabel = New System.Windows.Forms.Label
        ZipLabel = New System.Windows.Forms.Label
        HomePhoneLabel = New System.Windows.Forms.Label
        CellPhoneLabel = New System.Windows.Forms.Label
        HireDateLabel = New System.Windows.Forms.Label
        StatusLabel = New System.Windows.Forms.Label
        AllowancesLabel = New System.Windows.Forms.Label
        FilingStatusLabel = New System.Windows.Forms.Label
        PayPeriodLabel = New System.Windows.Forms.Label
        PayTypeLabel = New System.Windows.Forms.Label
        RateLabel = New System.Windows.Forms.Label
        AEICLabel = New System.Windows.Forms.Label
        NotesLabel = New System.Windows.Forms.Label
        DOBLabel = New System.Windows.Forms.Label
        CType(Me.EmployeesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EzWagezDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEmplDetail.SuspendLayout()
        CType(Me.EmployeesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EmployeesBindingNavigator.SuspendLayout()
        CType(Me.WagesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SSNLabel
        '
        SSNLabel.AutoSize = True
        SSNLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SSNLabel.ForeColor = System.Drawing.Color.SteelBlue
        SSNLabel.Location = New System.Drawing.Point(75, 25)
        SSNLabel.Name = "SSNLabel"
        SSNLabel.Size = New System.Drawing.Size(35, 15)
        SSNLabel.TabIndex = 2
        SSNLabel.Text = "SSN:"
        '
        'FirstNameLabel
        '
        FirstNameLabel.AutoSize = True
        FirstNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FirstNameLabel.ForeColor = System.Drawing.Color.SteelBlue
        FirstNameLabel.Location = New System.Drawing.Point(39, 51)
        FirstNameLabel.Name = "FirstNameLabel"
        FirstNameLabel.Size = New System.Drawing.Size(71, 15)
        FirstNameLabel.TabIndex = 4
        FirstNameLabel.Text = "First Name:"
        '
        'MILabel
        '
        MILabel.AutoSize = True
        MILabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MILabel.ForeColor = System.Drawing.Color.SteelBlue
        MILabel.Location = New System.Drawing.Point(88, 77)
        MILabel.Name = "MILabel"
        MILabel.Size = New System.Drawing.Size(22, 15)
        MILabel.TabIndex = 6
        MILabel.Text = "MI:"
        '
        'LastNameLabel
        '
        LastNameLabel.AutoSize = True
        LastNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LastNameLabel.ForeColor = System.Drawing.Color.SteelBlue
        LastNameLabel.Location = New System.Drawing.Point(39, 103)
        LastNameLabel.Name = "LastNameLabel"
        LastNameLabel.Size = New System.Drawing.Size(71, 15)
        LastNameLabel.TabIndex = 8
        LastNameLabel.Text = "Last Name:"
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AddressLabel.ForeColor = System.Drawing.Color.SteelBlue
        AddressLabel.Location = New System.Drawing.Point(54, 141)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(56, 15)
        AddressLabel.TabIndex = 12
        AddressLabel.Text = "Address:"
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        CityLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CityLabel.ForeColor = System.Drawing.Color.SteelBlue
        CityLabel.Location = New System.Drawing.Point(80, 167)
        CityLabel.Name = "CityLabel"
        CityLabel.Size = New System.Drawing.Size(30, 15)
        CityLabel.TabIndex = 14
        CityLabel.Text = "City:"
        '
        'StateLabel
        '
        StateLabel.AutoSize = True
        StateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StateLabel.ForeColor = System.Drawing.Color.SteelBlue
        StateLabel.Location = New System.Drawing.Point(72, 193)
        StateLabel.Name = "StateLabel"
        StateLabel.Size = New System.Drawing.Size(38, 15)
        StateLabel.TabIndex = 16
        StateLabel.Text = "State:"
        '
        'ZipLabel
        '
        ZipLabel.AutoSize = True
        ZipLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ZipLabel.ForeColor = System.Drawing.Color.SteelBlue
        ZipLabel.Location = New System.Drawing.Point(83, 219)
        ZipLabel.Name = "ZipLabel"
        ZipLabel.Size = New System.Drawing.Size(27, 15)
        ZipLabel.TabIndex = 18
        ZipLabel.Text = "Zip:"
        '
        'HomePhoneLabel
        '
        HomePhoneLabel.AutoSize = True
        HomePhoneLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HomePhoneLabel.ForeColor = System.Drawing.Color.SteelBlue
        HomePhoneLabel.Location = New System.Drawing.Point(27, 283)
        HomePhoneLabel.Name = "HomePhoneLabel"
        HomePhoneLabel.Size = New System.Drawing.Size(83, 15)
        HomePhoneLabel.TabIndex = 20
        HomePhoneLabel.Text = "Home Phone:"
        '
        'CellPhoneLabel
        '
        CellPhoneLabel.AutoSize = True
        CellPhoneLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CellPhoneLabel.ForeColor = System.Drawing.Color.SteelBlue
        CellPhoneLabel.Location = New System.Drawing.Point(39, 311)
        CellPhoneLabel.Name = "CellPhoneLabel"
        CellPhoneLabel.Size = New System.Drawing.Size(71, 15)
        CellPhoneLabel.TabIndex = 22
        CellPhoneLabel.Text = "Cell Phone:"
        '
        'HireDateLabel
        '
        HireDateLabel.AutoSize = True
        HireDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HireDateLabel.ForeColor = System.Drawing.Color.SteelBlue
        HireDateLabel.Location = New System.Drawing.Point(48, 375)
        HireDateLabel.Name = "HireDateLabel"
        HireDateLabel.Size = New System.Drawing.Size(62, 15)
        HireDateLabel.TabIndex = 24
        HireDateLabel.Text = "Hire Date:"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StatusLabel.ForeColor = System.Drawing.Color.SteelBlue
        StatusLabel.Location = New System.Drawing.Point(65, 345)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(45, 15)
        StatusLabel.TabIndex = 28
        StatusLabel.Text = "Status:"
        '
        'AllowancesLabel
        '
        AllowancesLabel.AutoSize = True
        AllowancesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AllowancesLabel.ForeColor = System.Drawing.Color.SteelBlue
        AllowancesLabel.Location = New System.Drawing.Point(37, 407)
        AllowancesLabel.Name = "AllowancesLabel"
        AllowancesLabel.Size = New System.Drawing.Size(73, 15)
        AllowancesLabel.TabIndex = 30
        AllowancesLabel.Text = "Allowances:"
        '
        'FilingStatusLabel
        '
        FilingStatusLabel.AutoSize = True
        FilingStatusLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FilingStatusLabel.ForeColor = System.Drawing.Color.SteelBlue
        FilingStatusLabel.Location = New System.Drawing.Point(32, 436)
        FilingStatusLabel.Name = "FilingStatusLabel"
        FilingStatusLabel.Size = New System.Drawing.Size(78, 15)
        FilingStatusLabel.TabIndex = 32
        FilingStatusLabel.Text = "Filing Status:"
        '
        'PayPeriodLabel
        '
        PayPeriodLabel.AutoSize = True
        PayPeriodLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PayPeriodLabel.ForeColor = System.Drawing.Color.SteelBlue
        PayPeriodLabel.Location = New System.Drawing.Point(41, 462)
        PayPeriodLabel.Name = "PayPeriodLabel"
        PayPeriodLabel.Size = New System.Drawing.Size(69, 15)
        PayPeriodLabel.TabIndex = 34
        PayPeriodLabel.Text = "Pay Period:"
        '
        'PayTypeLabel
        '
        PayTypeLabel.AutoSize = True
        PayTypeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PayTypeLabel.ForeColor = System.Drawing.Color.SteelBlue
        PayTypeLabel.Location = New System.Drawing.Point(51, 488)
        PayTypeLabel.Name = "PayTypeLabel"
        PayTypeLabel.Size = New System.Drawing.Size(59, 15)
        PayTypeLabel.TabIndex = 36
        PayTypeLabel.Text = "Pay Type:"
        '
        'RateLabel
        '
        RateLabel.AutoSize = True
        RateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RateLabel.ForeColor = System.Drawing.Color.SteelBlue
        RateLabel.Location = New System.Drawing.Point(74, 517)
        RateLabel.Name = "RateLabel"
        RateLabel.Size = New System.Drawing.Size(36, 15)
        RateLabel.TabIndex = 38
        RateLabel.Text = "Rate:"
        '
        'AEICLabel
        '
        AEICLabel.AutoSize = True
        AEICLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AEICLabel.ForeColor = System.Drawing.Color.SteelBlue
        AEICLabel.Location = New System.Drawing.Point(226, 518)
        AEICLabel.Name = "AEICLabel"
        AEICLabel.Size = New System.Drawing.Size(34, 15)
        AEICLabel.TabIndex = 42
        AEICLabel.Text = "AEIC"
        '
        'NotesLabel
        '
        NotesLabel.AutoSize = True
        NotesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NotesLabel.ForeColor = System.Drawing.Color.SteelBlue
        NotesLabel.Location = New System.Drawing.Point(284, 50)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.Size = New System.Drawing.Size(43, 15)
        NotesLabel.TabIndex = 46
        NotesLabel.Text = "Notes:"
        '
        'DOBLabel
        '
        DOBLabel.AutoSize = True
        DOBLabel.Location = New System.Drawing.Point(72, 253)
        DOBLabel.Name = "DOBLabel"
        DOBLabel.Size = New System.Drawing.Size(36, 15)
        DOBLabel.TabIndex = 64
        DOBLabel.Text = "DOB:"
        '
        'EmployeesDataGridView
        '
        Me.EmployeesDataGridView.AllowUserToAddRows = False
        Me.EmployeesDataGridView.AllowUserToDeleteRows = False
        Me.EmployeesDataGridView.AllowUserToResizeRows = False
        Me.EmployeesDataGridView.AutoGenerateColumns = False
        Me.EmployeesDataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.EmployeesDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        EmployeesDataGridViewCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        EmployeesDataGridViewCellStyle.BackColor = System.Drawing.Color.White
        EmployeesDataGridViewCellStyle.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EmployeesDataGridViewCellStyle.ForeColor = System.Drawing.Color.Blue
        EmployeesDataGridViewCellStyle.SelectionBackColor = System.Drawing.SystemColors.Highlight
        EmployeesDataGridViewCellStyle.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        EmployeesDataGridViewCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EmployeesDataGridView.ColumnHeadersDefaultCellStyle = EmployeesDataGridViewCellStyle
        Me.EmployeesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EmployeesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FormattedNameDataGridViewTextBoxColumn})
        Me.EmployeesDataGridView.DataSource = Me.EmployeesBindingSource
        DataGridViewCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle.SelectionBackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle.SelectionForeColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.EmployeesDataGridView.DefaultCellStyle = DataGridViewCellStyle
        Me.EmployeesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EmployeesDataGridView.Location = New System.Drawing.Point(0, 23)
        Me.EmployeesDataGridView.Name = "EmployeesDataGridView"
        Me.EmployeesDataGridView.ReadOnly = True
        Me.EmployeesDataGridView.RowHeadersVisible = False
        Me.EmployeesDataGridView.RowTemplate.ReadOnly = True
        Me.EmployeesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.EmployeesDataGridView.Size = New System.Drawing.Size(339, 723)
        Me.EmployeesDataGridView.TabIndex = 0
        Me.EmployeesDataGridView.Tag = "Current"
        '
        'FormattedNameDataGridViewTextBoxColumn
        '
        Me.FormattedNameDataGridViewTextBoxColumn.DataPropertyName = "FormattedName"
        Me.FormattedNameDataGridViewTextBoxColumn.HeaderText = "Current Employees"
        Me.FormattedNameDataGridViewTextBoxColumn.Name = "FormattedNameDataGridViewTextBoxColumn"
        Me.FormattedNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.FormattedNameDataGridViewTextBoxColumn.Width = 320
        '
        'EmployeesBindingSource
        '
        Me.EmployeesBindingSource.DataMember = "Employees"
        Me.EmployeesBindingSource.DataSource = Me.EzWagezDataSet
        Me.EmployeesBindingSource.Filter = "Status='Active'"
        '
        'EzWagezDataSet
        '
        Me.EzWagezDataSet.DataSetName = "EzWagezDataSet"
        Me.EzWagezDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelEmplDetail
        '
        Me.PanelEmplDetail.AutoScroll = True
        Me.PanelEmplDetail.BackColor = System.Drawing.Color.White
        Me.PanelEmplDetail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelEmplDetail.Controls.Add(DOBLabel)
        Me.PanelEmplDetail.Controls.Add(Me.DOBDateTimePicker)
        Me.PanelEmplDetail.Controls.Add(Me.TerminationDateLabel)
        Me.PanelEmplDetail.Controls.Add(Me.AllowancesTextBox)
        Me.PanelEmplDetail.Controls.Add(Me.RateTextBox)
        Me.PanelEmplDetail.Controls.Add(Me.CellPhoneTextBox)
        Me.PanelEmplDetail.Controls.Add(Me.HomePhoneTextBox)
        Me.PanelEmplDetail.Controls.Add(Me.OvertimeRateLabel)
        Me.PanelEmplDetail.Controls.Add(Me.lblBoth)
        Me.PanelEmplDetail.Controls.Add(Me.cboPaytype)
        Me.PanelEmplDetail.Controls.Add(Me.cboPayperiod)
        Me.PanelEmplDetail.Controls.Add(Me.cboFilingStatus)
        Me.PanelEmplDetail.Controls.Add(Me.DateTimePickerEnd)
        Me.PanelEmplDetail.Controls.Add(Me.DateTimePickerStart)
        Me.PanelEmplDetail.Controls.Add(Me.cboStatus)
        Me.PanelEmplDetail.Controls.Add(Me.SSNTextBox)
        Me.PanelEmplDetail.Controls.Add(SSNLabel)
        Me.PanelEmplDetail.Controls.Add(FirstNameLabel)
        Me.PanelEmplDetail.Controls.Add(Me.FirstNameTextBox)
        Me.PanelEmplDetail.Controls.Add(MILabel)
        Me.PanelEmplDetail.Controls.Add(Me.MITextBox)
        Me.PanelEmplDetail.Controls.Add(LastNameLabel)
        Me.PanelEmplDetail.Controls.Add(Me.LastNameTextBox)
        Me.PanelEmplDetail.Controls.Add(AddressLabel)
        Me.PanelEmplDetail.Controls.Add(Me.AddressTextBox)
        Me.PanelEmplDetail.Controls.Add(CityLabel)
        Me.PanelEmplDetail.Controls.Add(Me.CityTextBox)
        Me.PanelEmplDetail.Controls.Add(StateLabel)
        Me.PanelEmplDetail.Controls.Add(Me.StateTextBox)
        Me.PanelEmplDetail.Controls.Add(ZipLabel)
        Me.PanelEmplDetail.Controls.Add(Me.ZipTextBox)
        Me.PanelEmplDetail.Controls.Add(HomePhoneLabel)
        Me.PanelEmplDetail.Controls.Add(CellPhoneLabel)
        Me.PanelEmplDetail.Controls.Add(HireDateLabel)
        Me.PanelEmplDetail.Controls.Add(StatusLabel)
        Me.PanelEmplDetail.Controls.Add(AllowancesLabel)
        Me.PanelEmplDetail.Controls.Add(FilingStatusLabel)
        Me.PanelEmplDetail.Controls.Add(PayPeriodLabel)
        Me.PanelEmplDetail.Controls.Add(PayTypeLabel)
        Me.PanelEmplDetail.Controls.Add(RateLabel)
        Me.PanelEmplDetail.Controls.Add(Me.OvertimeRateTextBox)
        Me.PanelEmplDetail.Controls.Add(AEICLabel)
        Me.PanelEmplDetail.Controls.Add(Me.AEICCheckBox)
        Me.PanelEmplDetail.Controls.Add(Me.BothSpousesFilingCertCheckBox)
        Me.PanelEmplDetail.Controls.Add(NotesLabel)
        Me.PanelEmplDetail.Controls.Add(Me.NotesTextBox)
        Me.PanelEmplDetail.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelEmplDetail.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEmplDetail.ForeColor = System.Drawing.Color.SteelBlue
        Me.PanelEmplDetail.Location = New System.Drawing.Point(349, 0)
        Me.PanelEmplDetail.Name = "PanelEmplDetail"
        Me.PanelEmplDetail.Size = New System.Drawing.Size(679, 746)
        Me.PanelEmplDetail.TabIndex = 4
        '
        'DOBDateTimePicker
        '
        Me.DOBDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.EmployeesBindingSource, "DOB", True))
        Me.DOBDateTimePicker.Enabled = False
        Me.DOBDateTimePicker.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOBDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DOBDateTimePicker.Location = New System.Drawing.Point(114, 249)
        Me.DOBDateTimePicker.Name = "DOBDateTimePicker"
        Me.DOBDateTimePicker.Size = New System.Drawing.Size(96, 22)
        Me.DOBDateTimePicker.TabIndex = 8
        '
        'TerminationDateLabel
        '
        Me.TerminationDateLabel.AutoSize = True
        Me.TerminationDateLabel.Location = New System.Drawing.Point(236, 375)
        Me.TerminationDateLabel.Name = "TerminationDateLabel"
        Me.TerminationDateLabel.Size = New System.Drawing.Size(105, 15)
        Me.TerminationDateLabel.TabIndex = 64
        Me.TerminationDateLabel.Text = "Termination Date:"
        '
        'AllowancesTextBox
        '
        Me.AllowancesTextBox.BackColor = System.Drawing.Color.White
        Me.AllowancesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "Allowances", True))
        Me.AllowancesTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllowancesTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.AllowancesTextBox.Location = New System.Drawing.Point(114, 404)
        Me.AllowancesTextBox.MaxLength = 2
        Me.AllowancesTextBox.Name = "AllowancesTextBox"
        Me.AllowancesTextBox.ReadOnly = True
        Me.AllowancesTextBox.Size = New System.Drawing.Size(38, 22)
        Me.AllowancesTextBox.TabIndex = 14
        '
        'RateTextBox
        '
        Me.RateTextBox.BackColor = System.Drawing.Color.White
        Me.RateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "Rate", True))
        Me.RateTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RateTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.RateTextBox.Location = New System.Drawing.Point(114, 515)
        Me.RateTextBox.Name = "RateTextBox"
        Me.RateTextBox.ReadOnly = True
        Me.RateTextBox.Size = New System.Drawing.Size(78, 22)
        Me.RateTextBox.TabIndex = 18
        '
        'CellPhoneTextBox
        '
        Me.CellPhoneTextBox.BackColor = System.Drawing.Color.White
        Me.CellPhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "CellPhone", True))
        Me.CellPhoneTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellPhoneTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.CellPhoneTextBox.Location = New System.Drawing.Point(114, 308)
        Me.CellPhoneTextBox.Mask = "(999) 000-0000"
        Me.CellPhoneTextBox.Name = "CellPhoneTextBox"
        Me.CellPhoneTextBox.Size = New System.Drawing.Size(98, 22)
        Me.CellPhoneTextBox.TabIndex = 10
        '
        'HomePhoneTextBox
        '
        Me.HomePhoneTextBox.BackColor = System.Drawing.Color.White
        Me.HomePhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "HomePhone", True))
        Me.HomePhoneTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomePhoneTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.HomePhoneTextBox.Location = New System.Drawing.Point(114, 280)
        Me.HomePhoneTextBox.Mask = "(999) 000-0000"
        Me.HomePhoneTextBox.Name = "HomePhoneTextBox"
        Me.HomePhoneTextBox.Size = New System.Drawing.Size(98, 22)
        Me.HomePhoneTextBox.TabIndex = 9
        '
        'OvertimeRateLabel
        '
        Me.OvertimeRateLabel.AutoSize = True
        Me.OvertimeRateLabel.Location = New System.Drawing.Point(20, 544)
        Me.OvertimeRateLabel.Name = "OvertimeRateLabel"
        Me.OvertimeRateLabel.Size = New System.Drawing.Size(88, 15)
        Me.OvertimeRateLabel.TabIndex = 59
        Me.OvertimeRateLabel.Text = "Overtime Rate:"
        '
        'lblBoth
        '
        Me.lblBoth.AutoSize = True
        Me.lblBoth.Location = New System.Drawing.Point(284, 518)
        Me.lblBoth.Name = "lblBoth"
        Me.lblBoth.Size = New System.Drawing.Size(118, 15)
        Me.lblBoth.TabIndex = 58
        Me.lblBoth.Text = "Both Spouses Filing"
        '
        'cboPaytype
        '
        Me.cboPaytype.BackColor = System.Drawing.Color.White
        Me.cboPaytype.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboPaytype.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "PayType", True))
        Me.cboPaytype.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.EmployeesBindingSource, "PayType", True))
        Me.cboPaytype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPaytype.Enabled = False
        Me.cboPaytype.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPaytype.ForeColor = System.Drawing.Color.DarkBlue
        Me.cboPaytype.FormattingEnabled = True
        Me.cboPaytype.Items.AddRange(New Object() {"Hourly", "Salaried"})
        Me.cboPaytype.Location = New System.Drawing.Point(114, 486)
        Me.cboPaytype.Name = "cboPaytype"
        Me.cboPaytype.Size = New System.Drawing.Size(155, 24)
        Me.cboPaytype.TabIndex = 17
        Me.cboPaytype.Tag = ""
        '
        'cboPayperiod
        '
        Me.cboPayperiod.BackColor = System.Drawing.Color.White
        Me.cboPayperiod.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboPayperiod.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "PayPeriod", True))
        Me.cboPayperiod.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.EmployeesBindingSource, "PayPeriod", True))
        Me.cboPayperiod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayperiod.Enabled = False
        Me.cboPayperiod.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPayperiod.ForeColor = System.Drawing.Color.DarkBlue
        Me.cboPayperiod.FormattingEnabled = True
        Me.cboPayperiod.Items.AddRange(New Object() {"Daily", "Weekly", "Biweekly", "Semimonthly", "Monthly"})
        Me.cboPayperiod.Location = New System.Drawing.Point(114, 458)
        Me.cboPayperiod.Name = "cboPayperiod"
        Me.cboPayperiod.Size = New System.Drawing.Size(155, 24)
        Me.cboPayperiod.TabIndex = 16
        Me.cboPayperiod.Tag = ""
        '
        'cboFilingStatus
        '
        Me.cboFilingStatus.BackColor = System.Drawing.Color.White
        Me.cboFilingStatus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboFilingStatus.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "FilingStatus", True))
        Me.cboFilingStatus.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.EmployeesBindingSource, "FilingStatus", True))
        Me.cboFilingStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFilingStatus.Enabled = False
        Me.cboFilingStatus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFilingStatus.ForeColor = System.Drawing.Color.DarkBlue
        Me.cboFilingStatus.FormattingEnabled = True
        Me.cboFilingStatus.Items.AddRange(New Object() {"Single", "Married", "Married Filing Jointly"})
        Me.cboFilingStatus.Location = New System.Drawing.Point(114, 430)
        Me.cboFilingStatus.Name = "cboFilingStatus"
        Me.cboFilingStatus.Size = New System.Drawing.Size(155, 24)
        Me.cboFilingStatus.TabIndex = 15
        Me.cboFilingStatus.Tag = ""
        '
        'DateTimePickerEnd
        '
        Me.DateTimePickerEnd.CalendarForeColor = System.Drawing.Color.DarkBlue
        Me.DateTimePickerEnd.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "TerminationDate", True))
        Me.DateTimePickerEnd.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.EmployeesBindingSource, "TerminationDate", True))
        Me.DateTimePickerEnd.Enabled = False
        Me.DateTimePickerEnd.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerEnd.Location = New System.Drawing.Point(344, 371)
        Me.DateTimePickerEnd.Name = "DateTimePickerEnd"
        Me.DateTimePickerEnd.Size = New System.Drawing.Size(96, 22)
        Me.DateTimePickerEnd.TabIndex = 13
        Me.DateTimePickerEnd.Visible = False
        '
        'DateTimePickerStart
        '
        Me.DateTimePickerStart.CalendarForeColor = System.Drawing.Color.DarkBlue
        Me.DateTimePickerStart.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "HireDate", True))
        Me.DateTimePickerStart.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.EmployeesBindingSource, "HireDate", True))
        Me.DateTimePickerStart.Enabled = False
        Me.DateTimePickerStart.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerStart.Location = New System.Drawing.Point(114, 371)
        Me.DateTimePickerStart.Name = "DateTimePickerStart"
        Me.DateTimePickerStart.Size = New System.Drawing.Size(96, 22)
        Me.DateTimePickerStart.TabIndex = 12
        '
        'cboStatus
        '
        Me.cboStatus.BackColor = System.Drawing.Color.White
        Me.cboStatus.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "Status", True))
        Me.cboStatus.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.EmployeesBindingSource, "Status", True))
        Me.cboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStatus.Enabled = False
        Me.cboStatus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStatus.ForeColor = System.Drawing.Color.DarkBlue
        Me.cboStatus.FormattingEnabled = True
        Me.cboStatus.Items.AddRange(New Object() {"Active", "Resigned", "Laid Off", "Terminated"})
        Me.cboStatus.Location = New System.Drawing.Point(114, 342)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(114, 24)
        Me.cboStatus.TabIndex = 11
        '
        'SSNTextBox
        '
        Me.SSNTextBox.BackColor = System.Drawing.Color.White
        Me.SSNTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "SSN", True))
        Me.SSNTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSNTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.SSNTextBox.Location = New System.Drawing.Point(114, 23)
        Me.SSNTextBox.Mask = "000-00-0000"
        Me.SSNTextBox.Name = "SSNTextBox"
        Me.SSNTextBox.ReadOnly = True
        Me.SSNTextBox.Size = New System.Drawing.Size(86, 22)
        Me.SSNTextBox.TabIndex = 0
        '
        'FirstNameTextBox
        '
        Me.FirstNameTextBox.BackColor = System.Drawing.Color.White
        Me.FirstNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "FirstName", True))
        Me.FirstNameTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstNameTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.FirstNameTextBox.Location = New System.Drawing.Point(114, 48)
        Me.FirstNameTextBox.Name = "FirstNameTextBox"
        Me.FirstNameTextBox.Size = New System.Drawing.Size(162, 22)
        Me.FirstNameTextBox.TabIndex = 1
        '
        'MITextBox
        '
        Me.MITextBox.BackColor = System.Drawing.Color.White
        Me.MITextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "MI", True))
        Me.MITextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MITextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.MITextBox.Location = New System.Drawing.Point(114, 74)
        Me.MITextBox.MaxLength = 1
        Me.MITextBox.Name = "MITextBox"
        Me.MITextBox.Size = New System.Drawing.Size(20, 22)
        Me.MITextBox.TabIndex = 2
        '
        'LastNameTextBox
        '
        Me.LastNameTextBox.BackColor = System.Drawing.Color.White
        Me.LastNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "LastName", True))
        Me.LastNameTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastNameTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.LastNameTextBox.Location = New System.Drawing.Point(114, 100)
        Me.LastNameTextBox.Name = "LastNameTextBox"
        Me.LastNameTextBox.ReadOnly = True
        Me.LastNameTextBox.Size = New System.Drawing.Size(162, 22)
        Me.LastNameTextBox.TabIndex = 3
        '
        'AddressTextBox
        '
        Me.AddressTextBox.BackColor = System.Drawing.Color.White
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "Address", True))
        Me.AddressTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.AddressTextBox.Location = New System.Drawing.Point(114, 138)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.ReadOnly = True
        Me.AddressTextBox.Size = New System.Drawing.Size(162, 22)
        Me.AddressTextBox.TabIndex = 4
        '
        'CityTextBox
        '
        Me.CityTextBox.BackColor = System.Drawing.Color.White
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "City", True))
        Me.CityTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.CityTextBox.Location = New System.Drawing.Point(114, 164)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.ReadOnly = True
        Me.CityTextBox.Size = New System.Drawing.Size(162, 22)
        Me.CityTextBox.TabIndex = 5
        '
        'StateTextBox
        '
        Me.StateTextBox.BackColor = System.Drawing.Color.White
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "State", True))
        Me.StateTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.StateTextBox.Location = New System.Drawing.Point(114, 190)
        Me.StateTextBox.MaxLength = 2
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.ReadOnly = True
        Me.StateTextBox.Size = New System.Drawing.Size(26, 22)
        Me.StateTextBox.TabIndex = 6
        '
        'ZipTextBox
        '
        Me.ZipTextBox.BackColor = System.Drawing.Color.White
        Me.ZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "Zip", True))
        Me.ZipTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.ZipTextBox.Location = New System.Drawing.Point(114, 216)
        Me.ZipTextBox.MaxLength = 10
        Me.ZipTextBox.Name = "ZipTextBox"
        Me.ZipTextBox.ReadOnly = True
        Me.ZipTextBox.Size = New System.Drawing.Size(92, 22)
        Me.ZipTextBox.TabIndex = 7
        '
        'OvertimeRateTextBox
        '
        Me.OvertimeRateTextBox.BackColor = System.Drawing.Color.White
        Me.OvertimeRateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "OvertimeRate", True))
        Me.OvertimeRateTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OvertimeRateTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.OvertimeRateTextBox.Location = New System.Drawing.Point(114, 541)
        Me.OvertimeRateTextBox.Name = "OvertimeRateTextBox"
        Me.OvertimeRateTextBox.ReadOnly = True
        Me.OvertimeRateTextBox.Size = New System.Drawing.Size(78, 22)
        Me.OvertimeRateTextBox.TabIndex = 19
        '
        'AEICCheckBox
        '
        Me.AEICCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.EmployeesBindingSource, "AEIC", True))
        Me.AEICCheckBox.Enabled = False
        Me.AEICCheckBox.Location = New System.Drawing.Point(210, 514)
        Me.AEICCheckBox.Name = "AEICCheckBox"
        Me.AEICCheckBox.Size = New System.Drawing.Size(14, 24)
        Me.AEICCheckBox.TabIndex = 20
        Me.AEICCheckBox.Text = "18"
        '
        'BothSpousesFilingCertCheckBox
        '
        Me.BothSpousesFilingCertCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.EmployeesBindingSource, "BothSpousesFilingCert", True))
        Me.BothSpousesFilingCertCheckBox.Enabled = False
        Me.BothSpousesFilingCertCheckBox.Location = New System.Drawing.Point(268, 514)
        Me.BothSpousesFilingCertCheckBox.Name = "BothSpousesFilingCertCheckBox"
        Me.BothSpousesFilingCertCheckBox.Size = New System.Drawing.Size(14, 24)
        Me.BothSpousesFilingCertCheckBox.TabIndex = 21
        Me.BothSpousesFilingCertCheckBox.Text = "19"
        '
        'NotesTextBox
        '
        Me.NotesTextBox.BackColor = System.Drawing.Color.GhostWhite
        Me.NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "Notes", True))
        Me.NotesTextBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesTextBox.Location = New System.Drawing.Point(286, 70)
        Me.NotesTextBox.Multiline = True
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.ReadOnly = True
        Me.NotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotesTextBox.Size = New System.Drawing.Size(351, 270)
        Me.NotesTextBox.TabIndex = 21
        '
        'EmployeesBindingNavigator
        '
        Me.EmployeesBindingNavigator.AddNewItem = Nothing
        Me.EmployeesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.EmployeesBindingNavigator.DeleteItem = Nothing
        Me.EmployeesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorSeparator2, Me.toolStripSeparator, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorCancel, Me.BindingNavigatorDeleteEmployee, Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.PrintToolStripButton, Me.HelpToolStripButton})
        Me.EmployeesBindingNavigator.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.EmployeesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.EmployeesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.EmployeesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.EmployeesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.EmployeesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.EmployeesBindingNavigator.Name = "EmployeesBindingNavigator"
        Me.EmployeesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.EmployeesBindingNavigator.Size = New System.Drawing.Size(349, 23)
        Me.EmployeesBindingNavigator.Stretch = True
        Me.EmployeesBindingNavigator.TabIndex = 6
        Me.EmployeesBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 13)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 23)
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
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 23)
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 23)
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 23)
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorCancel
        '
        Me.BindingNavigatorCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorCancel.Image = CType(resources.GetObject("BindingNavigatorCancel.Image"), System.Drawing.Image)
        Me.BindingNavigatorCancel.ImageTransparentColor = System.Drawing.Color.White
        Me.BindingNavigatorCancel.Name = "BindingNavigatorCancel"
        Me.BindingNavigatorCancel.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorCancel.Text = "Cancel"
        Me.BindingNavigatorCancel.Visible = False
        '
        'BindingNavigatorDeleteEmployee
        '
        Me.BindingNavigatorDeleteEmployee.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteEmployee.Image = CType(resources.GetObject("BindingNavigatorDeleteEmployee.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteEmployee.Name = "BindingNavigatorDeleteEmployee"
        Me.BindingNavigatorDeleteEmployee.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteEmployee.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorDeleteEmployee.Text = "Delete"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.NewToolStripButton.Text = "New Employee"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.OpenToolStripButton.Text = "Modify this Employee"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Enabled = False
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.SaveToolStripButton.Text = "&Save"
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.PrintToolStripButton.Text = "&Print"
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.HelpToolStripButton.Text = "He&lp"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'SplitterVert
        '
        Me.SplitterVert.BackColor = System.Drawing.Color.MintCream
        Me.SplitterVert.Dock = System.Windows.Forms.DockStyle.Right
        Me.SplitterVert.Location = New System.Drawing.Point(339, 23)
        Me.SplitterVert.Name = "SplitterVert"
        Me.SplitterVert.Size = New System.Drawing.Size(10, 723)
        Me.SplitterVert.TabIndex = 7
        Me.SplitterVert.TabStop = False
        '
        'WagesDataGridView
        '
        Me.WagesDataGridView.AllowUserToAddRows = False
        Me.WagesDataGridView.AllowUserToDeleteRows = False
        Me.WagesDataGridView.AllowUserToResizeRows = False
        Me.WagesDataGridView.AutoGenerateColumns = False
        Me.WagesDataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.SlateBlue
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.WagesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.WagesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Gross, Me.CheckDateDataGridViewTextBoxColumn, Me.NetDataGridViewTextBoxColumn})
        Me.WagesDataGridView.DataSource = Me.WagesBindingSource
        Me.WagesDataGridView.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.WagesDataGridView.Location = New System.Drawing.Point(0, 526)
        Me.WagesDataGridView.Name = "WagesDataGridView"
        Me.WagesDataGridView.ReadOnly = True
        Me.WagesDataGridView.RowHeadersVisible = False
        Me.WagesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.WagesDataGridView.Size = New System.Drawing.Size(339, 220)
        Me.WagesDataGridView.TabIndex = 7
        '
        'Gross
        '
        Me.Gross.DataPropertyName = "Gross"
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.Format = "C2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Gross.DefaultCellStyle = DataGridViewCellStyle5
        Me.Gross.HeaderText = "Gross Amt"
        Me.Gross.Name = "Gross"
        Me.Gross.ReadOnly = True
        Me.Gross.Width = 108
        '
        'CheckDateDataGridViewTextBoxColumn
        '
        Me.CheckDateDataGridViewTextBoxColumn.DataPropertyName = "CheckDate"
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.Format = "d"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.CheckDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.CheckDateDataGridViewTextBoxColumn.HeaderText = "Check Date"
        Me.CheckDateDataGridViewTextBoxColumn.Name = "CheckDateDataGridViewTextBoxColumn"
        Me.CheckDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.CheckDateDataGridViewTextBoxColumn.Width = 93
        '
        'NetDataGridViewTextBoxColumn
        '
        Me.NetDataGridViewTextBoxColumn.DataPropertyName = "Net"
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.Format = "C2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.NetDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.NetDataGridViewTextBoxColumn.HeaderText = "Check Amt"
        Me.NetDataGridViewTextBoxColumn.Name = "NetDataGridViewTextBoxColumn"
        Me.NetDataGridViewTextBoxColumn.ReadOnly = True
        Me.NetDataGridViewTextBoxColumn.Width = 108
        '
        'WagesBindingSource
        '
        Me.WagesBindingSource.DataMember = "Wages"
        Me.WagesBindingSource.DataSource = Me.EzWagezDataSet
        Me.WagesBindingSource.Filter = ""
        '
        'SplitterHorz
        '
        Me.SplitterHorz.BackColor = System.Drawing.Color.OldLace
        Me.SplitterHorz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitterHorz.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitterHorz.Location = New System.Drawing.Point(0, 516)
        Me.SplitterHorz.Name = "SplitterHorz"
        Me.SplitterHorz.Size = New System.Drawing.Size(339, 10)
        Me.SplitterHorz.TabIndex = 8
        Me.SplitterHorz.TabStop = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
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
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1028, 746)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitterHorz)
        Me.Controls.Add(Me.WagesDataGridView)
        Me.Controls.Add(Me.EmployeesDataGridView)
        Me.Controls.Add(Me.SplitterVert)
        Me.Controls.Add(Me.EmployeesBindingNavigator)
        Me.Controls.Add(Me.PanelEmplDetail)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Main"
        Me.Text = "Main"
        CType(Me.EmployeesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EzWagezDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEmplDetail.ResumeLayout(False)
        Me.PanelEmplDetail.PerformLayout()
        CType(Me.EmployeesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EmployeesBindingNavigator.ResumeLayout(False)
        Me.EmployeesBindingNavigator.PerformLayout()
        CType(Me.WagesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelEmplDetail As System.Windows.Forms.Panel
    Friend WithEvents EzWagezDataSet As EzWagez.EzWagezDataSet
    Friend WithEvents FirstNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MITextBox As System.Windows.Forms.TextBox
    Friend WithEvents LastNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OvertimeRateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AEICCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BothSpousesFilingCertCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SSNTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cboStatus As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePickerEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboPaytype As System.Windows.Forms.ComboBox
    Friend WithEvents cboPayperiod As System.Windows.Forms.ComboBox
    Friend WithEvents cboFilingStatus As System.Windows.Forms.ComboBox
    Friend WithEvents lblBoth As System.Windows.Forms.Label
    Friend WithEvents WagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WagesTableAdapter As EzWagez.EzWagezDataSetTableAdapters.WagesTableAdapter
    Friend WithEvents EmployeesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents EmployeesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents AllowanceTableAdapter As EzWagez.EzWagezDataSetTableAdapters.AllowanceTableAdapter
    Friend WithEvents SplitterVert As System.Windows.Forms.Splitter
    Friend WithEvents OvertimeRateLabel As System.Windows.Forms.Label
    Friend WithEvents HomePhoneTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CellPhoneTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents WagesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SplitterHorz As System.Windows.Forms.Splitter
    Friend WithEvents RateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BindingNavigatorDeleteEmployee As System.Windows.Forms.ToolStripButton
    Friend WithEvents EmployeesTableAdapter As EzWagez.EzWagezDataSetTableAdapters.EmployeesTableAdapter
    Friend WithEvents EmployeesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AllowancesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FormattedNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TerminationDateLabel As System.Windows.Forms.Label
    Friend WithEvents DOBDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents Gross As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
