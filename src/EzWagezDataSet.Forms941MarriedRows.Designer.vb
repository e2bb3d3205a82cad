Option Strict Off
Option Explicit On

Partial Public Class EzWagezDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Forms941Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Deposits() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.DepositsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deposits' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.DepositsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Due() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.DueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Due' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.DueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OverPayment() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.OverPaymentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OverPayment' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.OverPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSPerc() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.SSPercColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSPerc' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.SSPercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSPerc2() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.SSPerc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSPerc2' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.SSPerc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MedPerc() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.MedPercColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedPerc' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.MedPercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuarterNull() As Boolean
            Return Me.IsNull(Me.tableForms941.QuarterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuarterNull()
            Me(Me.tableForms941.QuarterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmpCountNull() As Boolean
            Return Me.IsNull(Me.tableForms941.EmpCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmpCountNull()
            Me(Me.tableForms941.EmpCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWagesNull() As Boolean
            Return Me.IsNull(Me.tableForms941.WagesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWagesNull()
            Me(Me.tableForms941.WagesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFedNull() As Boolean
            Return Me.IsNull(Me.tableForms941.FedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFedNull()
            Me(Me.tableForms941.FedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxableSSNull() As Boolean
            Return Me.IsNull(Me.tableForms941.TaxableSSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxableSSNull()
            Me(Me.tableForms941.TaxableSSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxableTipsNull() As Boolean
            Return Me.IsNull(Me.tableForms941.TaxableTipsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxableTipsNull()
            Me(Me.tableForms941.TaxableTipsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxableMedicareNull() As Boolean
            Return Me.IsNull(Me.tableForms941.TaxableMedicareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxableMedicareNull()
            Me(Me.tableForms941.TaxableMedicareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSTaxNull() As Boolean
            Return Me.IsNull(Me.tableForms941.SSTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSTaxNull()
            Me(Me.tableForms941.SSTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipsTaxNull() As Boolean
            Return Me.IsNull(Me.tableForms941.TipsTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipsTaxNull()
            Me(Me.tableForms941.TipsTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMedicareTaxNull() As Boolean
            Return Me.IsNull(Me.tableForms941.MedicareTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMedicareTaxNull()
            Me(Me.tableForms941.MedicareTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotSSMedTaxNull() As Boolean
            Return Me.IsNull(Me.tableForms941.TotSSMedTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotSSMedTaxNull()
            Me(Me.tableForms941.TotSSMedTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxesBeforeAdjNull() As Boolean
            Return Me.IsNull(Me.tableForms941.TaxesBeforeAdjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxesBeforeAdjNull()
            Me(Me.tableForms941.TaxesBeforeAdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdjNull() As Boolean
            Return Me.IsNull(Me.tableForms941.AdjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdjNull()
            Me(Me.tableForms941.AdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxesAfterAdjNull() As Boolean
            Return Me.IsNull(Me.tableForms941.TaxesAfterAdjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxesAfterAdjNull()
            Me(Me.tableForms941.TaxesAfterAdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAEICNull() As Boolean
            Return Me.IsNull(Me.tableForms941.AEICColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAEICNull()
            Me(Me.tableForms941.AEICColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxesAfterAEICNull() As Boolean
            Return Me.IsNull(Me.tableForms941.TaxesAfterAEICColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxesAfterAEICNull()
            Me(Me.tableForms941.TaxesAfterAEICColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepositsNull() As Boolean
            Return Me.IsNull(Me.tableForms941.DepositsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepositsNull()
            Me(Me.tableForms941.DepositsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDueNull() As Boolean
            Return Me.IsNull(Me.tableForms941.DueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDueNull()
            Me(Me.tableForms941.DueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOverPaymentNull() As Boolean
            Return Me.IsNull(Me.tableForms941.OverPaymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOverPaymentNull()
            Me(Me.tableForms941.OverPaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSPercNull() As Boolean
            Return Me.IsNull(Me.tableForms941.SSPercColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSPercNull()
            Me(Me.tableForms941.SSPercColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSPerc2Null() As Boolean
            Return Me.IsNull(Me.tableForms941.SSPerc2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSPerc2Null()
            Me(Me.tableForms941.SSPerc2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMedPercNull() As Boolean
            Return Me.IsNull(Me.tableForms941.MedPercColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMedPercNull()
            Me(Me.tableForms941.MedPercColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MarriedBiWeeklyRow
        Inherits Global.System.Data.DataRow
        
        Private tableMarriedBiWeekly As MarriedBiWeeklyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMarriedBiWeekly = CType(Me.Table,MarriedBiWeeklyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableMarriedBiWeekly.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableMarriedBiWeekly.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Minimum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMarriedBiWeekly.MinimumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Minimum' in table 'MarriedBiWeekly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMarriedBiWeekly.MinimumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maximum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMarriedBiWeekly.MaximumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maximum' in table 'MarriedBiWeekly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMarriedBiWeekly.MaximumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMarriedBiWeekly.MinDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinDue' in table 'MarriedBiWeekly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMarriedBiWeekly.MinDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Percentage() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMarriedBiWeekly.PercentageColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Percentage' in table 'MarriedBiWeekly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMarriedBiWeekly.PercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinimumNull() As Boolean
            Return Me.IsNull(Me.tableMarriedBiWeekly.MinimumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinimumNull()
            Me(Me.tableMarriedBiWeekly.MinimumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaximumNull() As Boolean
            Return Me.IsNull(Me.tableMarriedBiWeekly.MaximumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaximumNull()
            Me(Me.tableMarriedBiWeekly.MaximumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinDueNull() As Boolean
            Return Me.IsNull(Me.tableMarriedBiWeekly.MinDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinDueNull()
            Me(Me.tableMarriedBiWeekly.MinDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercentageNull() As Boolean
            Return Me.IsNull(Me.tableMarriedBiWeekly.PercentageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercentageNull()
            Me(Me.tableMarriedBiWeekly.PercentageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MarriedDailyRow
        Inherits Global.System.Data.DataRow
        
        Private tableMarriedDaily As MarriedDailyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMarriedDaily = CType(Me.Table,MarriedDailyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableMarriedDaily.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableMarriedDaily.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Minimum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMarriedDaily.MinimumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Minimum' in table 'MarriedDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMarriedDaily.MinimumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maximum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMarriedDaily.MaximumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maximum' in table 'MarriedDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMarriedDaily.MaximumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMarriedDaily.MinDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinDue' in table 'MarriedDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMarriedDaily.MinDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Percentage() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMarriedDaily.PercentageColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Percentage' in table 'MarriedDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMarriedDaily.PercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinimumNull() As Boolean
            Return Me.IsNull(Me.tableMarriedDaily.MinimumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinimumNull()
            Me(Me.tableMarriedDaily.MinimumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaximumNull() As Boolean
            Return Me.IsNull(Me.tableMarriedDaily.MaximumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaximumNull()
            Me(Me.tableMarriedDaily.MaximumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinDueNull() As Boolean
            Return Me.IsNull(Me.tableMarriedDaily.MinDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinDueNull()
            Me(Me.tableMarriedDaily.MinDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercentageNull() As Boolean
            Return Me.IsNull(Me.tableMarriedDaily.PercentageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercentageNull()
            Me(Me.tableMarriedDaily.PercentageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MarriedMonthlyRow
        Inherits Global.System.Data.DataRow
        
        Private tableMarriedMonthly As MarriedMonthlyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMarriedMonthly = CType(Me.Table,MarriedMonthlyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableMarriedMonthly.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableMarriedMonthly.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Minimum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMarriedMonthly.MinimumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Minimum' in table 'MarriedMonthly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMarriedMonthly.MinimumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maximum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMarriedMonthly.MaximumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maximum' in table 'MarriedMonthly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMarriedMonthly.MaximumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMarriedMonthly.MinDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinDue' in table 'MarriedMonthly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMarriedMonthly.MinDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Percentage() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMarriedMonthly.PercentageColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Percentage' in table 'MarriedMonthly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMarriedMonthly.PercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinimumNull() As Boolean
            Return Me.IsNull(Me.tableMarriedMonthly.MinimumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinimumNull()
            Me(Me.tableMarriedMonthly.MinimumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaximumNull() As Boolean
            Return Me.IsNull(Me.tableMarriedMonthly.MaximumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaximumNull()
            Me(Me.tableMarriedMonthly.MaximumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinDueNull() As Boolean
            Return Me.IsNull(Me.tableMarriedMonthly.MinDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinDueNull()
            Me(Me.tableMarriedMonthly.MinDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercentageNull() As Boolean
            Return Me.IsNull(Me.tableMarriedMonthly.PercentageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercentageNull()
            Me(Me.tableMarriedMonthly.PercentageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MarriedSemiMonthlyRow
        Inherits Global.System.Data.DataRow
        
        Private tableMarriedSemiMonthly As MarriedSemiMonthlyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMarriedSemiMonthly = CType(Me.Table,MarriedSemiMonthlyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableMarriedSemiMonthly.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableMarriedSemiMonthly.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Minimum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMarriedSemiMonthly.MinimumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Minimum' in table 'MarriedSemiMonthly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMarriedSemiMonthly.MinimumColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
