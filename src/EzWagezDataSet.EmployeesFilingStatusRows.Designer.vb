Option Strict Off
Option Explicit On

Partial Public Class EzWagezDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class EmployeesRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property HireDate() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployees.HireDateColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HireDate' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableEmployees.HireDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TerminationDate() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployees.TerminationDateColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TerminationDate' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableEmployees.TerminationDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Status() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployees.StatusColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableEmployees.StatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Allowances() As Short
            Get
                Try
                    Return CType(Me(Me.tableEmployees.AllowancesColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Allowances' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(value As Short)
                Me(Me.tableEmployees.AllowancesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FilingStatus() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployees.FilingStatusColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FilingStatus' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableEmployees.FilingStatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PayPeriod() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployees.PayPeriodColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayPeriod' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableEmployees.PayPeriodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PayType() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployees.PayTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayType' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableEmployees.PayTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Rate() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableEmployees.RateColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableEmployees.RateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OvertimeRate() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableEmployees.OvertimeRateColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvertimeRate' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableEmployees.OvertimeRateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AEIC() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableEmployees.AEICColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AEIC' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableEmployees.AEICColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BothSpousesFilingCert() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableEmployees.BothSpousesFilingCertColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BothSpousesFilingCert' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableEmployees.BothSpousesFilingCertColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Notes() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployees.NotesColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableEmployees.NotesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFirstNameNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.FirstNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFirstNameNull()
            Me(Me.tableEmployees.FirstNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMINull() As Boolean
            Return Me.IsNull(Me.tableEmployees.MIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMINull()
            Me(Me.tableEmployees.MIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLastNameNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.LastNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLastNameNull()
            Me(Me.tableEmployees.LastNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFormattedNameNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.FormattedNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFormattedNameNull()
            Me(Me.tableEmployees.FormattedNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.AddressColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAddressNull()
            Me(Me.tableEmployees.AddressColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.CityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCityNull()
            Me(Me.tableEmployees.CityColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.StateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStateNull()
            Me(Me.tableEmployees.StateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsZipNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.ZipColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetZipNull()
            Me(Me.tableEmployees.ZipColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDOBNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.DOBColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDOBNull()
            Me(Me.tableEmployees.DOBColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHomePhoneNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.HomePhoneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHomePhoneNull()
            Me(Me.tableEmployees.HomePhoneColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCellPhoneNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.CellPhoneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCellPhoneNull()
            Me(Me.tableEmployees.CellPhoneColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHireDateNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.HireDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHireDateNull()
            Me(Me.tableEmployees.HireDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTerminationDateNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.TerminationDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTerminationDateNull()
            Me(Me.tableEmployees.TerminationDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.StatusColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStatusNull()
            Me(Me.tableEmployees.StatusColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAllowancesNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.AllowancesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAllowancesNull()
            Me(Me.tableEmployees.AllowancesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFilingStatusNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.FilingStatusColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFilingStatusNull()
            Me(Me.tableEmployees.FilingStatusColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPayPeriodNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.PayPeriodColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPayPeriodNull()
            Me(Me.tableEmployees.PayPeriodColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPayTypeNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.PayTypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPayTypeNull()
            Me(Me.tableEmployees.PayTypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRateNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.RateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRateNull()
            Me(Me.tableEmployees.RateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOvertimeRateNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.OvertimeRateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOvertimeRateNull()
            Me(Me.tableEmployees.OvertimeRateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAEICNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.AEICColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAEICNull()
            Me(Me.tableEmployees.AEICColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBothSpousesFilingCertNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.BothSpousesFilingCertColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBothSpousesFilingCertNull()
            Me(Me.tableEmployees.BothSpousesFilingCertColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.NotesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNotesNull()
            Me(Me.tableEmployees.NotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class FilingStatusRow
        Inherits Global.System.Data.DataRow

        Private tableFilingStatus As FilingStatusDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFilingStatus = CType(Me.Table, FilingStatusDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RecID() As Byte
            Get
                Return CType(Me(Me.tableFilingStatus.RecIDColumn), Byte)
            End Get
            Set(value As Byte)
                Me(Me.tableFilingStatus.RecIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Type() As String
            Get
                Try
                    Return CType(Me(Me.tableFilingStatus.TypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'FilingStatus' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableFilingStatus.TypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableFilingStatus.TypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTypeNull()
            Me(Me.tableFilingStatus.TypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class Forms941Row
        Inherits Global.System.Data.DataRow

        Private tableForms941 As Forms941DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableForms941 = CType(Me.Table, Forms941DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RecID() As Integer
            Get
                Return CType(Me(Me.tableForms941.RecIDColumn), Integer)
            End Get
            Set(value As Integer)
                Me(Me.tableForms941.RecIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Quarter() As String
            Get
                Try
                    Return CType(Me(Me.tableForms941.QuarterColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quarter' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableForms941.QuarterColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EmpCount() As String
            Get
                Try
                    Return CType(Me(Me.tableForms941.EmpCountColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpCount' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableForms941.EmpCountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Wages() As String
            Get
                Try
                    Return CType(Me(Me.tableForms941.WagesColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wages' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableForms941.WagesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Fed() As String
            Get
                Try
                    Return CType(Me(Me.tableForms941.FedColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fed' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableForms941.FedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TaxableSS() As String
            Get
                Try
                    Return CType(Me(Me.tableForms941.TaxableSSColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxableSS' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableForms941.TaxableSSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TaxableTips() As String
            Get
                Try
                    Return CType(Me(Me.tableForms941.TaxableTipsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxableTips' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableForms941.TaxableTipsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TaxableMedicare() As String
            Get
                Try
                    Return CType(Me(Me.tableForms941.TaxableMedicareColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxableMedicare' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableForms941.TaxableMedicareColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SSTax() As String
            Get
                Try
                    Return CType(Me(Me.tableForms941.SSTaxColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSTax' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableForms941.SSTaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TipsTax() As String
            Get
                Try
                    Return CType(Me(Me.tableForms941.TipsTaxColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipsTax' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableForms941.TipsTaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MedicareTax() As String
            Get
                Try
                    Return CType(Me(Me.tableForms941.MedicareTaxColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedicareTax' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableForms941.MedicareTaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TotSSMedTax() As String
            Get
                Try
                    Return CType(Me(Me.tableForms941.TotSSMedTaxColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotSSMedTax' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableForms941.TotSSMedTaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TaxesBeforeAdj() As String
            Get
                Try
                    Return CType(Me(Me.tableForms941.TaxesBeforeAdjColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxesBeforeAdj' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableForms941.TaxesBeforeAdjColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Adj() As String
            Get
                Try
                    Return CType(Me(Me.tableForms941.AdjColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adj' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableForms941.AdjColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TaxesAfterAdj() As String
            Get
                Try
                    Return CType(Me(Me.tableForms941.TaxesAfterAdjColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxesAfterAdj' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableForms941.TaxesAfterAdjColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AEIC() As String
            Get
                Try
                    Return CType(Me(Me.tableForms941.AEICColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AEIC' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableForms941.AEICColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TaxesAfterAEIC() As String
            Get
                Try
                    Return CType(Me(Me.tableForms941.TaxesAfterAEICColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxesAfterAEIC' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableForms941.TaxesAfterAEICColumn) = value
            End Set
        End Property

    End Class

End Class
