Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PropertyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BookPage() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.BookPageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookPage' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.BookPageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property County() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.CountyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'County' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.CountyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Division() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.DivisionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Division' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.DivisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lot() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.LotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lot' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.LotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Municipality() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.MunicipalityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Municipality' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.MunicipalityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Block() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.BlockColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Block' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.BlockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property APN() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.APNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APN' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.APNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Legal_Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Legal_DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Legal_Desc' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Legal_DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Property_Cost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Property_CostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Property_Cost' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Property_CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Market_Value() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Market_ValueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Market_Value' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Market_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zoning() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.ZoningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zoning' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.ZoningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lease_Agent() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Lease_AgentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lease_Agent' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Lease_AgentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lease_Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Lease_PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lease_Phone' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Lease_PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Parking_Spaces() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Parking_SpacesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parking_Spaces' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Parking_SpacesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mgmt_Logo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Mgmt_LogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mgmt_Logo' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Mgmt_LogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mgmt_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Mgmt_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mgmt_Name' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Mgmt_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mgmt_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Mgmt_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mgmt_Address' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Mgmt_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mgmt_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Mgmt_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mgmt_City' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Mgmt_CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mgmt_State() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Mgmt_StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mgmt_State' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Mgmt_StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mgmt_Zip() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Mgmt_ZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mgmt_Zip' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Mgmt_ZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mgmt_Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Mgmt_PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mgmt_Phone' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Mgmt_PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mgmt_TINCD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Mgmt_TINCDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mgmt_TINCD' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Mgmt_TINCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mgmt_TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Mgmt_TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mgmt_TIN' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Mgmt_TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mgmt_Percent() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Mgmt_PercentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mgmt_Percent' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Mgmt_PercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mgmt_Fixed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Mgmt_FixedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mgmt_Fixed' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Mgmt_FixedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mgmt_Format() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProperty.mgmt_FormatColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mgmt_Format' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.mgmt_FormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mgmt_Formula() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Mgmt_FormulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mgmt_Formula' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Mgmt_FormulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Update_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Update_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Update_date' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Update_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AcctProcessed() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.AcctProcessedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcctProcessed' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.AcctProcessedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DefaultGraceDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProperty.DefaultGraceDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultGraceDays' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.DefaultGraceDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DefaultLateFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProperty.DefaultLateFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultLateFee' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.DefaultLateFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LateFeeThreshold() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProperty.LateFeeThresholdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LateFeeThreshold' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.LateFeeThresholdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Income() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Total_IncomeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Income' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Total_IncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Report_Heading() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Report_HeadingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Report_Heading' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Report_HeadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Report_Footing() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Report_FootingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Report_Footing' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Report_FootingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Watermark() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.WatermarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Watermark' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.WatermarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Billing_Memo() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Billing_MemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Billing_Memo' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Billing_MemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prop_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Prop_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prop_Code' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Prop_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bank_Id() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Bank_IdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bank_Id' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Bank_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Update() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Date_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Update' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Date_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableProperty.Updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated_by' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.Updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateReserveStudy() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProperty.DateReserveStudyColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateReserveStudy' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.DateReserveStudyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PercentDelinquent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProperty.PercentDelinquentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercentDelinquent' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.PercentDelinquentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PercentRentals() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProperty.PercentRentalsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercentRentals' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.PercentRentalsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PercentCommercial() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProperty.PercentCommercialColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercentCommercial' in table 'Property' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProperty.PercentCommercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckBookRow() As CheckBookRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CheckBook_Property")),CheckBookRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CheckBook_Property"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Owner_PropertyRow() As Owner_PropertyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Owner_Property_Property")),Owner_PropertyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Owner_Property_Property"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroup_IdNull() As Boolean
            Return Me.IsNull(Me.tableProperty.Group_IdColumn)
        End Function
        
    End Class
    
End Class
