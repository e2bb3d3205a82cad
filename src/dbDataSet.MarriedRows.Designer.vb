Option Strict Off
Option Explicit On

Partial Public Class dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AllowanceRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Monthly() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAllowance.MonthlyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Monthly' in table 'Allowance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllowance.MonthlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAllowance.SSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SS' in table 'Allowance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllowance.SSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Medicare() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAllowance.MedicareColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Medicare' in table 'Allowance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllowance.MedicareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSCap() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAllowance.SSCapColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSCap' in table 'Allowance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllowance.SSCapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUTAcap() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAllowance.SUTAcapColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUTAcap' in table 'Allowance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllowance.SUTAcapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDailyNull() As Boolean
            Return Me.IsNull(Me.tableAllowance.DailyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDailyNull()
            Me(Me.tableAllowance.DailyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeeklyNull() As Boolean
            Return Me.IsNull(Me.tableAllowance.WeeklyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeeklyNull()
            Me(Me.tableAllowance.WeeklyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBiweeklyNull() As Boolean
            Return Me.IsNull(Me.tableAllowance.BiweeklyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBiweeklyNull()
            Me(Me.tableAllowance.BiweeklyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSemimonthlyNull() As Boolean
            Return Me.IsNull(Me.tableAllowance.SemimonthlyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSemimonthlyNull()
            Me(Me.tableAllowance.SemimonthlyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonthlyNull() As Boolean
            Return Me.IsNull(Me.tableAllowance.MonthlyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonthlyNull()
            Me(Me.tableAllowance.MonthlyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSNull() As Boolean
            Return Me.IsNull(Me.tableAllowance.SSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSNull()
            Me(Me.tableAllowance.SSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMedicareNull() As Boolean
            Return Me.IsNull(Me.tableAllowance.MedicareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMedicareNull()
            Me(Me.tableAllowance.MedicareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSCapNull() As Boolean
            Return Me.IsNull(Me.tableAllowance.SSCapColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSCapNull()
            Me(Me.tableAllowance.SSCapColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUTAcapNull() As Boolean
            Return Me.IsNull(Me.tableAllowance.SUTAcapColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUTAcapNull()
            Me(Me.tableAllowance.SUTAcapColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MarriedBiWeeklyRow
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
    Public Class MarriedDailyRow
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
    Public Class MarriedMonthlyRow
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
    Public Class MarriedSemiMonthlyRow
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maximum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMarriedSemiMonthly.MaximumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maximum' in table 'MarriedSemiMonthly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMarriedSemiMonthly.MaximumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMarriedSemiMonthly.MinDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinDue' in table 'MarriedSemiMonthly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMarriedSemiMonthly.MinDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Percentage() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMarriedSemiMonthly.PercentageColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Percentage' in table 'MarriedSemiMonthly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMarriedSemiMonthly.PercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinimumNull() As Boolean
            Return Me.IsNull(Me.tableMarriedSemiMonthly.MinimumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinimumNull()
            Me(Me.tableMarriedSemiMonthly.MinimumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaximumNull() As Boolean
            Return Me.IsNull(Me.tableMarriedSemiMonthly.MaximumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaximumNull()
            Me(Me.tableMarriedSemiMonthly.MaximumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinDueNull() As Boolean
            Return Me.IsNull(Me.tableMarriedSemiMonthly.MinDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinDueNull()
            Me(Me.tableMarriedSemiMonthly.MinDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercentageNull() As Boolean
            Return Me.IsNull(Me.tableMarriedSemiMonthly.PercentageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercentageNull()
            Me(Me.tableMarriedSemiMonthly.PercentageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MarriedWeeklyRow
        Inherits Global.System.Data.DataRow
        
        Private tableMarriedWeekly As MarriedWeeklyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMarriedWeekly = CType(Me.Table,MarriedWeeklyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableMarriedWeekly.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableMarriedWeekly.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Minimum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMarriedWeekly.MinimumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Minimum' in table 'MarriedWeekly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMarriedWeekly.MinimumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maximum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMarriedWeekly.MaximumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maximum' in table 'MarriedWeekly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMarriedWeekly.MaximumColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
