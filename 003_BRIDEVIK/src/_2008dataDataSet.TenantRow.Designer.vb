Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TenantRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MI2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenant.MI2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MI2' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.MI2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Surname2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Surname2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Surname2' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Surname2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Complement2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Complement2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Complement2' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Complement2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTenant.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenant.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenant.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenant.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zip_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Zip_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zip_Code' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Zip_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone_Nbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Phone_NbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone_Nbr' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Phone_NbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cell_Nbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Cell_NbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cell_Nbr' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Cell_NbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenant.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TINcd() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTenant.TINcdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TINcd' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.TINcdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soc_Sec_Nbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Soc_Sec_NbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Soc_Sec_Nbr' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Soc_Sec_NbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drivers_Lic() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Drivers_LicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Drivers_Lic' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Drivers_LicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Picture() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTenant.PictureColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Picture' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.PictureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenant.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nbr_Times_Late() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Nbr_Times_LateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nbr_Times_Late' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Nbr_Times_LateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nbr_non_Suff_Funds() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Nbr_non_Suff_FundsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nbr_non_Suff_Funds' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Nbr_non_Suff_FundsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Last_Delinquent() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Date_Last_DelinquentColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Last_Delinquent' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Date_Last_DelinquentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Security_Deposit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Security_DepositColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Security_Deposit' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Security_DepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Sec_Deposit() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Date_Sec_DepositColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Sec_Deposit' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Date_Sec_DepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cleaning_Fee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Cleaning_FeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cleaning_Fee' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Cleaning_FeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Last_Mo_Deposit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Last_Mo_DepositColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Last_Mo_Deposit' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Last_Mo_DepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Last_Update() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Last_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Last_Update' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Last_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rent_Charge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Rent_ChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rent_Charge' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Rent_ChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rent_Due() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Rent_DueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rent_Due' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Rent_DueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Late_Rent_Due() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Late_Rent_DueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Late_Rent_Due' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Late_Rent_DueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prepaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.PrepaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prepaid' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.PrepaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OneTime_Charge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.OneTime_ChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OneTime_Charge' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.OneTime_ChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OneTime_Due() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.OneTime_DueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OneTime_Due' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.OneTime_DueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Late_OneTime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Late_OneTimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Late_OneTime' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Late_OneTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Late_Fee_Charge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Late_Fee_ChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Late_Fee_Charge' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Late_Fee_ChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Late_Fee_this_Mo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Late_Fee_this_MoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Late_Fee_this_Mo' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Late_Fee_this_MoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Late_Late_Fee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Late_Late_FeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Late_Late_Fee' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Late_Late_FeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Late_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Late_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Late_Date' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Late_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAM_DUE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.CAM_DUEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAM_DUE' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.CAM_DUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAM_Charge() As String
            Get
                Try 
                    Return CType(Me(Me.tableTenant.CAM_ChargeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAM_Charge' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.CAM_ChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Late_Cam_Due() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Late_Cam_DueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Late_Cam_Due' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Late_Cam_DueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Current_Balance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Current_BalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Current_Balance' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Current_BalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Late_Balance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Late_BalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Late_Balance' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Late_BalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxesDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.TaxesDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxesDue' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.TaxesDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LateTaxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.LateTaxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LateTaxes' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.LateTaxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Received_MTD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.Received_MTDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Received_MTD' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.Received_MTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YTD_Rent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTenant.YTD_RentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YTD_Rent' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.YTD_RentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrintUnit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTenant.PrintUnitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintUnit' in table 'Tenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTenant.PrintUnitColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
