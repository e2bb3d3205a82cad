<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EzPayroll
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EzPayroll))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItemMaintenance = New System.Windows.Forms.ToolStripMenuItem
        Me.TaxTablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ModifyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemView = New System.Windows.Forms.ToolStripMenuItem
        Me.CurrentEmployeesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FormerEmployeesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemFeedback = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemUpgrade = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.HomePageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemExit = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemTaxTables = New System.Windows.Forms.ToolStripMenuItem
        Me.ModifyTaxTablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportTaxTablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonMain = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonPaychecks = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnEmployees = New System.Windows.Forms.ToolStripButton
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.EzWagezDataSet = New EzWagez.EzWagezDataSet
        Me.TaxCodesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaxCodesTableAdapter = New EzWagez.EzWagezDataSetTableAdapters.TaxCodesTableAdapter
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        CType(Me.EzWagezDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxCodesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemMaintenance, Me.ToolStripMenuItemView, Me.ToolStripMenuItemFeedback, Me.ToolStripMenuItemUpgrade, Me.ToolStripMenuItemHelp, Me.HomePageToolStripMenuItem, Me.ToolStripMenuItemAbout, Me.ToolStripMenuItemExit})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(778, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'ToolStripMenuItemMaintenance
        '
        Me.ToolStripMenuItemMaintenance.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TaxTablesToolStripMenuItem})
        Me.ToolStripMenuItemMaintenance.ForeColor = System.Drawing.Color.SteelBlue
        Me.ToolStripMenuItemMaintenance.Name = "ToolStripMenuItemMaintenance"
        Me.ToolStripMenuItemMaintenance.Size = New System.Drawing.Size(80, 20)
        Me.ToolStripMenuItemMaintenance.Text = "Maintenance"
        '
        'TaxTablesToolStripMenuItem
        '
        Me.TaxTablesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ModifyToolStripMenuItem, Me.ImportToolStripMenuItem})
        Me.TaxTablesToolStripMenuItem.Name = "TaxTablesToolStripMenuItem"
        Me.TaxTablesToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.TaxTablesToolStripMenuItem.Text = "Tax Tables"
        '
        'ModifyToolStripMenuItem
        '
        Me.ModifyToolStripMenuItem.Name = "ModifyToolStripMenuItem"
        Me.ModifyToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.ModifyToolStripMenuItem.Text = "Modify"
        '
        'ImportToolStripMenuItem
        '
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ImportToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.ImportToolStripMenuItem.Text = "Import"
        '
        'ToolStripMenuItemView
        '
        Me.ToolStripMenuItemView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentEmployeesToolStripMenuItem, Me.FormerEmployeesToolStripMenuItem})
        Me.ToolStripMenuItemView.ForeColor = System.Drawing.Color.SteelBlue
        Me.ToolStripMenuItemView.Name = "ToolStripMenuItemView"
        Me.ToolStripMenuItemView.Size = New System.Drawing.Size(41, 20)
        Me.ToolStripMenuItemView.Text = "View"
        '
        'CurrentEmployeesToolStripMenuItem
        '
        Me.CurrentEmployeesToolStripMenuItem.CheckOnClick = True
        Me.CurrentEmployeesToolStripMenuItem.Name = "CurrentEmployeesToolStripMenuItem"
        Me.CurrentEmployeesToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.CurrentEmployeesToolStripMenuItem.Text = "Current Employees"
        '
        'FormerEmployeesToolStripMenuItem
        '
        Me.FormerEmployeesToolStripMenuItem.CheckOnClick = True
        Me.FormerEmployeesToolStripMenuItem.Name = "FormerEmployeesToolStripMenuItem"
        Me.FormerEmployeesToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.FormerEmployeesToolStripMenuItem.Text = "Former Employees"
        '
        'ToolStripMenuItemFeedback
        '
        Me.ToolStripMenuItemFeedback.ForeColor = System.Drawing.Color.SteelBlue
        Me.ToolStripMenuItemFeedback.Name = "ToolStripMenuItemFeedback"
        Me.ToolStripMenuItemFeedback.Size = New System.Drawing.Size(141, 20)
        Me.ToolStripMenuItemFeedback.Text = " Feedback And Questions"
        '
        'ToolStripMenuItemUpgrade
        '
        Me.ToolStripMenuItemUpgrade.ForeColor = System.Drawing.Color.SteelBlue
        Me.ToolStripMenuItemUpgrade.Name = "ToolStripMenuItemUpgrade"
        Me.ToolStripMenuItemUpgrade.Size = New System.Drawing.Size(60, 20)
        Me.ToolStripMenuItemUpgrade.Text = "Upgrade"
        '
        'ToolStripMenuItemHelp
        '
        Me.ToolStripMenuItemHelp.ForeColor = System.Drawing.Color.SteelBlue
        Me.ToolStripMenuItemHelp.Name = "ToolStripMenuItemHelp"
        Me.ToolStripMenuItemHelp.ShortcutKeyDisplayString = ""
        Me.ToolStripMenuItemHelp.Size = New System.Drawing.Size(40, 20)
        Me.ToolStripMenuItemHelp.Text = "Help"
        '
        'HomePageToolStripMenuItem
        '
        Me.HomePageToolStripMenuItem.ForeColor = System.Drawing.Color.SteelBlue
        Me.HomePageToolStripMenuItem.Name = "HomePageToolStripMenuItem"
        Me.HomePageToolStripMenuItem.Size = New System.Drawing.Size(73, 20)
        Me.HomePageToolStripMenuItem.Text = "Home Page"
        '
        'ToolStripMenuItemAbout
        '
        Me.ToolStripMenuItemAbout.ForeColor = System.Drawing.Color.SteelBlue
        Me.ToolStripMenuItemAbout.Name = "ToolStripMenuItemAbout"
        Me.ToolStripMenuItemAbout.Size = New System.Drawing.Size(48, 20)
        Me.ToolStripMenuItemAbout.Text = "About"
        '
        'ToolStripMenuItemExit
        '
        Me.ToolStripMenuItemExit.ForeColor = System.Drawing.Color.SteelBlue
        Me.ToolStripMenuItemExit.Name = "ToolStripMenuItemExit"
        Me.ToolStripMenuItemExit.Size = New System.Drawing.Size(37, 20)
        Me.ToolStripMenuItemExit.Text = "E&xit"
        '
        'ToolStripMenuItemTaxTables
        '
        Me.ToolStripMenuItemTaxTables.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ModifyTaxTablesToolStripMenuItem, Me.ImportTaxTablesToolStripMenuItem})
        Me.ToolStripMenuItemTaxTables.Name = "ToolStripMenuItemTaxTables"
        Me.ToolStripMenuItemTaxTables.Size = New System.Drawing.Size(206, 22)
        Me.ToolStripMenuItemTaxTables.Text = "Tax Tables"
        '
        'ModifyTaxTablesToolStripMenuItem
        '
        Me.ModifyTaxTablesToolStripMenuItem.Name = "ModifyTaxTablesToolStripMenuItem"
        Me.ModifyTaxTablesToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.ModifyTaxTablesToolStripMenuItem.Text = "Modify"
        '
        'ImportTaxTablesToolStripMenuItem
        '
        Me.ImportTaxTablesToolStripMenuItem.Name = "ImportTaxTablesToolStripMenuItem"
        Me.ImportTaxTablesToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.ImportTaxTablesToolStripMenuItem.Text = "Import"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ContentsToolStripMenuItem.Text = "&EzWagez Home Page"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(199, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.AboutToolStripMenuItem.Text = "&About ..."
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonMain, Me.ToolStripButtonPaychecks})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(778, 25)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'ToolStripButtonMain
        '
        Me.ToolStripButtonMain.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonMain.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonMain.ForeColor = System.Drawing.Color.LightCyan
        Me.ToolStripButtonMain.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonMain.Name = "ToolStripButtonMain"
        Me.ToolStripButtonMain.Size = New System.Drawing.Size(42, 22)
        Me.ToolStripButtonMain.Text = "Main"
        '
        'ToolStripButtonPaychecks
        '
        Me.ToolStripButtonPaychecks.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonPaychecks.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonPaychecks.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripButtonPaychecks.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonPaychecks.Name = "ToolStripButtonPaychecks"
        Me.ToolStripButtonPaychecks.Size = New System.Drawing.Size(81, 22)
        Me.ToolStripButtonPaychecks.Text = "PayChecks"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'StatusStrip
        '
        Me.StatusStrip.Location = New System.Drawing.Point(0, 574)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(778, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(38, 17)
        Me.ToolStripStatusLabel.Text = "Status"
        '
        'btnEmployees
        '
        Me.btnEmployees.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnEmployees.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEmployees.ForeColor = System.Drawing.Color.Navy
        Me.btnEmployees.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEmployees.Name = "btnEmployees"
        Me.btnEmployees.Size = New System.Drawing.Size(80, 22)
        Me.btnEmployees.Text = "Employees"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'EzWagezDataSet
        '
        Me.EzWagezDataSet.DataSetName = "EzWagezDataSet"
        Me.EzWagezDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TaxCodesBindingSource
        '
        Me.TaxCodesBindingSource.DataMember = "TaxCodes"
        Me.TaxCodesBindingSource.DataSource = Me.EzWagezDataSet
        '
        'TaxCodesTableAdapter
        '
        Me.TaxCodesTableAdapter.ClearBeforeFill = True
        '
        'EzPayroll
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(778, 596)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "EzPayroll"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EzWagez Payroll System"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        CType(Me.EzWagezDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxCodesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents btnEmployees As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripMenuItemTaxTables As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ModifyTaxTablesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportTaxTablesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EzWagezDataSet As EzWagez.EzWagezDataSet
    Friend WithEvents TaxCodesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TaxCodesTableAdapter As EzWagez.EzWagezDataSetTableAdapters.TaxCodesTableAdapter
    Friend WithEvents ToolStripButtonMain As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonPaychecks As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMenuItemMaintenance As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemFeedback As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemUpgrade As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HomePageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaxTablesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentEmployeesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormerEmployeesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
