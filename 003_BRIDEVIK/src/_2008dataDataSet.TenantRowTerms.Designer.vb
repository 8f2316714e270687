Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TenantRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastRentZero() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTenant.LastRentZeroColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastRentZero' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.LastRentZeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalPastDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.TotalPastDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalPastDue' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.TotalPastDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NextRentDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.NextRentDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NextRentDue' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.NextRentDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MoveInDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTenant.MoveInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MoveInDate' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.MoveInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MoveOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTenant.MoveOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MoveOutDate' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.MoveOutDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Use_Alternate() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Use_AlternateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Use_Alternate' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Use_AlternateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loan_Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Loan_AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loan_Amount' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Loan_AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTenant.RateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Months() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTenant.MonthsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Months' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.MonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pmt_Method() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Pmt_MethodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pmt_Method' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Pmt_MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Origination_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Origination_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Origination_Date' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Origination_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interest_Acct() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Interest_AcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Interest_Acct' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Interest_AcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Principal_Acct() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Principal_AcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Principal_Acct' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Principal_AcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DD_Enabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTenant.DD_EnabledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DD_Enabled' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.DD_EnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DD_Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.DD_AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DD_Amount' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.DD_AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DD_DateProcessed() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTenant.DD_DateProcessedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DD_DateProcessed' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.DD_DateProcessedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DD_Processed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTenant.DD_ProcessedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DD_Processed' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.DD_ProcessedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eviction_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Eviction_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eviction_date' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Eviction_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tenant_Occupied() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Tenant_OccupiedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tenant_Occupied' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Tenant_OccupiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alert() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenant.AlertColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alert' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.AlertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loan() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTenant.LoanColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loan' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.LoanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lease_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Lease_IDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lease_ID' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Lease_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lease() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTenant.LeaseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lease' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.LeaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Payment_type() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Payment_typeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Payment_type' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Payment_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Next_Due() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Date_Next_DueColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Next_Due' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Date_Next_DueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GraceDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTenant.GraceDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GraceDays' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.GraceDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxrate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTenant.taxrateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxrate' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.taxrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taxable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTenant.TaxableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Taxable' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.TaxableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LegacyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenant.LegacyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LegacyID' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.LegacyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Update() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Date_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Update' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Date_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated_by' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrintProperty() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTenant.PrintPropertyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintProperty' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.PrintPropertyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Last_Charge() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Date_Last_ChargeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Last_Charge' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Date_Last_ChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoLateFee() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTenant.NoLateFeeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoLateFee' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.NoLateFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroup_IdNull() As Boolean
            Return Me.IsNull(Me.tableTenant.Group_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroup_IdNull()
            Me(Me.tableTenant.Group_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProperty_IdNull() As Boolean
            Return Me.IsNull(Me.tableTenant.Property_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProperty_IdNull()
            Me(Me.tableTenant.Property_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnit_IdNull() As Boolean
            Return Me.IsNull(Me.tableTenant.Unit_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnit_IdNull()
            Me(Me.tableTenant.Unit_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnit_sqftNull() As Boolean
            Return Me.IsNull(Me.tableTenant.Unit_sqftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnit_sqftNull()
            Me(Me.tableTenant.Unit_sqftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnit_NbrNull() As Boolean
            Return Me.IsNull(Me.tableTenant.Unit_NbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnit_NbrNull()
            Me(Me.tableTenant.Unit_NbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOccTypeNull() As Boolean
            Return Me.IsNull(Me.tableTenant.OccTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOccTypeNull()
            Me(Me.tableTenant.OccTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisplayNameNull() As Boolean
            Return Me.IsNull(Me.tableTenant.DisplayNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisplayNameNull()
            Me(Me.tableTenant.DisplayNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusiness_NameNull() As Boolean
            Return Me.IsNull(Me.tableTenant.Business_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusiness_NameNull()
            Me(Me.tableTenant.Business_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableTenant.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNull()
            Me(Me.tableTenant.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirst_nameNull() As Boolean
            Return Me.IsNull(Me.tableTenant.First_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirst_nameNull()
            Me(Me.tableTenant.First_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMINull() As Boolean
            Return Me.IsNull(Me.tableTenant.MIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMINull()
            Me(Me.tableTenant.MIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSurnameNull() As Boolean
            Return Me.IsNull(Me.tableTenant.SurnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSurnameNull()
            Me(Me.tableTenant.SurnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComplementNull() As Boolean
            Return Me.IsNull(Me.tableTenant.ComplementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComplementNull()
            Me(Me.tableTenant.ComplementColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle2Null() As Boolean
            Return Me.IsNull(Me.tableTenant.Title2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle2Null()
            Me(Me.tableTenant.Title2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirst_name2Null() As Boolean
            Return Me.IsNull(Me.tableTenant.First_name2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirst_name2Null()
            Me(Me.tableTenant.First_name2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMI2Null() As Boolean
            Return Me.IsNull(Me.tableTenant.MI2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMI2Null()
            Me(Me.tableTenant.MI2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSurname2Null() As Boolean
            Return Me.IsNull(Me.tableTenant.Surname2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSurname2Null()
            Me(Me.tableTenant.Surname2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComplement2Null() As Boolean
            Return Me.IsNull(Me.tableTenant.Complement2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComplement2Null()
            Me(Me.tableTenant.Complement2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableTenant.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableTenant.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableTenant.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tableTenant.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
