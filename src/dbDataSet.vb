' Holds fourteen fixed, strongly typed tables in one DataSet, with a private field for each table
' that points at the entry of the same name in the base Tables collection. The public constructor
' assigns these fields as it creates the tables. The IncludeSchema and binary deserialization
' paths, XML reading and Clone call InitVars instead, which re-reads each field from Tables by
' name. When schema travels with the data, incoming tables are first re-created as the typed
' classes and only then merged, so Merge fills those typed instances rather than adding plain
' DataTable objects. A shared handler on the Tables and Relations collections re-binds the fields
' whenever something is removed, and the nested AEICDataTable exposes column accessors, a row
' count, an indexed row getter and typed row events.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dbDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dbDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached typed reference to the table named "AEIC" in MyBase.Tables. This field and the
    ''' thirteen below are only as current as the last InitClass or InitVars call, and each one
    ''' becomes Nothing when its named table is absent.
    ''' </summary>
    Private tableAEIC As AEICDataTable
    
    Private tableAEICPerc As AEICPercDataTable
    
    Private tableAllowance As AllowanceDataTable
    
    Private tableMarriedBiWeekly As MarriedBiWeeklyDataTable
    
    Private tableMarriedDaily As MarriedDailyDataTable
    
    Private tableMarriedMonthly As MarriedMonthlyDataTable
    
    Private tableMarriedSemiMonthly As MarriedSemiMonthlyDataTable
    
    Private tableMarriedWeekly As MarriedWeeklyDataTable
    
    Private tablePID As PIDDataTable
    
    Private tableSingleBiWeekly As SingleBiWeeklyDataTable
    
    Private tableSingleDaily As SingleDailyDataTable
    
    Private tableSingleMonthly As SingleMonthlyDataTable
    
    Private tableSingleSemiMonthly As SingleSemiMonthlyDataTable
    
    Private tableSingleWeekly As SingleWeeklyDataTable
    
    ''' <summary>
    ''' Backs the overridden SchemaSerializationMode property. The initializer sets IncludeSchema on
    ''' every construction path, so any other value has to be assigned after the instance exists, as
    ''' Clone does.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the fixed table set between BeginInit and EndInit, then subscribes SchemaChanged to
    ''' both collections. The handlers are attached only after InitClass, so the fourteen Add calls
    ''' made there never reach SchemaChanged, which reacts only to removals anyway.
    ''' </summary>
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
    
    ''' <summary>
    ''' Rebuilds the set during deserialization. Passing False as the base constructor's third
    ''' argument leaves schema construction to the branches below. Binary payloads return early,
    ''' while XML payloads read the schema string stored under the "XmlSchema" key and then load
    ''' rows through GetSerializationData.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' In binary form the tables come back as the typed classes, and each one's serialization
        ' constructor already runs its own InitVars. Only the dataset's fields are bound here, by
        ' passing False, before the removal handlers are attached.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema string is read before the mode is checked because both branches parse it. If
        ' the key is missing, GetValue throws a SerializationException before any table is built.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' IncludeSchema: the schema is parsed into a throwaway plain DataSet so each known
            ' table can be re-created as its typed class before Merge copies the columns,
            ' constraints and relations across.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A table is wrapped only if the schema defines it. A table name not in this list is
            ' left for Merge to add as a plain DataTable with no typed field, and a listed table
            ' missing from the schema leaves its field Nothing after InitVars.
            If (Not (ds.Tables("AEIC")) Is Nothing) Then
                MyBase.Tables.Add(New AEICDataTable(ds.Tables("AEIC")))
            End If
            If (Not (ds.Tables("AEICPerc")) Is Nothing) Then
                MyBase.Tables.Add(New AEICPercDataTable(ds.Tables("AEICPerc")))
            End If
            If (Not (ds.Tables("Allowance")) Is Nothing) Then
                MyBase.Tables.Add(New AllowanceDataTable(ds.Tables("Allowance")))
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
            If (Not (ds.Tables("PID")) Is Nothing) Then
                MyBase.Tables.Add(New PIDDataTable(ds.Tables("PID")))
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
            ' Dataset-level settings are taken from the incoming schema before merging, so the
            ' merge runs under the incoming case sensitivity, locale and constraint enforcement
            ' rather than the defaults.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge matches tables by name, so the typed tables added above receive the columns.
            ' If they had not been added first, MissingSchemaAction.Add would create plain
            ' DataTable objects and the CType calls in InitVars would throw InvalidCastException.
            ' With preserveChanges set to False, incoming values overwrite existing ones.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The parameterless overload passes True, so each typed table also binds its own
            ' members now that its columns exist.
            Me.InitVars
        Else
            ' ExcludeSchema: the schema is read straight into this instance, and no InitVars call
            ' follows on this branch.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Runs after either schema branch, so the tables it fills with the serialized rows already
        ' exist.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Me.Relations returns MyBase.Relations through the Shadows property, so this subscribes
        ' the same collection the public constructor does.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field, not a lookup in Tables, so it reflects the last binding. For
    ''' example, after the "AEIC" table is removed, SchemaChanged re-runs InitVars and this property
    ''' returns Nothing.
    ''' </summary>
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
    
    ''' <summary>
    ''' The five Married tables here and the five Single tables below use the same period suffixes:
    ''' BiWeekly, Daily, Monthly, SemiMonthly and Weekly.
    ''' </summary>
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
    Public ReadOnly Property PID() As PIDDataTable
        Get
            Return Me.tablePID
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
    
    ''' <summary>
    ''' Overridden with its own backing field, so the value set in InitClass, or copied by Clone, is
    ''' the one serialization sees when deciding whether the schema is written with the data.
    ''' </summary>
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
    
    ''' <summary>
    ''' Shadows only to hide the collection from designer serialization. It returns the same base
    ''' collection, so tables added or removed through it are the ones InitVars reads.
    ''' </summary>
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
    
    ''' <summary>
    ''' Lets the base class run the same BeginInit, InitClass, EndInit sequence as the public
    ''' constructor on an instance that already exists. Unlike that constructor, it attaches no
    ''' SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the schema into a new object of the same runtime class, so the cast to
    ''' dbDataSet holds. InitVars then re-binds the clone's fields to the tables its own Tables
    ''' collection holds after the copy.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dbDataSet = CType(MyBase.Clone,dbDataSet)
        cln.InitVars
        ' The clone's backing field starts at IncludeSchema from its initializer, so without this
        ' line an ExcludeSchema setting on the source would be lost.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designers from writing the Tables and Relations collections out;
    ''' InitClass recreates the fourteen tables whenever an instance is constructed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Called when the set is read as an IXmlSerializable element. With IncludeSchema, the whole
    ''' set is cleared by Reset and rebuilt from a temporary DataSet that reads both schema and data
    ''' from the reader. Otherwise the XML is read into the tables this instance already holds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops every existing table, which is why the typed tables must be re-added
            ' below before Merge runs.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Unlike the serialization constructor, which reads only a schema here, this ReadXml
            ' pulls in the inline schema and the rows together, so the Merge below carries data as
            ' well.
            ds.ReadXml(reader)
            ' Same wrapping as in the serialization constructor: only names present in the XML
            ' just read get a typed table.
            If (Not (ds.Tables("AEIC")) Is Nothing) Then
                MyBase.Tables.Add(New AEICDataTable(ds.Tables("AEIC")))
            End If
            If (Not (ds.Tables("AEICPerc")) Is Nothing) Then
                MyBase.Tables.Add(New AEICPercDataTable(ds.Tables("AEICPerc")))
            End If
            If (Not (ds.Tables("Allowance")) Is Nothing) Then
                MyBase.Tables.Add(New AllowanceDataTable(ds.Tables("Allowance")))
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
            If (Not (ds.Tables("PID")) Is Nothing) Then
                MyBase.Tables.Add(New PIDDataTable(ds.Tables("PID")))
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
            ' Settings are copied before Merge for the same reason as in the serialization
            ' constructor.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Rows move here from ds into the typed tables added above. Any table in ds that is
            ' not in the list is added as a plain DataTable.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' ExcludeSchema: rows go into the existing tables, and InitVars re-binds the fields
            ' afterwards in case the read changed the table set.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the set's XSD as an XmlSchema object by writing it to an in-memory stream and
    ''' parsing it back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream. The writer leaves the position at the end, where the reader would
        ' find nothing to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Binds the fields and also runs each present table's own InitVars.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-reads each of the fourteen fields from MyBase.Tables by name. An absent name yields
    ''' Nothing, so the field becomes Nothing and that table's InitVars is skipped. A table present
    ''' under the name but not of the typed class makes CType throw InvalidCastException. With
    ''' initTable set to False, as in the binary constructor, only the fields are set.
    ''' </summary>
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
        Me.tablePID = CType(MyBase.Tables("PID"),PIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePID) Is Nothing) Then
                Me.tablePID.InitVars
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
    End Sub
    
    ''' <summary>
    ''' Defines the fixed schema by setting the set's name, prefix, namespace and options, then
    ''' creating each typed table and adding it to MyBase.Tables. Each field is assigned as its
    ''' table is created, so no InitVars call is needed afterwards.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dbDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dbDataSet.xsd"
        Me.EnforceConstraints = true
        ' Assigned through the overridden property, so it lands in the same backing field that
        ' Clone and serialization read.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' On a new instance, each table's position in Tables follows this order: AEIC at index 0
        ' through SingleWeekly at index 13.
        Me.tableAEIC = New AEICDataTable()
        MyBase.Tables.Add(Me.tableAEIC)
        Me.tableAEICPerc = New AEICPercDataTable()
        MyBase.Tables.Add(Me.tableAEICPerc)
        Me.tableAllowance = New AllowanceDataTable()
        MyBase.Tables.Add(Me.tableAllowance)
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
        Me.tablePID = New PIDDataTable()
        MyBase.Tables.Add(Me.tablePID)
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
    End Sub
    
    ''' <summary>
    ''' Each per-table ShouldSerialize method returns False, so the typed table properties are never
    ''' written out individually; the tables come from InitClass instead.
    ''' </summary>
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
    Private Function ShouldSerializePID() As Boolean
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSingleSemiMonthly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSingleWeekly() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Re-binds the fields only when an item is removed from Tables or Relations. For example,
    ''' Tables.Remove("PID") fires this handler, InitVars finds no "PID" table, and the PID property
    ''' then returns Nothing. Additions are ignored, so a table added by hand under one of the
    ''' fourteen names is not picked up until something calls InitVars.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Named by the class's XmlSchemaProviderAttribute. It adds a fresh instance's full schema to
    ''' xs and returns a complex type whose content is a single xs:any restricted to the set's
    ''' namespace, so the element accepts whatever that added schema defines.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is used so the schema always reflects InitClass, not any changes made
        ' to a live instance.
        Dim ds As dbDataSet = New dbDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AEICDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Sets the table name before InitClass, so the table is already named "AEIC" when it is
        ''' added to a DataSet, which matches the name InitVars looks up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AEIC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Used while deserializing with a schema. It copies only table-level settings from a table
        ''' read from that schema, not its columns, which Merge supplies afterwards. The source
        ''' table must belong to a DataSet, because that DataSet's settings are read for comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Settings are copied only where the table differs from its DataSet, so an unset value
            ' keeps following the DataSet this table joins. For example, a table Locale of fr-FR
            ' under a DataSet in en-US is copied, while en-US on both sides sets nothing; locales
            ' are compared by their culture names.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they differ.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Restores the table from serialized data and then binds its members through InitVars.
        ''' This is why the dataset passes False to its own InitVars after binary deserialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column field, which holds whatever the table's InitClass or InitVars
        ''' last bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TableNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTableName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Amount1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Amount2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaymentAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentAmt
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted that have not yet been accepted,
        ''' because those stay in the collection until AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given position to AEICRow. An index outside 0 to Count - 1 throws
        ''' from the Rows indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AEICRow
            Get
                Return CType(Me.Rows(index),AEICRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Row change events typed with AEICRowChangeEventHandler, one each for changing, changed
        ''' and deleting.
        ''' </summary>
        Public Event AEICRowChanging As AEICRowChangeEventHandler
        
        Public Event AEICRowChanged As AEICRowChangeEventHandler
        
        Public Event AEICRowDeleting As AEICRowChangeEventHandler
        
    End Class
    
End Class
