Option Strict Off
Option Explicit On

Partial Public Class EzWagezDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MarriedSemiMonthlyRow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMarriedWeekly.MinDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinDue' in table 'MarriedWeekly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMarriedWeekly.MinDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Percentage() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMarriedWeekly.PercentageColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Percentage' in table 'MarriedWeekly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMarriedWeekly.PercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinimumNull() As Boolean
            Return Me.IsNull(Me.tableMarriedWeekly.MinimumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinimumNull()
            Me(Me.tableMarriedWeekly.MinimumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaximumNull() As Boolean
            Return Me.IsNull(Me.tableMarriedWeekly.MaximumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaximumNull()
            Me(Me.tableMarriedWeekly.MaximumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinDueNull() As Boolean
            Return Me.IsNull(Me.tableMarriedWeekly.MinDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinDueNull()
            Me(Me.tableMarriedWeekly.MinDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercentageNull() As Boolean
            Return Me.IsNull(Me.tableMarriedWeekly.PercentageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercentageNull()
            Me(Me.tableMarriedWeekly.PercentageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SingleBiWeeklyRow
        Inherits Global.System.Data.DataRow
        
        Private tableSingleBiWeekly As SingleBiWeeklyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSingleBiWeekly = CType(Me.Table,SingleBiWeeklyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableSingleBiWeekly.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableSingleBiWeekly.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Minimum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSingleBiWeekly.MinimumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Minimum' in table 'SingleBiWeekly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSingleBiWeekly.MinimumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maximum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSingleBiWeekly.MaximumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maximum' in table 'SingleBiWeekly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSingleBiWeekly.MaximumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSingleBiWeekly.MinDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinDue' in table 'SingleBiWeekly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSingleBiWeekly.MinDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Percentage() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSingleBiWeekly.PercentageColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Percentage' in table 'SingleBiWeekly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSingleBiWeekly.PercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinimumNull() As Boolean
            Return Me.IsNull(Me.tableSingleBiWeekly.MinimumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinimumNull()
            Me(Me.tableSingleBiWeekly.MinimumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaximumNull() As Boolean
            Return Me.IsNull(Me.tableSingleBiWeekly.MaximumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaximumNull()
            Me(Me.tableSingleBiWeekly.MaximumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinDueNull() As Boolean
            Return Me.IsNull(Me.tableSingleBiWeekly.MinDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinDueNull()
            Me(Me.tableSingleBiWeekly.MinDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercentageNull() As Boolean
            Return Me.IsNull(Me.tableSingleBiWeekly.PercentageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercentageNull()
            Me(Me.tableSingleBiWeekly.PercentageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SingleDailyRow
        Inherits Global.System.Data.DataRow
        
        Private tableSingleDaily As SingleDailyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSingleDaily = CType(Me.Table,SingleDailyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableSingleDaily.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableSingleDaily.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Minimum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSingleDaily.MinimumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Minimum' in table 'SingleDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSingleDaily.MinimumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maximum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSingleDaily.MaximumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maximum' in table 'SingleDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSingleDaily.MaximumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSingleDaily.MinDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinDue' in table 'SingleDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSingleDaily.MinDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Percentage() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSingleDaily.PercentageColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Percentage' in table 'SingleDaily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSingleDaily.PercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinimumNull() As Boolean
            Return Me.IsNull(Me.tableSingleDaily.MinimumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinimumNull()
            Me(Me.tableSingleDaily.MinimumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaximumNull() As Boolean
            Return Me.IsNull(Me.tableSingleDaily.MaximumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaximumNull()
            Me(Me.tableSingleDaily.MaximumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinDueNull() As Boolean
            Return Me.IsNull(Me.tableSingleDaily.MinDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinDueNull()
            Me(Me.tableSingleDaily.MinDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercentageNull() As Boolean
            Return Me.IsNull(Me.tableSingleDaily.PercentageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercentageNull()
            Me(Me.tableSingleDaily.PercentageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SingleMonthlyRow
        Inherits Global.System.Data.DataRow
        
        Private tableSingleMonthly As SingleMonthlyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSingleMonthly = CType(Me.Table,SingleMonthlyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableSingleMonthly.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableSingleMonthly.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Minimum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSingleMonthly.MinimumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Minimum' in table 'SingleMonthly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSingleMonthly.MinimumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maximum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSingleMonthly.MaximumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maximum' in table 'SingleMonthly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSingleMonthly.MaximumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSingleMonthly.MinDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinDue' in table 'SingleMonthly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSingleMonthly.MinDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Percentage() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSingleMonthly.PercentageColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Percentage' in table 'SingleMonthly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSingleMonthly.PercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinimumNull() As Boolean
            Return Me.IsNull(Me.tableSingleMonthly.MinimumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinimumNull()
            Me(Me.tableSingleMonthly.MinimumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaximumNull() As Boolean
            Return Me.IsNull(Me.tableSingleMonthly.MaximumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaximumNull()
            Me(Me.tableSingleMonthly.MaximumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinDueNull() As Boolean
            Return Me.IsNull(Me.tableSingleMonthly.MinDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinDueNull()
            Me(Me.tableSingleMonthly.MinDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercentageNull() As Boolean
            Return Me.IsNull(Me.tableSingleMonthly.PercentageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercentageNull()
            Me(Me.tableSingleMonthly.PercentageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SingleSemiMonthlyRow
        Inherits Global.System.Data.DataRow
        
        Private tableSingleSemiMonthly As SingleSemiMonthlyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSingleSemiMonthly = CType(Me.Table,SingleSemiMonthlyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableSingleSemiMonthly.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableSingleSemiMonthly.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Minimum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSingleSemiMonthly.MinimumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Minimum' in table 'SingleSemiMonthly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSingleSemiMonthly.MinimumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maximum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSingleSemiMonthly.MaximumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maximum' in table 'SingleSemiMonthly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSingleSemiMonthly.MaximumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSingleSemiMonthly.MinDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinDue' in table 'SingleSemiMonthly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSingleSemiMonthly.MinDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Percentage() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSingleSemiMonthly.PercentageColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Percentage' in table 'SingleSemiMonthly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSingleSemiMonthly.PercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinimumNull() As Boolean
            Return Me.IsNull(Me.tableSingleSemiMonthly.MinimumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinimumNull()
            Me(Me.tableSingleSemiMonthly.MinimumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaximumNull() As Boolean
            Return Me.IsNull(Me.tableSingleSemiMonthly.MaximumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaximumNull()
            Me(Me.tableSingleSemiMonthly.MaximumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinDueNull() As Boolean
            Return Me.IsNull(Me.tableSingleSemiMonthly.MinDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinDueNull()
            Me(Me.tableSingleSemiMonthly.MinDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercentageNull() As Boolean
            Return Me.IsNull(Me.tableSingleSemiMonthly.PercentageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercentageNull()
            Me(Me.tableSingleSemiMonthly.PercentageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SingleWeeklyRow
        Inherits Global.System.Data.DataRow
        
        Private tableSingleWeekly As SingleWeeklyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSingleWeekly = CType(Me.Table,SingleWeeklyDataTable)
        End Sub
        
    End Class
    
End Class
