'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("EzWagezDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class EzWagezDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAEIC As AEICDataTable
    
    Private tableAEICPerc As AEICPercDataTable
    
    Private tableAllowance As AllowanceDataTable
    
    Private tableEmployees As EmployeesDataTable
    
    Private tableFilingStatus As FilingStatusDataTable
    
    Private tableForms941 As Forms941DataTable
    
    Private tableMarriedBiWeekly As MarriedBiWeeklyDataTable
    
    Private tableMarriedDaily As MarriedDailyDataTable
    
    Private tableMarriedMonthly As MarriedMonthlyDataTable
    
    Private tableMarriedSemiMonthly As MarriedSemiMonthlyDataTable
    
    Private tableMarriedWeekly As MarriedWeeklyDataTable
    
    Private tableSingleBiWeekly As SingleBiWeeklyDataTable
    
    Private tableSingleDaily As SingleDailyDataTable
    
    Private tableSingleMonthly As SingleMonthlyDataTable
    
    Private tableSingleSemiMonthly As SingleSemiMonthlyDataTable
    
    Private tableSingleWeekly As SingleWeeklyDataTable
    
    Private tableTaxCodes As TaxCodesDataTable
    
    Private tableWages As WagesDataTable
    
    Private tableWHTables As WHTablesDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AEIC")) Is Nothing) Then
                MyBase.Tables.Add(New AEICDataTable(ds.Tables("AEIC")))
            End If
            If (Not (ds.Tables("AEICPerc")) Is Nothing) Then
                MyBase.Tables.Add(New AEICPercDataTable(ds.Tables("AEICPerc")))
            End If
            If (Not (ds.Tables("Allowance")) Is Nothing) Then
                MyBase.Tables.Add(New AllowanceDataTable(ds.Tables("Allowance")))
            End If
            If (Not (ds.Tables("Employees")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeesDataTable(ds.Tables("Employees")))
            End If
            If (Not (ds.Tables("FilingStatus")) Is Nothing) Then
                MyBase.Tables.Add(New FilingStatusDataTable(ds.Tables("FilingStatus")))
            End If
            If (Not (ds.Tables("Forms941")) Is Nothing) Then
                MyBase.Tables.Add(New Forms941DataTable(ds.Tables("Forms941")))
            End If
            If (Not (ds.Tables("MarriedBiWeekly")) Is Nothing) Then
                MyBase.Tables.Add(New MarriedBiWeeklyDataTable(ds.Tables("MarriedBiWeekly")))
            End If
            If (Not (ds.Tables("MarriedDaily")) Is Nothing) Then
                MyBase.Tables.Add(New MarriedDailyDataTable(ds.Tables("MarriedDaily")))
            End If
            If (Not (ds.Tables("MarriedMonthly")) Is Nothing) Then
                MyBase.Tables.Add(New MarriedMonthlyDataTable(ds.Tables("MarriedMonthly")))
            End If
            If (Not (ds.Tables("MarriedSemiMonthly")) Is Nothing) Then
                MyBase.Tables.Add(New MarriedSemiMonthlyDataTable(ds.Tables("MarriedSemiMonthly")))
            End If
            If (Not (ds.Tables("MarriedWeekly")) Is Nothing) Then
                MyBase.Tables.Add(New MarriedWeeklyDataTable(ds.Tables("MarriedWeekly")))
            End If
            If (Not (ds.Tables("SingleBiWeekly")) Is Nothing) Then
                MyBase.Tables.Add(New SingleBiWeeklyDataTable(ds.Tables("SingleBiWeekly")))
            End If
            If (Not (ds.Tables("SingleDaily")) Is Nothing) Then
                MyBase.Tables.Add(New SingleDailyDataTable(ds.Tables("SingleDaily")))
            End If
            If (Not (ds.Tables("SingleMonthly")) Is Nothing) Then
                MyBase.Tables.Add(New SingleMonthlyDataTable(ds.Tables("SingleMonthly")))
            End If
            If (Not (ds.Tables("SingleSemiMonthly")) Is Nothing) Then
                MyBase.Tables.Add(New SingleSemiMonthlyDataTable(ds.Tables("SingleSemiMonthly")))
            End If
            If (Not (ds.Tables("SingleWeekly")) Is Nothing) Then
                MyBase.Tables.Add(New SingleWeeklyDataTable(ds.Tables("SingleWeekly")))
            End If
            If (Not (ds.Tables("TaxCodes")) Is Nothing) Then
                MyBase.Tables.Add(New TaxCodesDataTable(ds.Tables("TaxCodes")))
            End If
            If (Not (ds.Tables("Wages")) Is Nothing) Then
                MyBase.Tables.Add(New WagesDataTable(ds.Tables("Wages")))
            End If
            If (Not (ds.Tables("WHTables")) Is Nothing) Then
                MyBase.Tables.Add(New WHTablesDataTable(ds.Tables("WHTables")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AEIC() As AEICDataTable
        Get
            Return Me.tableAEIC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AEICPerc() As AEICPercDataTable
        Get
            Return Me.tableAEICPerc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Allowance() As AllowanceDataTable
        Get
            Return Me.tableAllowance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Employees() As EmployeesDataTable
        Get
            Return Me.tableEmployees
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FilingStatus() As FilingStatusDataTable
        Get
            Return Me.tableFilingStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Forms941() As Forms941DataTable
        Get
            Return Me.tableForms941
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MarriedBiWeekly() As MarriedBiWeeklyDataTable
        Get
            Return Me.tableMarriedBiWeekly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MarriedDaily() As MarriedDailyDataTable
        Get
            Return Me.tableMarriedDaily
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MarriedMonthly() As MarriedMonthlyDataTable
        Get
            Return Me.tableMarriedMonthly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MarriedSemiMonthly() As MarriedSemiMonthlyDataTable
        Get
            Return Me.tableMarriedSemiMonthly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MarriedWeekly() As MarriedWeeklyDataTable
        Get
            Return Me.tableMarriedWeekly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SingleBiWeekly() As SingleBiWeeklyDataTable
        Get
            Return Me.tableSingleBiWeekly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SingleDaily() As SingleDailyDataTable
        Get
            Return Me.tableSingleDaily
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SingleMonthly() As SingleMonthlyDataTable
        Get
            Return Me.tableSingleMonthly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SingleSemiMonthly() As SingleSemiMonthlyDataTable
        Get
            Return Me.tableSingleSemiMonthly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SingleWeekly() As SingleWeeklyDataTable
        Get
            Return Me.tableSingleWeekly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TaxCodes() As TaxCodesDataTable
        Get
            Return Me.tableTaxCodes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Wages() As WagesDataTable
        Get
            Return Me.tableWages
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WHTables() As WHTablesDataTable
        Get
            Return Me.tableWHTables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As EzWagezDataSet = CType(MyBase.Clone,EzWagezDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AEIC")) Is Nothing) Then
                MyBase.Tables.Add(New AEICDataTable(ds.Tables("AEIC")))
            End If
            If (Not (ds.Tables("AEICPerc")) Is Nothing) Then
                MyBase.Tables.Add(New AEICPercDataTable(ds.Tables("AEICPerc")))
            End If
            If (Not (ds.Tables("Allowance")) Is Nothing) Then
                MyBase.Tables.Add(New AllowanceDataTable(ds.Tables("Allowance")))
            End If
            If (Not (ds.Tables("Employees")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeesDataTable(ds.Tables("Employees")))
            End If
            If (Not (ds.Tables("FilingStatus")) Is Nothing) Then
                MyBase.Tables.Add(New FilingStatusDataTable(ds.Tables("FilingStatus")))
            End If
            If (Not (ds.Tables("Forms941")) Is Nothing) Then
                MyBase.Tables.Add(New Forms941DataTable(ds.Tables("Forms941")))
            End If
            If (Not (ds.Tables("MarriedBiWeekly")) Is Nothing) Then
                MyBase.Tables.Add(New MarriedBiWeeklyDataTable(ds.Tables("MarriedBiWeekly")))
            End If
            If (Not (ds.Tables("MarriedDaily")) Is Nothing) Then
                MyBase.Tables.Add(New MarriedDailyDataTable(ds.Tables("MarriedDaily")))
            End If
            If (Not (ds.Tables("MarriedMonthly")) Is Nothing) Then
                MyBase.Tables.Add(New MarriedMonthlyDataTable(ds.Tables("MarriedMonthly")))
            End If
            If (Not (ds.Tables("MarriedSemiMonthly")) Is Nothing) Then
                MyBase.Tables.Add(New MarriedSemiMonthlyDataTable(ds.Tables("MarriedSemiMonthly")))
            End If
            If (Not (ds.Tables("MarriedWeekly")) Is Nothing) Then
                MyBase.Tables.Add(New MarriedWeeklyDataTable(ds.Tables("MarriedWeekly")))
            End If
            If (Not (ds.Tables("SingleBiWeekly")) Is Nothing) Then
                MyBase.Tables.Add(New SingleBiWeeklyDataTable(ds.Tables("SingleBiWeekly")))
            End If
            If (Not (ds.Tables("SingleDaily")) Is Nothing) Then
                MyBase.Tables.Add(New SingleDailyDataTable(ds.Tables("SingleDaily")))
            End If
            If (Not (ds.Tables("SingleMonthly")) Is Nothing) Then
                MyBase.Tables.Add(New SingleMonthlyDataTable(ds.Tables("SingleMonthly")))
            End If
            If (Not (ds.Tables("SingleSemiMonthly")) Is Nothing) Then
                MyBase.Tables.Add(New SingleSemiMonthlyDataTable(ds.Tables("SingleSemiMonthly")))
            End If
            If (Not (ds.Tables("SingleWeekly")) Is Nothing) Then
                MyBase.Tables.Add(New SingleWeeklyDataTable(ds.Tables("SingleWeekly")))
            End If
            If (Not (ds.Tables("TaxCodes")) Is Nothing) Then
                MyBase.Tables.Add(New TaxCodesDataTable(ds.Tables("TaxCodes")))
            End If
            If (Not (ds.Tables("Wages")) Is Nothing) Then
                MyBase.Tables.Add(New WagesDataTable(ds.Tables("Wages")))
            End If
            If (Not (ds.Tables("WHTables")) Is Nothing) Then
                MyBase.Tables.Add(New WHTablesDataTable(ds.Tables("WHTables")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAEIC = CType(MyBase.Tables("AEIC"),AEICDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAEIC) Is Nothing) Then
                Me.tableAEIC.InitVars
            End If
        End If
        Me.tableAEICPerc = CType(MyBase.Tables("AEICPerc"),AEICPercDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAEICPerc) Is Nothing) Then
                Me.tableAEICPerc.InitVars
            End If
        End If
        Me.tableAllowance = CType(MyBase.Tables("Allowance"),AllowanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAllowance) Is Nothing) Then
                Me.tableAllowance.InitVars
            End If
        End If
        Me.tableEmployees = CType(MyBase.Tables("Employees"),EmployeesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployees) Is Nothing) Then
                Me.tableEmployees.InitVars
            End If
        End If
        Me.tableFilingStatus = CType(MyBase.Tables("FilingStatus"),FilingStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFilingStatus) Is Nothing) Then
                Me.tableFilingStatus.InitVars
            End If
        End If
        Me.tableForms941 = CType(MyBase.Tables("Forms941"),Forms941DataTable)
        If (initTable = true) Then
            If (Not (Me.tableForms941) Is Nothing) Then
                Me.tableForms941.InitVars
            End If
        End If
        Me.tableMarriedBiWeekly = CType(MyBase.Tables("MarriedBiWeekly"),MarriedBiWeeklyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMarriedBiWeekly) Is Nothing) Then
                Me.tableMarriedBiWeekly.InitVars
            End If
        End If
        Me.tableMarriedDaily = CType(MyBase.Tables("MarriedDaily"),MarriedDailyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMarriedDaily) Is Nothing) Then
                Me.tableMarriedDaily.InitVars
            End If
        End If
        Me.tableMarriedMonthly = CType(MyBase.Tables("MarriedMonthly"),MarriedMonthlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMarriedMonthly) Is Nothing) Then
                Me.tableMarriedMonthly.InitVars
            End If
        End If
        Me.tableMarriedSemiMonthly = CType(MyBase.Tables("MarriedSemiMonthly"),MarriedSemiMonthlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMarriedSemiMonthly) Is Nothing) Then
                Me.tableMarriedSemiMonthly.InitVars
            End If
        End If
        Me.tableMarriedWeekly = CType(MyBase.Tables("MarriedWeekly"),MarriedWeeklyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMarriedWeekly) Is Nothing) Then
                Me.tableMarriedWeekly.InitVars
            End If
        End If
        Me.tableSingleBiWeekly = CType(MyBase.Tables("SingleBiWeekly"),SingleBiWeeklyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSingleBiWeekly) Is Nothing) Then
                Me.tableSingleBiWeekly.InitVars
            End If
        End If
        Me.tableSingleDaily = CType(MyBase.Tables("SingleDaily"),SingleDailyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSingleDaily) Is Nothing) Then
                Me.tableSingleDaily.InitVars
            End If
        End If
        Me.tableSingleMonthly = CType(MyBase.Tables("SingleMonthly"),SingleMonthlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSingleMonthly) Is Nothing) Then
                Me.tableSingleMonthly.InitVars
            End If
        End If
        Me.tableSingleSemiMonthly = CType(MyBase.Tables("SingleSemiMonthly"),SingleSemiMonthlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSingleSemiMonthly) Is Nothing) Then
                Me.tableSingleSemiMonthly.InitVars
            End If
        End If
        Me.tableSingleWeekly = CType(MyBase.Tables("SingleWeekly"),SingleWeeklyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSingleWeekly) Is Nothing) Then
                Me.tableSingleWeekly.InitVars
            End If
        End If
        Me.tableTaxCodes = CType(MyBase.Tables("TaxCodes"),TaxCodesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTaxCodes) Is Nothing) Then
                Me.tableTaxCodes.InitVars
            End If
        End If
        Me.tableWages = CType(MyBase.Tables("Wages"),WagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWages) Is Nothing) Then
                Me.tableWages.InitVars
            End If
        End If
        Me.tableWHTables = CType(MyBase.Tables("WHTables"),WHTablesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWHTables) Is Nothing) Then
                Me.tableWHTables.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "EzWagezDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/EzWagezDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAEIC = New AEICDataTable()
        MyBase.Tables.Add(Me.tableAEIC)
        Me.tableAEICPerc = New AEICPercDataTable()
        MyBase.Tables.Add(Me.tableAEICPerc)
        Me.tableAllowance = New AllowanceDataTable()
        MyBase.Tables.Add(Me.tableAllowance)
        Me.tableEmployees = New EmployeesDataTable()
        MyBase.Tables.Add(Me.tableEmployees)
        Me.tableFilingStatus = New FilingStatusDataTable()
        MyBase.Tables.Add(Me.tableFilingStatus)
        Me.tableForms941 = New Forms941DataTable()
        MyBase.Tables.Add(Me.tableForms941)
        Me.tableMarriedBiWeekly = New MarriedBiWeeklyDataTable()
        MyBase.Tables.Add(Me.tableMarriedBiWeekly)
        Me.tableMarriedDaily = New MarriedDailyDataTable()
        MyBase.Tables.Add(Me.tableMarriedDaily)
        Me.tableMarriedMonthly = New MarriedMonthlyDataTable()
        MyBase.Tables.Add(Me.tableMarriedMonthly)
        Me.tableMarriedSemiMonthly = New MarriedSemiMonthlyDataTable()
        MyBase.Tables.Add(Me.tableMarriedSemiMonthly)
        Me.tableMarriedWeekly = New MarriedWeeklyDataTable()
        MyBase.Tables.Add(Me.tableMarriedWeekly)
        Me.tableSingleBiWeekly = New SingleBiWeeklyDataTable()
        MyBase.Tables.Add(Me.tableSingleBiWeekly)
        Me.tableSingleDaily = New SingleDailyDataTable()
        MyBase.Tables.Add(Me.tableSingleDaily)
        Me.tableSingleMonthly = New SingleMonthlyDataTable()
        MyBase.Tables.Add(Me.tableSingleMonthly)
        Me.tableSingleSemiMonthly = New SingleSemiMonthlyDataTable()
        MyBase.Tables.Add(Me.tableSingleSemiMonthly)
        Me.tableSingleWeekly = New SingleWeeklyDataTable()
        MyBase.Tables.Add(Me.tableSingleWeekly)
        Me.tableTaxCodes = New TaxCodesDataTable()
        MyBase.Tables.Add(Me.tableTaxCodes)
        Me.tableWages = New WagesDataTable()
        MyBase.Tables.Add(Me.tableWages)
        Me.tableWHTables = New WHTablesDataTable()
        MyBase.Tables.Add(Me.tableWHTables)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAEIC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAEICPerc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAllowance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEmployees() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFilingStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeForms941() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMarriedBiWeekly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMarriedDaily() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMarriedMonthly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMarriedSemiMonthly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMarriedWeekly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSingleBiWeekly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSingleDaily() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSingleMonthly() As Boolean
        Return false
    End Function
    
End Class
