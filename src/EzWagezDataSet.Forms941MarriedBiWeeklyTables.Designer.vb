Partial Public Class EzWagezDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Forms941DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRecID As Global.System.Data.DataColumn
        
        Private columnQuarter As Global.System.Data.DataColumn
        
        Private columnEmpCount As Global.System.Data.DataColumn
        
        Private columnWages As Global.System.Data.DataColumn
        
        Private columnFed As Global.System.Data.DataColumn
        
        Private columnTaxableSS As Global.System.Data.DataColumn
        
        Private columnTaxableTips As Global.System.Data.DataColumn
        
        Private columnTaxableMedicare As Global.System.Data.DataColumn
        
        Private columnSSTax As Global.System.Data.DataColumn
        
        Private columnTipsTax As Global.System.Data.DataColumn
        
        Private columnMedicareTax As Global.System.Data.DataColumn
        
        Private columnTotSSMedTax As Global.System.Data.DataColumn
        
        Private columnTaxesBeforeAdj As Global.System.Data.DataColumn
        
        Private columnAdj As Global.System.Data.DataColumn
        
        Private columnTaxesAfterAdj As Global.System.Data.DataColumn
        
        Private columnAEIC As Global.System.Data.DataColumn
        
        Private columnTaxesAfterAEIC As Global.System.Data.DataColumn
        
        Private columnDeposits As Global.System.Data.DataColumn
        
        Private columnDue As Global.System.Data.DataColumn
        
        Private columnOverPayment As Global.System.Data.DataColumn
        
        Private columnSSPerc As Global.System.Data.DataColumn
        
        Private columnSSPerc2 As Global.System.Data.DataColumn
        
        Private columnMedPerc As Global.System.Data.DataColumn
        
        Public Event Forms941RowChanging As Forms941RowChangeEventHandler
        
        Public Event Forms941RowChanged As Forms941RowChangeEventHandler
        
        Public Event Forms941RowDeleting As Forms941RowChangeEventHandler
        
        Public Event Forms941RowDeleted As Forms941RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddForms941Row(ByVal row As Forms941Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddForms941Row( _
                    ByVal Quarter As String,  _
                    ByVal EmpCount As String,  _
                    ByVal Wages As String,  _
                    ByVal Fed As String,  _
                    ByVal TaxableSS As String,  _
                    ByVal TaxableTips As String,  _
                    ByVal TaxableMedicare As String,  _
                    ByVal SSTax As String,  _
                    ByVal TipsTax As String,  _
                    ByVal MedicareTax As String,  _
                    ByVal TotSSMedTax As String,  _
                    ByVal TaxesBeforeAdj As String,  _
                    ByVal Adj As String,  _
                    ByVal TaxesAfterAdj As String,  _
                    ByVal AEIC As String,  _
                    ByVal TaxesAfterAEIC As String,  _
                    ByVal Deposits As String,  _
                    ByVal Due As String,  _
                    ByVal OverPayment As String,  _
                    ByVal SSPerc As String,  _
                    ByVal SSPerc2 As String,  _
                    ByVal MedPerc As String) As Forms941Row
            Dim rowForms941Row As Forms941Row = CType(Me.NewRow,Forms941Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Quarter, EmpCount, Wages, Fed, TaxableSS, TaxableTips, TaxableMedicare, SSTax, TipsTax, MedicareTax, TotSSMedTax, TaxesBeforeAdj, Adj, TaxesAfterAdj, AEIC, TaxesAfterAEIC, Deposits, Due, OverPayment, SSPerc, SSPerc2, MedPerc}
            rowForms941Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowForms941Row)
            Return rowForms941Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRecID(ByVal RecID As Integer) As Forms941Row
            Return CType(Me.Rows.Find(New Object() {RecID}),Forms941Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Forms941DataTable = CType(MyBase.Clone,Forms941DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Forms941DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRecID = MyBase.Columns("RecID")
            Me.columnQuarter = MyBase.Columns("Quarter")
            Me.columnEmpCount = MyBase.Columns("EmpCount")
            Me.columnWages = MyBase.Columns("Wages")
            Me.columnFed = MyBase.Columns("Fed")
            Me.columnTaxableSS = MyBase.Columns("TaxableSS")
            Me.columnTaxableTips = MyBase.Columns("TaxableTips")
            Me.columnTaxableMedicare = MyBase.Columns("TaxableMedicare")
            Me.columnSSTax = MyBase.Columns("SSTax")
            Me.columnTipsTax = MyBase.Columns("TipsTax")
            Me.columnMedicareTax = MyBase.Columns("MedicareTax")
            Me.columnTotSSMedTax = MyBase.Columns("TotSSMedTax")
            Me.columnTaxesBeforeAdj = MyBase.Columns("TaxesBeforeAdj")
            Me.columnAdj = MyBase.Columns("Adj")
            Me.columnTaxesAfterAdj = MyBase.Columns("TaxesAfterAdj")
            Me.columnAEIC = MyBase.Columns("AEIC")
            Me.columnTaxesAfterAEIC = MyBase.Columns("TaxesAfterAEIC")
            Me.columnDeposits = MyBase.Columns("Deposits")
            Me.columnDue = MyBase.Columns("Due")
            Me.columnOverPayment = MyBase.Columns("OverPayment")
            Me.columnSSPerc = MyBase.Columns("SSPerc")
            Me.columnSSPerc2 = MyBase.Columns("SSPerc2")
            Me.columnMedPerc = MyBase.Columns("MedPerc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRecID = New Global.System.Data.DataColumn("RecID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecID)
            Me.columnQuarter = New Global.System.Data.DataColumn("Quarter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuarter)
            Me.columnEmpCount = New Global.System.Data.DataColumn("EmpCount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpCount)
            Me.columnWages = New Global.System.Data.DataColumn("Wages", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWages)
            Me.columnFed = New Global.System.Data.DataColumn("Fed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFed)
            Me.columnTaxableSS = New Global.System.Data.DataColumn("TaxableSS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxableSS)
            Me.columnTaxableTips = New Global.System.Data.DataColumn("TaxableTips", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxableTips)
            Me.columnTaxableMedicare = New Global.System.Data.DataColumn("TaxableMedicare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxableMedicare)
            Me.columnSSTax = New Global.System.Data.DataColumn("SSTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSTax)
            Me.columnTipsTax = New Global.System.Data.DataColumn("TipsTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipsTax)
            Me.columnMedicareTax = New Global.System.Data.DataColumn("MedicareTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicareTax)
            Me.columnTotSSMedTax = New Global.System.Data.DataColumn("TotSSMedTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotSSMedTax)
            Me.columnTaxesBeforeAdj = New Global.System.Data.DataColumn("TaxesBeforeAdj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxesBeforeAdj)
            Me.columnAdj = New Global.System.Data.DataColumn("Adj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdj)
            Me.columnTaxesAfterAdj = New Global.System.Data.DataColumn("TaxesAfterAdj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxesAfterAdj)
            Me.columnAEIC = New Global.System.Data.DataColumn("AEIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAEIC)
            Me.columnTaxesAfterAEIC = New Global.System.Data.DataColumn("TaxesAfterAEIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxesAfterAEIC)
            Me.columnDeposits = New Global.System.Data.DataColumn("Deposits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeposits)
            Me.columnDue = New Global.System.Data.DataColumn("Due", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDue)
            Me.columnOverPayment = New Global.System.Data.DataColumn("OverPayment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverPayment)
            Me.columnSSPerc = New Global.System.Data.DataColumn("SSPerc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSPerc)
            Me.columnSSPerc2 = New Global.System.Data.DataColumn("SSPerc2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSPerc2)
            Me.columnMedPerc = New Global.System.Data.DataColumn("MedPerc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedPerc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRecID}, true))
            Me.columnRecID.AutoIncrement = true
            Me.columnRecID.AllowDBNull = false
            Me.columnRecID.Unique = true
            Me.columnQuarter.MaxLength = 50
            Me.columnEmpCount.MaxLength = 50
            Me.columnWages.MaxLength = 50
            Me.columnFed.MaxLength = 50
            Me.columnTaxableSS.MaxLength = 50
            Me.columnTaxableTips.MaxLength = 50
            Me.columnTaxableMedicare.MaxLength = 50
            Me.columnSSTax.MaxLength = 50
            Me.columnTipsTax.MaxLength = 50
            Me.columnMedicareTax.MaxLength = 50
            Me.columnTotSSMedTax.MaxLength = 50
            Me.columnTaxesBeforeAdj.MaxLength = 50
            Me.columnAdj.MaxLength = 50
            Me.columnTaxesAfterAdj.MaxLength = 50
            Me.columnAEIC.MaxLength = 50
            Me.columnTaxesAfterAEIC.MaxLength = 50
            Me.columnDeposits.MaxLength = 50
            Me.columnDue.MaxLength = 50
            Me.columnOverPayment.MaxLength = 50
            Me.columnSSPerc.MaxLength = 50
            Me.columnSSPerc2.MaxLength = 50
            Me.columnMedPerc.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewForms941Row() As Forms941Row
            Return CType(Me.NewRow,Forms941Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Forms941Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Forms941Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Forms941RowChangedEvent) Is Nothing) Then
                RaiseEvent Forms941RowChanged(Me, New Forms941RowChangeEvent(CType(e.Row,Forms941Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Forms941RowChangingEvent) Is Nothing) Then
                RaiseEvent Forms941RowChanging(Me, New Forms941RowChangeEvent(CType(e.Row,Forms941Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Forms941RowDeletedEvent) Is Nothing) Then
                RaiseEvent Forms941RowDeleted(Me, New Forms941RowChangeEvent(CType(e.Row,Forms941Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Forms941RowDeletingEvent) Is Nothing) Then
                RaiseEvent Forms941RowDeleting(Me, New Forms941RowChangeEvent(CType(e.Row,Forms941Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveForms941Row(ByVal row As Forms941Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As EzWagezDataSet = New EzWagezDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Forms941DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MarriedBiWeeklyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnMinimum As Global.System.Data.DataColumn
        
        Private columnMaximum As Global.System.Data.DataColumn
        
        Private columnMinDue As Global.System.Data.DataColumn
        
        Private columnPercentage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MarriedBiWeekly"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinimumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaximumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaximum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PercentageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MarriedBiWeeklyRow
            Get
                Return CType(Me.Rows(index),MarriedBiWeeklyRow)
            End Get
        End Property
        
        Public Event MarriedBiWeeklyRowChanging As MarriedBiWeeklyRowChangeEventHandler
        
        Public Event MarriedBiWeeklyRowChanged As MarriedBiWeeklyRowChangeEventHandler
        
        Public Event MarriedBiWeeklyRowDeleting As MarriedBiWeeklyRowChangeEventHandler
        
        Public Event MarriedBiWeeklyRowDeleted As MarriedBiWeeklyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMarriedBiWeeklyRow(ByVal row As MarriedBiWeeklyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMarriedBiWeeklyRow(ByVal Minimum As Decimal, ByVal Maximum As Decimal, ByVal MinDue As Decimal, ByVal Percentage As Double) As MarriedBiWeeklyRow
            Dim rowMarriedBiWeeklyRow As MarriedBiWeeklyRow = CType(Me.NewRow,MarriedBiWeeklyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Minimum, Maximum, MinDue, Percentage}
            rowMarriedBiWeeklyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMarriedBiWeeklyRow)
            Return rowMarriedBiWeeklyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As MarriedBiWeeklyRow
            Return CType(Me.Rows.Find(New Object() {ID}),MarriedBiWeeklyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MarriedBiWeeklyDataTable = CType(MyBase.Clone,MarriedBiWeeklyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MarriedBiWeeklyDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnMinimum = MyBase.Columns("Minimum")
            Me.columnMaximum = MyBase.Columns("Maximum")
            Me.columnMinDue = MyBase.Columns("MinDue")
            Me.columnPercentage = MyBase.Columns("Percentage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnMinimum = New Global.System.Data.DataColumn("Minimum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimum)
            Me.columnMaximum = New Global.System.Data.DataColumn("Maximum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaximum)
            Me.columnMinDue = New Global.System.Data.DataColumn("MinDue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinDue)
            Me.columnPercentage = New Global.System.Data.DataColumn("Percentage", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMarriedBiWeeklyRow() As MarriedBiWeeklyRow
            Return CType(Me.NewRow,MarriedBiWeeklyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MarriedBiWeeklyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MarriedBiWeeklyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MarriedBiWeeklyRowChangedEvent) Is Nothing) Then
                RaiseEvent MarriedBiWeeklyRowChanged(Me, New MarriedBiWeeklyRowChangeEvent(CType(e.Row,MarriedBiWeeklyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MarriedBiWeeklyRowChangingEvent) Is Nothing) Then
                RaiseEvent MarriedBiWeeklyRowChanging(Me, New MarriedBiWeeklyRowChangeEvent(CType(e.Row,MarriedBiWeeklyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MarriedBiWeeklyRowDeletedEvent) Is Nothing) Then
                RaiseEvent MarriedBiWeeklyRowDeleted(Me, New MarriedBiWeeklyRowChangeEvent(CType(e.Row,MarriedBiWeeklyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MarriedBiWeeklyRowDeletingEvent) Is Nothing) Then
                RaiseEvent MarriedBiWeeklyRowDeleting(Me, New MarriedBiWeeklyRowChangeEvent(CType(e.Row,MarriedBiWeeklyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMarriedBiWeeklyRow(ByVal row As MarriedBiWeeklyRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
