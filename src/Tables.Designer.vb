<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tables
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
        Dim DailyLabel As System.Windows.Forms.Label
        Dim WeeklyLabel As System.Windows.Forms.Label
        Dim BiweeklyLabel As System.Windows.Forms.Label
        Dim SemimonthlyLabel As System.Windows.Forms.Label
        Dim MonthlyLabel As System.Windows.Forms.Label
        Dim SSLabel As System.Windows.Forms.Label
        Dim MedicareLabel As System.Windows.Forms.Label
        Dim SSCapLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tables))
        Me.DetailGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Minimum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SingleDailyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EzWagezDataSet = New EzWagez.EzWagezDataSet
        Me.WHTablesDataGridView = New System.Windows.Forms.DataGridView
        Me.TableNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TablesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AllowanceBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.lblTableType = New System.Windows.Forms.ToolStripLabel
        Me.Allowances = New System.Windows.Forms.GroupBox
        Me.DailyTextBox = New System.Windows.Forms.TextBox
        Me.AllowanceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WeeklyTextBox = New System.Windows.Forms.TextBox
        Me.BiweeklyTextBox = New System.Windows.Forms.TextBox
        Me.SemimonthlyTextBox = New System.Windows.Forms.TextBox
        Me.MonthlyTextBox = New System.Windows.Forms.TextBox
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButtonSaveAllowance = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.SUTACapTextBox = New System.Windows.Forms.TextBox
        Me.AEICMarriedCapTextBox = New System.Windows.Forms.TextBox
        Me.AEICPercBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AEICCapTextBox = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.SSTextBox = New System.Windows.Forms.TextBox
        Me.SSCapTextBox = New System.Windows.Forms.TextBox
        Me.MedicareTextBox = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AEICBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStripButtonSaveEIC = New System.Windows.Forms.ToolStripButton
        Me.lblAEICTable = New System.Windows.Forms.ToolStripLabel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblAmount2InExcess = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblPaymentAmount = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtPaymentAmount = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtAmount2 = New System.Windows.Forms.TextBox
        Me.lblAmount1 = New System.Windows.Forms.Label
        Me.txtAmount1 = New System.Windows.Forms.TextBox
        Me.lblAmount2 = New System.Windows.Forms.Label
        Me.AEICDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SingleDailyTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.SingleDailyTableAdapter
        Me.SingleMonthlyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SingleMonthlyTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.SingleMonthlyTableAdapter
        Me.MarriedMonthlyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MarriedMonthlyTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.MarriedMonthlyTableAdapter
        Me.MarriedDailyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MarriedDailyTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.MarriedDailyTableAdapter
        Me.SingleWeeklyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SingleWeeklyTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.SingleWeeklyTableAdapter
        Me.MarriedWeeklyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MarriedWeeklyTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.MarriedWeeklyTableAdapter
        Me.SingleBiWeeklyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MarriedBiWeeklyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MarriedSemiMonthlyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MarriedSemiMonthlyTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.MarriedSemiMonthlyTableAdapter
        Me.SingleBiWeeklyTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.SingleBiWeeklyTableAdapter
        Me.MarriedBiWeeklyTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.MarriedBiWeeklyTableAdapter
        Me.SingleSemiMonthlyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SingleSemiMonthlyTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.SingleSemiMonthlyTableAdapter
        Me.TablesTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.WHTablesTableAdapter
        Me.AllowanceTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.AllowanceTableAdapter
        Me.AEICTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.AEICTableAdapter
        Me.AEICPercTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.AEICPercTableAdapter
        DailyLabel = New System.Windows.Forms.Label
        WeeklyLabel = New System.Windows.Forms.Label
        BiweeklyLabel = New System.Windows.Forms.Label
        SemimonthlyLabel = New System.Windows.Forms.Label
        MonthlyLabel = New System.Windows.Forms.Label
        SSLabel = New System.Windows.Forms.Label
        MedicareLabel = New System.Windows.Forms.Label
        SSCapLabel = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        CType(Me.DetailGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SingleDailyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EzWagezDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WHTablesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TablesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator.SuspendLayout()
        Me.Allowances.SuspendLayout()
        CType(Me.AllowanceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AEICPercBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.AEICBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.AEICDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SingleMonthlyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarriedMonthlyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarriedDailyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SingleWeeklyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarriedWeeklyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SingleBiWeeklyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarriedBiWeeklyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarriedSemiMonthlyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SingleSemiMonthlyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DailyLabel
        '
        DailyLabel.AutoSize = True
        DailyLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DailyLabel.Location = New System.Drawing.Point(64, 19)
        DailyLabel.Name = "DailyLabel"
        DailyLabel.Size = New System.Drawing.Size(37, 15)
        DailyLabel.TabIndex = 15
        DailyLabel.Text = "Daily:"
        '
        'WeeklyLabel
        '
        WeeklyLabel.AutoSize = True
        WeeklyLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        WeeklyLabel.Location = New System.Drawing.Point(52, 43)
        WeeklyLabel.Name = "WeeklyLabel"
        WeeklyLabel.Size = New System.Drawing.Size(49, 15)
        WeeklyLabel.TabIndex = 17
        WeeklyLabel.Text = "Weekly:"
        '
        'BiweeklyLabel
        '
        BiweeklyLabel.AutoSize = True
        BiweeklyLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BiweeklyLabel.Location = New System.Drawing.Point(43, 67)
        BiweeklyLabel.Name = "BiweeklyLabel"
        BiweeklyLabel.Size = New System.Drawing.Size(58, 15)
        BiweeklyLabel.TabIndex = 19
        BiweeklyLabel.Text = "Biweekly:"
        '
        'SemimonthlyLabel
        '
        SemimonthlyLabel.AutoSize = True
        SemimonthlyLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SemimonthlyLabel.Location = New System.Drawing.Point(19, 91)
        SemimonthlyLabel.Name = "SemimonthlyLabel"
        SemimonthlyLabel.Size = New System.Drawing.Size(82, 15)
        SemimonthlyLabel.TabIndex = 21
        SemimonthlyLabel.Text = "Semimonthly:"
        '
        'MonthlyLabel
        '
        MonthlyLabel.AutoSize = True
        MonthlyLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MonthlyLabel.Location = New System.Drawing.Point(50, 115)
        MonthlyLabel.Name = "MonthlyLabel"
        MonthlyLabel.Size = New System.Drawing.Size(51, 15)
        MonthlyLabel.TabIndex = 23
        MonthlyLabel.Text = "Monthly:"
        '
        'SSLabel
        '
        SSLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SSLabel.Location = New System.Drawing.Point(17, 26)
        SSLabel.Name = "SSLabel"
        SSLabel.Size = New System.Drawing.Size(58, 15)
        SSLabel.TabIndex = 25
        SSLabel.Text = "SS %"
        SSLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MedicareLabel
        '
        MedicareLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MedicareLabel.Location = New System.Drawing.Point(-7, 51)
        MedicareLabel.Name = "MedicareLabel"
        MedicareLabel.Size = New System.Drawing.Size(82, 15)
        MedicareLabel.TabIndex = 27
        MedicareLabel.Text = "Medicare %"
        MedicareLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SSCapLabel
        '
        SSCapLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SSCapLabel.Location = New System.Drawing.Point(22, 75)
        SSCapLabel.Name = "SSCapLabel"
        SSCapLabel.Size = New System.Drawing.Size(51, 15)
        SSCapLabel.TabIndex = 29
        SSCapLabel.Text = "SS Cap"
        SSCapLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(134, 28)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(67, 15)
        Label5.TabIndex = 31
        Label5.Text = "AEIC %"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.Location = New System.Drawing.Point(134, 54)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(67, 15)
        Label11.TabIndex = 34
        Label11.Text = "AEIC Caps"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.Location = New System.Drawing.Point(302, 54)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(68, 15)
        Label12.TabIndex = 37
        Label12.Text = "SUTA Cap"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DetailGridView
        '
        Me.DetailGridView.AllowUserToAddRows = False
        Me.DetailGridView.AllowUserToDeleteRows = False
        Me.DetailGridView.AllowUserToResizeColumns = False
        Me.DetailGridView.AllowUserToResizeRows = False
        Me.DetailGridView.AutoGenerateColumns = False
        Me.DetailGridView.BackgroundColor = System.Drawing.Color.White
        Me.DetailGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.Minimum})
        Me.DetailGridView.DataSource = Me.SingleDailyBindingSource
        Me.DetailGridView.GridColor = System.Drawing.Color.Azure
        Me.DetailGridView.Location = New System.Drawing.Point(162, 34)
        Me.DetailGridView.MultiSelect = False
        Me.DetailGridView.Name = "DetailGridView"
        Me.DetailGridView.RowHeadersVisible = False
        Me.DetailGridView.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DetailGridView.Size = New System.Drawing.Size(446, 194)
        Me.DetailGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Minimum"
        DataGridViewCellStyle4.Format = "C2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn2.HeaderText = "Over"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Maximum"
        DataGridViewCellStyle2.Format = "C2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn3.HeaderText = "But not over"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 90
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "MinDue"
        DataGridViewCellStyle3.Format = "C2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn4.HeaderText = "Amount to Withhold"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 120
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Percentage"
        DataGridViewCellStyle1.Format = "##%"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn5.HeaderText = "Plus"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 50
        '
        'Minimum
        '
        Me.Minimum.DataPropertyName = "Minimum"
        DataGridViewCellStyle5.Format = "C2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Minimum.DefaultCellStyle = DataGridViewCellStyle5
        Me.Minimum.HeaderText = "Of excess over"
        Me.Minimum.Name = "Minimum"
        Me.Minimum.ReadOnly = True
        Me.Minimum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'SingleDailyBindingSource
        '
        Me.SingleDailyBindingSource.DataMember = "SingleDaily"
        Me.SingleDailyBindingSource.DataSource = Me.EzWagezDataSet
        '
        'EzWagezDataSet
        '
        Me.EzWagezDataSet.DataSetName = "EzWagezDataSet"
        Me.EzWagezDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WHTablesDataGridView
        '
        Me.WHTablesDataGridView.AllowUserToAddRows = False
        Me.WHTablesDataGridView.AllowUserToDeleteRows = False
        Me.WHTablesDataGridView.AllowUserToResizeColumns = False
        Me.WHTablesDataGridView.AllowUserToResizeRows = False
        Me.WHTablesDataGridView.AutoGenerateColumns = False
        Me.WHTablesDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.WHTablesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TableNameDataGridViewTextBoxColumn})
        Me.WHTablesDataGridView.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.TablesBindingSource, "RecID", True))
        Me.WHTablesDataGridView.DataSource = Me.TablesBindingSource
        Me.WHTablesDataGridView.GridColor = System.Drawing.Color.Azure
        Me.WHTablesDataGridView.Location = New System.Drawing.Point(8, 33)
        Me.WHTablesDataGridView.Name = "WHTablesDataGridView"
        Me.WHTablesDataGridView.ReadOnly = True
        Me.WHTablesDataGridView.RowHeadersVisible = False
        Me.WHTablesDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.WHTablesDataGridView.Size = New System.Drawing.Size(150, 264)
        Me.WHTablesDataGridView.TabIndex = 1
        '
        'TableNameDataGridViewTextBoxColumn
        '
        Me.TableNameDataGridViewTextBoxColumn.DataPropertyName = "TableName"
        Me.TableNameDataGridViewTextBoxColumn.HeaderText = "Tables"
        Me.TableNameDataGridViewTextBoxColumn.Name = "TableNameDataGridViewTextBoxColumn"
        Me.TableNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.TableNameDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TableNameDataGridViewTextBoxColumn.Width = 150
        '
        'TablesBindingSource
        '
        Me.TablesBindingSource.DataMember = "WHTables"
        Me.TablesBindingSource.DataSource = Me.EzWagezDataSet
        '
        'BindingNavigator
        '
        Me.BindingNavigator.AddNewItem = Nothing
        Me.BindingNavigator.BindingSource = Me.SingleDailyBindingSource
        Me.BindingNavigator.CountItem = Nothing
        Me.BindingNavigator.DeleteItem = Nothing
        Me.BindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllowanceBindingNavigatorSaveItem, Me.lblTableType})
        Me.BindingNavigator.Location = New System.Drawing.Point(162, 236)
        Me.BindingNavigator.MoveFirstItem = Nothing
        Me.BindingNavigator.MoveLastItem = Nothing
        Me.BindingNavigator.MoveNextItem = Nothing
        Me.BindingNavigator.MovePreviousItem = Nothing
        Me.BindingNavigator.Name = "BindingNavigator"
        Me.BindingNavigator.PositionItem = Nothing
        Me.BindingNavigator.Size = New System.Drawing.Size(154, 25)
        Me.BindingNavigator.TabIndex = 3
        Me.BindingNavigator.Text = "BindingNavigator1"
        '
        'AllowanceBindingNavigatorSaveItem
        '
        Me.AllowanceBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AllowanceBindingNavigatorSaveItem.Image = CType(resources.GetObject("AllowanceBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.AllowanceBindingNavigatorSaveItem.Name = "AllowanceBindingNavigatorSaveItem"
        Me.AllowanceBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.AllowanceBindingNavigatorSaveItem.Text = "Save Data"
        '
        'lblTableType
        '
        Me.lblTableType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTableType.Name = "lblTableType"
        Me.lblTableType.Size = New System.Drawing.Size(119, 22)
        Me.lblTableType.Text = "ToolStripLabel1"
        '
        'Allowances
        '
        Me.Allowances.BackColor = System.Drawing.Color.Transparent
        Me.Allowances.Controls.Add(DailyLabel)
        Me.Allowances.Controls.Add(Me.DailyTextBox)
        Me.Allowances.Controls.Add(WeeklyLabel)
        Me.Allowances.Controls.Add(Me.WeeklyTextBox)
        Me.Allowances.Controls.Add(BiweeklyLabel)
        Me.Allowances.Controls.Add(Me.BiweeklyTextBox)
        Me.Allowances.Controls.Add(SemimonthlyLabel)
        Me.Allowances.Controls.Add(Me.SemimonthlyTextBox)
        Me.Allowances.Controls.Add(MonthlyLabel)
        Me.Allowances.Controls.Add(Me.MonthlyTextBox)
        Me.Allowances.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Allowances.Location = New System.Drawing.Point(6, 192)
        Me.Allowances.Name = "Allowances"
        Me.Allowances.Size = New System.Drawing.Size(192, 140)
        Me.Allowances.TabIndex = 19
        Me.Allowances.TabStop = False
        Me.Allowances.Text = "Allowance Table "
        '
        'DailyTextBox
        '
        Me.DailyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AllowanceBindingSource, "Daily", True))
        Me.DailyTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DailyTextBox.Location = New System.Drawing.Point(106, 16)
        Me.DailyTextBox.Name = "DailyTextBox"
        Me.DailyTextBox.Size = New System.Drawing.Size(64, 21)
        Me.DailyTextBox.TabIndex = 16
        '
        'AllowanceBindingSource
        '
        Me.AllowanceBindingSource.DataMember = "Allowance"
        Me.AllowanceBindingSource.DataSource = Me.EzWagezDataSet
        '
        'WeeklyTextBox
        '
        Me.WeeklyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AllowanceBindingSource, "Weekly", True))
        Me.WeeklyTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeeklyTextBox.Location = New System.Drawing.Point(106, 40)
        Me.WeeklyTextBox.Name = "WeeklyTextBox"
        Me.WeeklyTextBox.Size = New System.Drawing.Size(64, 21)
        Me.WeeklyTextBox.TabIndex = 17
        '
        'BiweeklyTextBox
        '
        Me.BiweeklyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AllowanceBindingSource, "Biweekly", True))
        Me.BiweeklyTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BiweeklyTextBox.Location = New System.Drawing.Point(106, 64)
        Me.BiweeklyTextBox.Name = "BiweeklyTextBox"
        Me.BiweeklyTextBox.Size = New System.Drawing.Size(64, 21)
        Me.BiweeklyTextBox.TabIndex = 18
        '
        'SemimonthlyTextBox
        '
        Me.SemimonthlyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AllowanceBindingSource, "Semimonthly", True))
        Me.SemimonthlyTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SemimonthlyTextBox.Location = New System.Drawing.Point(106, 88)
        Me.SemimonthlyTextBox.Name = "SemimonthlyTextBox"
        Me.SemimonthlyTextBox.Size = New System.Drawing.Size(64, 21)
        Me.SemimonthlyTextBox.TabIndex = 19
        '
        'MonthlyTextBox
        '
        Me.MonthlyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AllowanceBindingSource, "Monthly", True))
        Me.MonthlyTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthlyTextBox.Location = New System.Drawing.Point(106, 112)
        Me.MonthlyTextBox.Name = "MonthlyTextBox"
        Me.MonthlyTextBox.Size = New System.Drawing.Size(64, 21)
        Me.MonthlyTextBox.TabIndex = 20
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.AddNewItem = Nothing
        Me.BindingNavigator2.BindingSource = Me.AllowanceBindingSource
        Me.BindingNavigator2.CountItem = Nothing
        Me.BindingNavigator2.DeleteItem = Nothing
        Me.BindingNavigator2.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonSaveAllowance, Me.ToolStripLabel1})
        Me.BindingNavigator2.Location = New System.Drawing.Point(212, 306)
        Me.BindingNavigator2.MoveFirstItem = Nothing
        Me.BindingNavigator2.MoveLastItem = Nothing
        Me.BindingNavigator2.MoveNextItem = Nothing
        Me.BindingNavigator2.MovePreviousItem = Nothing
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.PositionItem = Nothing
        Me.BindingNavigator2.Size = New System.Drawing.Size(365, 25)
        Me.BindingNavigator2.TabIndex = 34
        Me.BindingNavigator2.Text = "BindingNavigator2"
        '
        'ToolStripButtonSaveAllowance
        '
        Me.ToolStripButtonSaveAllowance.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonSaveAllowance.Image = CType(resources.GetObject("ToolStripButtonSaveAllowance.Image"), System.Drawing.Image)
        Me.ToolStripButtonSaveAllowance.Name = "ToolStripButtonSaveAllowance"
        Me.ToolStripButtonSaveAllowance.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonSaveAllowance.Text = "Save Data"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(330, 22)
        Me.ToolStripLabel1.Text = "Save Allowance Table, Percentages and Caps"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.SUTACapTextBox)
        Me.GroupBox1.Controls.Add(Label12)
        Me.GroupBox1.Controls.Add(Me.AEICMarriedCapTextBox)
        Me.GroupBox1.Controls.Add(Me.AEICCapTextBox)
        Me.GroupBox1.Controls.Add(Label11)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Label5)
        Me.GroupBox1.Controls.Add(Me.SSTextBox)
        Me.GroupBox1.Controls.Add(Me.SSCapTextBox)
        Me.GroupBox1.Controls.Add(SSCapLabel)
        Me.GroupBox1.Controls.Add(Me.MedicareTextBox)
        Me.GroupBox1.Controls.Add(MedicareLabel)
        Me.GroupBox1.Controls.Add(SSLabel)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(210, 196)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(386, 106)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Other Percentages/Caps"
        '
        'SUTACapTextBox
        '
        Me.SUTACapTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AllowanceBindingSource, "SUTAcap", True))
        Me.SUTACapTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SUTACapTextBox.Location = New System.Drawing.Point(302, 74)
        Me.SUTACapTextBox.Name = "SUTACapTextBox"
        Me.SUTACapTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SUTACapTextBox.Size = New System.Drawing.Size(70, 21)
        Me.SUTACapTextBox.TabIndex = 36
        '
        'AEICMarriedCapTextBox
        '
        Me.AEICMarriedCapTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AEICPercBindingSource, "MarriedCap", True))
        Me.AEICMarriedCapTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AEICMarriedCapTextBox.Location = New System.Drawing.Point(204, 74)
        Me.AEICMarriedCapTextBox.Name = "AEICMarriedCapTextBox"
        Me.AEICMarriedCapTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.AEICMarriedCapTextBox.Size = New System.Drawing.Size(70, 21)
        Me.AEICMarriedCapTextBox.TabIndex = 35
        '
        'AEICPercBindingSource
        '
        Me.AEICPercBindingSource.DataMember = "AEICPerc"
        Me.AEICPercBindingSource.DataSource = Me.EzWagezDataSet
        '
        'AEICCapTextBox
        '
        Me.AEICCapTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AEICPercBindingSource, "SingleCap", True))
        Me.AEICCapTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AEICCapTextBox.Location = New System.Drawing.Point(204, 50)
        Me.AEICCapTextBox.Name = "AEICCapTextBox"
        Me.AEICCapTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.AEICCapTextBox.Size = New System.Drawing.Size(70, 21)
        Me.AEICCapTextBox.TabIndex = 33
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AEICPercBindingSource, "Perc2", True))
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(252, 24)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(44, 21)
        Me.TextBox2.TabIndex = 32
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AEICPercBindingSource, "Perc1", True))
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(204, 24)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(44, 21)
        Me.TextBox1.TabIndex = 30
        '
        'SSTextBox
        '
        Me.SSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AllowanceBindingSource, "SS", True))
        Me.SSTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTextBox.Location = New System.Drawing.Point(78, 24)
        Me.SSTextBox.Name = "SSTextBox"
        Me.SSTextBox.Size = New System.Drawing.Size(44, 21)
        Me.SSTextBox.TabIndex = 21
        '
        'SSCapTextBox
        '
        Me.SSCapTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AllowanceBindingSource, "SSCap", True))
        Me.SSCapTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSCapTextBox.Location = New System.Drawing.Point(78, 74)
        Me.SSCapTextBox.Name = "SSCapTextBox"
        Me.SSCapTextBox.Size = New System.Drawing.Size(70, 21)
        Me.SSCapTextBox.TabIndex = 23
        '
        'MedicareTextBox
        '
        Me.MedicareTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AllowanceBindingSource, "Medicare", True))
        Me.MedicareTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedicareTextBox.Location = New System.Drawing.Point(78, 49)
        Me.MedicareTextBox.Name = "MedicareTextBox"
        Me.MedicareTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MedicareTextBox.Size = New System.Drawing.Size(44, 21)
        Me.MedicareTextBox.TabIndex = 22
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(30, 10)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(620, 370)
        Me.TabControl1.TabIndex = 20
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.WHTablesDataGridView)
        Me.TabPage1.Controls.Add(Me.BindingNavigator)
        Me.TabPage1.Controls.Add(Me.DetailGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(612, 342)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Withholding Tables"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.BindingNavigator2)
        Me.TabPage2.Controls.Add(Me.BindingNavigator1)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.Allowances)
        Me.TabPage2.Controls.Add(Me.AEICDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(612, 342)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Advance EIC and Allowance Tables"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.AEICBindingSource
        Me.BindingNavigator1.CountItem = Nothing
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonSaveEIC, Me.lblAEICTable})
        Me.BindingNavigator1.Location = New System.Drawing.Point(126, 166)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.Size = New System.Drawing.Size(193, 25)
        Me.BindingNavigator1.TabIndex = 33
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'AEICBindingSource
        '
        Me.AEICBindingSource.DataMember = "AEIC"
        Me.AEICBindingSource.DataSource = Me.EzWagezDataSet
        '
        'ToolStripButtonSaveEIC
        '
        Me.ToolStripButtonSaveEIC.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonSaveEIC.Image = CType(resources.GetObject("ToolStripButtonSaveEIC.Image"), System.Drawing.Image)
        Me.ToolStripButtonSaveEIC.Name = "ToolStripButtonSaveEIC"
        Me.ToolStripButtonSaveEIC.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonSaveEIC.Text = "Save Data"
        '
        'lblAEICTable
        '
        Me.lblAEICTable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAEICTable.Name = "lblAEICTable"
        Me.lblAEICTable.Size = New System.Drawing.Size(127, 22)
        Me.lblAEICTable.Text = "Save AEIC Table"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Linen
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.lblAmount2InExcess)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.lblPaymentAmount)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.txtPaymentAmount)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtAmount2)
        Me.GroupBox2.Controls.Add(Me.lblAmount1)
        Me.GroupBox2.Controls.Add(Me.txtAmount1)
        Me.GroupBox2.Controls.Add(Me.lblAmount2)
        Me.GroupBox2.Location = New System.Drawing.Point(324, -3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(284, 189)
        Me.GroupBox2.TabIndex = 32
        Me.GroupBox2.TabStop = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(188, 86)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 16)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "% of wages"
        '
        'lblAmount2InExcess
        '
        Me.lblAmount2InExcess.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AEICBindingSource, "Amount2", True))
        Me.lblAmount2InExcess.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmount2InExcess.Location = New System.Drawing.Point(155, 164)
        Me.lblAmount2InExcess.Name = "lblAmount2InExcess"
        Me.lblAmount2InExcess.Size = New System.Drawing.Size(60, 19)
        Me.lblAmount2InExcess.TabIndex = 35
        Me.lblAmount2InExcess.Text = "$0"
        Me.lblAmount2InExcess.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(151, 148)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(131, 16)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "% of wages in excess of"
        '
        'Label8
        '
        Me.Label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AEICPercBindingSource, "Perc2", True))
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(218, 134)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 14)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "9.588"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(193, 134)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(28, 16)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "less"
        '
        'Label6
        '
        Me.Label6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AEICPercBindingSource, "Perc1", True))
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(154, 86)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 19)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "20.40"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(156, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 44)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "The amount of payment to be made is:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(28, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 60)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "If the amount of wages (before deducting withholding allowance) is:"
        '
        'lblPaymentAmount
        '
        Me.lblPaymentAmount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AEICBindingSource, "PaymentAmt", True))
        Me.lblPaymentAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaymentAmount.Location = New System.Drawing.Point(155, 132)
        Me.lblPaymentAmount.Name = "lblPaymentAmount"
        Me.lblPaymentAmount.Size = New System.Drawing.Size(33, 19)
        Me.lblPaymentAmount.TabIndex = 30
        Me.lblPaymentAmount.Text = "$0"
        Me.lblPaymentAmount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(32, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(132, 12)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Over--      But not over--     "
        '
        'txtPaymentAmount
        '
        Me.txtPaymentAmount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AEICBindingSource, "PaymentAmt", True))
        Me.txtPaymentAmount.Location = New System.Drawing.Point(156, 110)
        Me.txtPaymentAmount.Name = "txtPaymentAmount"
        Me.txtPaymentAmount.Size = New System.Drawing.Size(40, 21)
        Me.txtPaymentAmount.TabIndex = 29
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(50, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 19)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "$0"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAmount2
        '
        Me.txtAmount2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AEICBindingSource, "Amount2", True))
        Me.txtAmount2.Location = New System.Drawing.Point(89, 110)
        Me.txtAmount2.Name = "txtAmount2"
        Me.txtAmount2.Size = New System.Drawing.Size(54, 21)
        Me.txtAmount2.TabIndex = 28
        '
        'lblAmount1
        '
        Me.lblAmount1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AEICBindingSource, "Amount1", True))
        Me.lblAmount1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmount1.Location = New System.Drawing.Point(28, 110)
        Me.lblAmount1.Name = "lblAmount1"
        Me.lblAmount1.Size = New System.Drawing.Size(44, 19)
        Me.lblAmount1.TabIndex = 24
        Me.lblAmount1.Text = "$0"
        Me.lblAmount1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAmount1
        '
        Me.txtAmount1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AEICBindingSource, "Amount1", True))
        Me.txtAmount1.Location = New System.Drawing.Point(89, 88)
        Me.txtAmount1.Name = "txtAmount1"
        Me.txtAmount1.Size = New System.Drawing.Size(54, 21)
        Me.txtAmount1.TabIndex = 27
        '
        'lblAmount2
        '
        Me.lblAmount2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AEICBindingSource, "Amount2", True))
        Me.lblAmount2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmount2.Location = New System.Drawing.Point(28, 130)
        Me.lblAmount2.Name = "lblAmount2"
        Me.lblAmount2.Size = New System.Drawing.Size(44, 19)
        Me.lblAmount2.TabIndex = 25
        Me.lblAmount2.Text = "$0"
        Me.lblAmount2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AEICDataGridView
        '
        Me.AEICDataGridView.AllowUserToAddRows = False
        Me.AEICDataGridView.AllowUserToDeleteRows = False
        Me.AEICDataGridView.AllowUserToResizeColumns = False
        Me.AEICDataGridView.AllowUserToResizeRows = False
        Me.AEICDataGridView.AutoGenerateColumns = False
        Me.AEICDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.AEICDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10})
        Me.AEICDataGridView.DataSource = Me.AEICBindingSource
        Me.AEICDataGridView.Location = New System.Drawing.Point(0, 7)
        Me.AEICDataGridView.Name = "AEICDataGridView"
        Me.AEICDataGridView.ReadOnly = True
        Me.AEICDataGridView.Size = New System.Drawing.Size(322, 158)
        Me.AEICDataGridView.TabIndex = 19
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "TableName"
        Me.DataGridViewTextBoxColumn10.HeaderText = "AEIC Tables"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn10.Width = 260
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "AEIC Table"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 200
        '
        'SingleDailyTableAdapter
        '
        Me.SingleDailyTableAdapter.ClearBeforeFill = True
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
        'MarriedMonthlyBindingSource
        '
        Me.MarriedMonthlyBindingSource.DataMember = "MarriedMonthly"
        Me.MarriedMonthlyBindingSource.DataSource = Me.EzWagezDataSet
        '
        'MarriedMonthlyTableAdapter
        '
        Me.MarriedMonthlyTableAdapter.ClearBeforeFill = True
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
        'SingleWeeklyBindingSource
        '
        Me.SingleWeeklyBindingSource.DataMember = "SingleWeekly"
        Me.SingleWeeklyBindingSource.DataSource = Me.EzWagezDataSet
        '
        'SingleWeeklyTableAdapter
        '
        Me.SingleWeeklyTableAdapter.ClearBeforeFill = True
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
        'SingleBiWeeklyBindingSource
        '
        Me.SingleBiWeeklyBindingSource.DataMember = "SingleBiWeekly"
        Me.SingleBiWeeklyBindingSource.DataSource = Me.EzWagezDataSet
        '
        'MarriedBiWeeklyBindingSource
        '
        Me.MarriedBiWeeklyBindingSource.DataMember = "MarriedBiWeekly"
        Me.MarriedBiWeeklyBindingSource.DataSource = Me.EzWagezDataSet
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
        'SingleBiWeeklyTableAdapter
        '
        Me.SingleBiWeeklyTableAdapter.ClearBeforeFill = True
        '
        'MarriedBiWeeklyTableAdapter
        '
        Me.MarriedBiWeeklyTableAdapter.ClearBeforeFill = True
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
        'TablesTableAdapter
        '
        Me.TablesTableAdapter.ClearBeforeFill = True
        '
        'AllowanceTableAdapter
        '
        Me.AllowanceTableAdapter.ClearBeforeFill = True
        '
        'AEICTableAdapter
        '
        Me.AEICTableAdapter.ClearBeforeFill = True
        '
        'AEICPercTableAdapter
        '
        Me.AEICPercTableAdapter.ClearBeforeFill = True
        '
        'Tables
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.GhostWhite
        Me.ClientSize = New System.Drawing.Size(680, 392)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "Tables"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tax Tables"
        CType(Me.DetailGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SingleDailyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EzWagezDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WHTablesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TablesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator.ResumeLayout(False)
        Me.BindingNavigator.PerformLayout()
        Me.Allowances.ResumeLayout(False)
        Me.Allowances.PerformLayout()
        CType(Me.AllowanceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.AEICPercBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.AEICBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.AEICDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SingleMonthlyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarriedMonthlyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarriedDailyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SingleWeeklyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarriedWeeklyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SingleBiWeeklyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarriedBiWeeklyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarriedSemiMonthlyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SingleSemiMonthlyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SingleDailyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailGridView As System.Windows.Forms.DataGridView
    Friend WithEvents WHTablesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SingleMonthlyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MarriedMonthlyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MarriedDailyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SingleWeeklyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MarriedWeeklyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SingleBiWeeklyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MarriedBiWeeklyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MarriedSemiMonthlyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents AllowanceBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblTableType As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SingleSemiMonthlyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Allowances As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TablesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EzWagezDataSet As EzWagez.EzWagezDataSet
    Friend WithEvents SingleDailyTableAdapter As EzWagez.EzWagezDataSetTableAdapters.SingleDailyTableAdapter
    Friend WithEvents SingleMonthlyTableAdapter As EzWagez.EzWagezDataSetTableAdapters.SingleMonthlyTableAdapter
    Friend WithEvents MarriedMonthlyTableAdapter As EzWagez.EzWagezDataSetTableAdapters.MarriedMonthlyTableAdapter
    Friend WithEvents MarriedDailyTableAdapter As EzWagez.EzWagezDataSetTableAdapters.MarriedDailyTableAdapter
    Friend WithEvents SingleWeeklyTableAdapter As EzWagez.EzWagezDataSetTableAdapters.SingleWeeklyTableAdapter
    Friend WithEvents MarriedWeeklyTableAdapter As EzWagez.EzWagezDataSetTableAdapters.MarriedWeeklyTableAdapter
    Friend WithEvents MarriedSemiMonthlyTableAdapter As EzWagez.EzWagezDataSetTableAdapters.MarriedSemiMonthlyTableAdapter
    Friend WithEvents SingleBiWeeklyTableAdapter As EzWagez.EzWagezDataSetTableAdapters.SingleBiWeeklyTableAdapter
    Friend WithEvents MarriedBiWeeklyTableAdapter As EzWagez.EzWagezDataSetTableAdapters.MarriedBiWeeklyTableAdapter
    Friend WithEvents SingleSemiMonthlyTableAdapter As EzWagez.EzWagezDataSetTableAdapters.SingleSemiMonthlyTableAdapter
    Friend WithEvents TablesTableAdapter As EzWagez.EzWagezDataSetTableAdapters.WHTablesTableAdapter
    Friend WithEvents AllowanceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AllowanceTableAdapter As EzWagez.EzWagezDataSetTableAdapters.AllowanceTableAdapter
    Friend WithEvents DailyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WeeklyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BiweeklyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SemimonthlyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MonthlyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MedicareTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SSCapTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents AEICBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AEICTableAdapter As EzWagez.EzWagezDataSetTableAdapters.AEICTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AEICDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblAmount2 As System.Windows.Forms.Label
    Friend WithEvents lblAmount1 As System.Windows.Forms.Label
    Friend WithEvents txtPaymentAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtAmount2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAmount1 As System.Windows.Forms.TextBox
    Friend WithEvents lblPaymentAmount As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblAmount2InExcess As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButtonSaveEIC As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblAEICTable As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigator2 As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButtonSaveAllowance As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents AEICPercBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AEICPercTableAdapter As EzWagez.EzWagezDataSetTableAdapters.AEICPercTableAdapter
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AEICCapTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AEICMarriedCapTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SUTACapTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Minimum As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
