<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form941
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
        Me.lblEmpCount = New System.Windows.Forms.Label
        Me.Forms941BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EzWagezDataSet = New EzWagez.EzWagezDataSet
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblWages = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblFed = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblTaxableSS = New System.Windows.Forms.Label
        Me.lblSSPerc = New System.Windows.Forms.Label
        Me.lblSSTax = New System.Windows.Forms.Label
        Me.lblTipsTax = New System.Windows.Forms.Label
        Me.lblSSPerc2 = New System.Windows.Forms.Label
        Me.lblTaxableTips = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblMedicareTax = New System.Windows.Forms.Label
        Me.lblMedPerc = New System.Windows.Forms.Label
        Me.lblTaxableMedicare = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblTotSSMedTax = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblTaxesBeforeAdj = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblTaxesAfterAdj = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblAEIC = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblTaxAfterAEIC = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblDue = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.lblOverpayment = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblAdj = New System.Windows.Forms.Label
        Me.lblDeposits = New System.Windows.Forms.Label
        Me.btnAdj = New System.Windows.Forms.Button
        Me.btnDeposits = New System.Windows.Forms.Button
        Me.btnRecord = New System.Windows.Forms.Button
        Me.Forms941TableAdapter = New EzWagez.EzWagezDataSetTableAdapters.Forms941TableAdapter
        Me.ButtonClose = New System.Windows.Forms.Button
        CType(Me.Forms941BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EzWagezDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblEmpCount
        '
        Me.lblEmpCount.BackColor = System.Drawing.Color.White
        Me.lblEmpCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEmpCount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Forms941BindingSource, "EmpCount", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblEmpCount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmpCount.Location = New System.Drawing.Point(492, 22)
        Me.lblEmpCount.Name = "lblEmpCount"
        Me.lblEmpCount.Size = New System.Drawing.Size(62, 16)
        Me.lblEmpCount.TabIndex = 0
        Me.lblEmpCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Forms941BindingSource
        '
        Me.Forms941BindingSource.DataMember = "Forms941"
        Me.Forms941BindingSource.DataSource = Me.EzWagezDataSet
        '
        'EzWagezDataSet
        '
        Me.EzWagezDataSet.DataSetName = "EzWagezDataSet"
        Me.EzWagezDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(29, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(456, 14)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "1. Number of employees who received wages, tips and compensations during the pay " & _
            "period"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.Location = New System.Drawing.Point(18, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(468, 14)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "2. Wages, tips and other compensation"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWages
        '
        Me.lblWages.BackColor = System.Drawing.Color.White
        Me.lblWages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWages.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Forms941BindingSource, "Wages", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblWages.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWages.Location = New System.Drawing.Point(492, 43)
        Me.lblWages.Name = "lblWages"
        Me.lblWages.Size = New System.Drawing.Size(62, 16)
        Me.lblWages.TabIndex = 3
        Me.lblWages.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label3.Location = New System.Drawing.Point(18, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(468, 14)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "3. Total income tax withheld from wages tips and other compensation"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFed
        '
        Me.lblFed.BackColor = System.Drawing.Color.White
        Me.lblFed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFed.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Forms941BindingSource, "Fed", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblFed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFed.Location = New System.Drawing.Point(492, 63)
        Me.lblFed.Name = "lblFed"
        Me.lblFed.Size = New System.Drawing.Size(62, 16)
        Me.lblFed.TabIndex = 5
        Me.lblFed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(85, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(168, 14)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Taxable Social Security wages"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTaxableSS
        '
        Me.lblTaxableSS.BackColor = System.Drawing.Color.White
        Me.lblTaxableSS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTaxableSS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Forms941BindingSource, "TaxableSS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTaxableSS.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaxableSS.Location = New System.Drawing.Point(256, 97)
        Me.lblTaxableSS.Name = "lblTaxableSS"
        Me.lblTaxableSS.Size = New System.Drawing.Size(62, 16)
        Me.lblTaxableSS.TabIndex = 7
        Me.lblTaxableSS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSSPerc
        '
        Me.lblSSPerc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Forms941BindingSource, "SSPerc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblSSPerc.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSSPerc.Location = New System.Drawing.Point(328, 100)
        Me.lblSSPerc.Name = "lblSSPerc"
        Me.lblSSPerc.Size = New System.Drawing.Size(52, 14)
        Me.lblSSPerc.TabIndex = 8
        Me.lblSSPerc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSSTax
        '
        Me.lblSSTax.BackColor = System.Drawing.Color.White
        Me.lblSSTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSSTax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Forms941BindingSource, "SSTax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblSSTax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSSTax.Location = New System.Drawing.Point(390, 97)
        Me.lblSSTax.Name = "lblSSTax"
        Me.lblSSTax.Size = New System.Drawing.Size(62, 16)
        Me.lblSSTax.TabIndex = 9
        Me.lblSSTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTipsTax
        '
        Me.lblTipsTax.BackColor = System.Drawing.Color.White
        Me.lblTipsTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTipsTax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Forms941BindingSource, "TipsTax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTipsTax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipsTax.Location = New System.Drawing.Point(390, 116)
        Me.lblTipsTax.Name = "lblTipsTax"
        Me.lblTipsTax.Size = New System.Drawing.Size(62, 16)
        Me.lblTipsTax.TabIndex = 13
        Me.lblTipsTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSSPerc2
        '
        Me.lblSSPerc2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Forms941BindingSource, "SSPerc2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblSSPerc2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSSPerc2.Location = New System.Drawing.Point(328, 116)
        Me.lblSSPerc2.Name = "lblSSPerc2"
        Me.lblSSPerc2.Size = New System.Drawing.Size(52, 14)
        Me.lblSSPerc2.TabIndex = 12
        Me.lblSSPerc2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTaxableTips
        '
        Me.lblTaxableTips.BackColor = System.Drawing.Color.White
        Me.lblTaxableTips.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTaxableTips.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Forms941BindingSource, "TaxableTips", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTaxableTips.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaxableTips.Location = New System.Drawing.Point(256, 116)
        Me.lblTaxableTips.Name = "lblTaxableTips"
        Me.lblTaxableTips.Size = New System.Drawing.Size(62, 16)
        Me.lblTaxableTips.TabIndex = 11
        Me.lblTaxableTips.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label8.Location = New System.Drawing.Point(85, 116)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(168, 14)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Taxable Social Security tips"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMedicareTax
        '
        Me.lblMedicareTax.BackColor = System.Drawing.Color.White
        Me.lblMedicareTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMedicareTax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Forms941BindingSource, "MedicareTax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblMedicareTax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMedicareTax.Location = New System.Drawing.Point(390, 135)
        Me.lblMedicareTax.Name = "lblMedicareTax"
        Me.lblMedicareTax.Size = New System.Drawing.Size(62, 16)
        Me.lblMedicareTax.TabIndex = 17
        Me.lblMedicareTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMedPerc
        '
        Me.lblMedPerc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Forms941BindingSource, "MedPerc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblMedPerc.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMedPerc.Location = New System.Drawing.Point(328, 132)
        Me.lblMedPerc.Name = "lblMedPerc"
        Me.lblMedPerc.Size = New System.Drawing.Size(52, 14)
        Me.lblMedPerc.TabIndex = 16
        Me.lblMedPerc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTaxableMedicare
        '
        Me.lblTaxableMedicare.BackColor = System.Drawing.Color.White
        Me.lblTaxableMedicare.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTaxableMedicare.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Forms941BindingSource, "TaxableMedicare", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTaxableMedicare.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaxableMedicare.Location = New System.Drawing.Point(256, 135)
        Me.lblTaxableMedicare.Name = "lblTaxableMedicare"
        Me.lblTaxableMedicare.Size = New System.Drawing.Size(62, 16)
        Me.lblTaxableMedicare.TabIndex = 15
        Me.lblTaxableMedicare.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label9.Location = New System.Drawing.Point(85, 135)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(168, 14)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Taxable Medicare wages and tips"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotSSMedTax
        '
        Me.lblTotSSMedTax.BackColor = System.Drawing.Color.White
        Me.lblTotSSMedTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotSSMedTax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Forms941BindingSource, "TotSSMedTax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTotSSMedTax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotSSMedTax.Location = New System.Drawing.Point(492, 167)
        Me.lblTotSSMedTax.Name = "lblTotSSMedTax"
        Me.lblTotSSMedTax.Size = New System.Drawing.Size(62, 16)
        Me.lblTotSSMedTax.TabIndex = 19
        Me.lblTotSSMedTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label6.Location = New System.Drawing.Point(18, 167)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(468, 14)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "5. Total Social Security and Medicare taxes"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTaxesBeforeAdj
        '
        Me.lblTaxesBeforeAdj.BackColor = System.Drawing.Color.White
        Me.lblTaxesBeforeAdj.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTaxesBeforeAdj.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Forms941BindingSource, "TaxesBeforeAdj", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTaxesBeforeAdj.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaxesBeforeAdj.Location = New System.Drawing.Point(492, 188)
        Me.lblTaxesBeforeAdj.Name = "lblTaxesBeforeAdj"
        Me.lblTaxesBeforeAdj.Size = New System.Drawing.Size(62, 16)
        Me.lblTaxesBeforeAdj.TabIndex = 21
        Me.lblTaxesBeforeAdj.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label7.Location = New System.Drawing.Point(18, 188)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(468, 14)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "6. Total taxes before adjustments"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.Location = New System.Drawing.Point(18, 210)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(468, 14)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "7. Total ajdustments"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTaxesAfterAdj
        '
        Me.lblTaxesAfterAdj.BackColor = System.Drawing.Color.White
        Me.lblTaxesAfterAdj.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTaxesAfterAdj.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Forms941BindingSource, "TaxesAfterAdj", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTaxesAfterAdj.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaxesAfterAdj.Location = New System.Drawing.Point(492, 231)
        Me.lblTaxesAfterAdj.Name = "lblTaxesAfterAdj"
        Me.lblTaxesAfterAdj.Size = New System.Drawing.Size(62, 16)
        Me.lblTaxesAfterAdj.TabIndex = 25
        Me.lblTaxesAfterAdj.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label11.Location = New System.Drawing.Point(18, 231)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(468, 14)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "8. Total taxes after adjustments"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAEIC
        '
        Me.lblAEIC.BackColor = System.Drawing.Color.White
        Me.lblAEIC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAEIC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Forms941BindingSource, "AEIC", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblAEIC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAEIC.Location = New System.Drawing.Point(492, 253)
        Me.lblAEIC.Name = "lblAEIC"
        Me.lblAEIC.Size = New System.Drawing.Size(62, 16)
        Me.lblAEIC.TabIndex = 27
        Me.lblAEIC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label12.Location = New System.Drawing.Point(18, 253)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(468, 14)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "9. Advance EIC payments made to employees"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTaxAfterAEIC
        '
        Me.lblTaxAfterAEIC.BackColor = System.Drawing.Color.White
        Me.lblTaxAfterAEIC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTaxAfterAEIC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Forms941BindingSource, "TaxesAfterAEIC", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTaxAfterAEIC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaxAfterAEIC.Location = New System.Drawing.Point(492, 274)
        Me.lblTaxAfterAEIC.Name = "lblTaxAfterAEIC"
        Me.lblTaxAfterAEIC.Size = New System.Drawing.Size(62, 16)
        Me.lblTaxAfterAEIC.TabIndex = 29
        Me.lblTaxAfterAEIC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label13.Location = New System.Drawing.Point(18, 274)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(468, 14)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "10. Total taxes after adjustment for AEIC"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.Location = New System.Drawing.Point(18, 296)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(468, 14)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "11. Total deposits for this quarter, including overpayment from other quarter"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDue
        '
        Me.lblDue.BackColor = System.Drawing.Color.White
        Me.lblDue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Forms941BindingSource, "Due", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblDue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDue.Location = New System.Drawing.Point(492, 317)
        Me.lblDue.Name = "lblDue"
        Me.lblDue.Size = New System.Drawing.Size(62, 16)
        Me.lblDue.TabIndex = 33
        Me.lblDue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label15.Location = New System.Drawing.Point(18, 317)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(468, 14)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "12. Balance due. Make check payable to the  United States Treasury"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverpayment
        '
        Me.lblOverpayment.BackColor = System.Drawing.Color.White
        Me.lblOverpayment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOverpayment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Forms941BindingSource, "OverPayment", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblOverpayment.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverpayment.Location = New System.Drawing.Point(492, 339)
        Me.lblOverpayment.Name = "lblOverpayment"
        Me.lblOverpayment.Size = New System.Drawing.Size(62, 16)
        Me.lblOverpayment.TabIndex = 35
        Me.lblOverpayment.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label16.Location = New System.Drawing.Point(18, 339)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(468, 14)
        Me.Label16.TabIndex = 34
        Me.Label16.Text = "13. Overpayment (If line 11 is more than line 10)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAdj
        '
        Me.lblAdj.BackColor = System.Drawing.Color.White
        Me.lblAdj.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAdj.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Forms941BindingSource, "Adj", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblAdj.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdj.Location = New System.Drawing.Point(492, 210)
        Me.lblAdj.Name = "lblAdj"
        Me.lblAdj.Size = New System.Drawing.Size(62, 16)
        Me.lblAdj.TabIndex = 36
        Me.lblAdj.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDeposits
        '
        Me.lblDeposits.BackColor = System.Drawing.Color.White
        Me.lblDeposits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDeposits.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Forms941BindingSource, "Deposits", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblDeposits.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeposits.Location = New System.Drawing.Point(492, 296)
        Me.lblDeposits.Name = "lblDeposits"
        Me.lblDeposits.Size = New System.Drawing.Size(62, 16)
        Me.lblDeposits.TabIndex = 37
        Me.lblDeposits.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnAdj
        '
        Me.btnAdj.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdj.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnAdj.Location = New System.Drawing.Point(562, 206)
        Me.btnAdj.Name = "btnAdj"
        Me.btnAdj.Size = New System.Drawing.Size(62, 24)
        Me.btnAdj.TabIndex = 38
        Me.btnAdj.Text = "< Modify"
        Me.btnAdj.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAdj.UseVisualStyleBackColor = True
        '
        'btnDeposits
        '
        Me.btnDeposits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeposits.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnDeposits.Location = New System.Drawing.Point(562, 293)
        Me.btnDeposits.Name = "btnDeposits"
        Me.btnDeposits.Size = New System.Drawing.Size(62, 24)
        Me.btnDeposits.TabIndex = 39
        Me.btnDeposits.Text = "< Modify"
        Me.btnDeposits.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDeposits.UseVisualStyleBackColor = True
        '
        'btnRecord
        '
        Me.btnRecord.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecord.ForeColor = System.Drawing.Color.Maroon
        Me.btnRecord.Location = New System.Drawing.Point(562, 333)
        Me.btnRecord.Name = "btnRecord"
        Me.btnRecord.Size = New System.Drawing.Size(62, 24)
        Me.btnRecord.TabIndex = 40
        Me.btnRecord.Text = "Record"
        Me.btnRecord.UseVisualStyleBackColor = True
        '
        'Forms941TableAdapter
        '
        Me.Forms941TableAdapter.ClearBeforeFill = True
        '
        'ButtonClose
        '
        Me.ButtonClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClose.ForeColor = System.Drawing.Color.SteelBlue
        Me.ButtonClose.Location = New System.Drawing.Point(627, 333)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(62, 24)
        Me.ButtonClose.TabIndex = 41
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'Form941
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(736, 418)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.btnRecord)
        Me.Controls.Add(Me.btnDeposits)
        Me.Controls.Add(Me.btnAdj)
        Me.Controls.Add(Me.lblDeposits)
        Me.Controls.Add(Me.lblAdj)
        Me.Controls.Add(Me.lblOverpayment)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.lblDue)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.lblTaxAfterAEIC)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lblAEIC)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lblTaxesAfterAdj)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblTaxesBeforeAdj)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblTotSSMedTax)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblMedicareTax)
        Me.Controls.Add(Me.lblMedPerc)
        Me.Controls.Add(Me.lblTaxableMedicare)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lblTipsTax)
        Me.Controls.Add(Me.lblSSPerc2)
        Me.Controls.Add(Me.lblTaxableTips)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblSSTax)
        Me.Controls.Add(Me.lblSSPerc)
        Me.Controls.Add(Me.lblTaxableSS)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblFed)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblWages)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblEmpCount)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form941"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form 941"
        CType(Me.Forms941BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EzWagezDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblEmpCount As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblWages As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblFed As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblTaxableSS As System.Windows.Forms.Label
    Friend WithEvents lblSSPerc As System.Windows.Forms.Label
    Friend WithEvents lblSSTax As System.Windows.Forms.Label
    Friend WithEvents lblTipsTax As System.Windows.Forms.Label
    Friend WithEvents lblSSPerc2 As System.Windows.Forms.Label
    Friend WithEvents lblTaxableTips As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblMedicareTax As System.Windows.Forms.Label
    Friend WithEvents lblMedPerc As System.Windows.Forms.Label
    Friend WithEvents lblTaxableMedicare As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblTotSSMedTax As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblTaxesBeforeAdj As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblTaxesAfterAdj As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblAEIC As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblTaxAfterAEIC As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblDue As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblOverpayment As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblAdj As System.Windows.Forms.Label
    Friend WithEvents lblDeposits As System.Windows.Forms.Label
    Friend WithEvents btnAdj As System.Windows.Forms.Button
    Friend WithEvents btnDeposits As System.Windows.Forms.Button
    Friend WithEvents btnRecord As System.Windows.Forms.Button
    Friend WithEvents EzWagezDataSet As EzWagez.EzWagezDataSet
    Friend WithEvents Forms941BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Forms941TableAdapter As EzWagez.EzWagezDataSetTableAdapters.Forms941TableAdapter
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
