Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PropertyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnGroup_Id As Global.System.Data.DataColumn
        
        Private columnProperty_Name As Global.System.Data.DataColumn
        
        Private columnAddress_1 As Global.System.Data.DataColumn
        
        Private columnAddress_2 As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnZip_Code As Global.System.Data.DataColumn
        
        Private columnSite_Manager As Global.System.Data.DataColumn
        
        Private columnManagers_Phone As Global.System.Data.DataColumn
        
        Private columnAutoLate As Global.System.Data.DataColumn
        
        Private columnAutoBill As Global.System.Data.DataColumn
        
        Private columnPicture1 As Global.System.Data.DataColumn
        
        Private columnPicture2 As Global.System.Data.DataColumn
        
        Private columnPicture3 As Global.System.Data.DataColumn
        
        Private columnPicture4 As Global.System.Data.DataColumn
        
        Private columnPicture5 As Global.System.Data.DataColumn
        
        Private columnPicture6 As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columnProperty_Desc As Global.System.Data.DataColumn
        
        Private columnMinimum_Cash_Bal As Global.System.Data.DataColumn
        
        Private columnNumber_Units As Global.System.Data.DataColumn
        
        Private columnBldg_Sq_Ft As Global.System.Data.DataColumn
        
        Private columnLand_Sq_Ft As Global.System.Data.DataColumn
        
        Private columnRent_Sq_Ft As Global.System.Data.DataColumn
        
        Private columnRange As Global.System.Data.DataColumn
        
        Private columnTownship As Global.System.Data.DataColumn
        
        Private columnBookPage As Global.System.Data.DataColumn
        
        Private columnCounty As Global.System.Data.DataColumn
        
        Private columnDivision As Global.System.Data.DataColumn
        
        Private columnLot As Global.System.Data.DataColumn
        
        Private columnMunicipality As Global.System.Data.DataColumn
        
        Private columnBlock As Global.System.Data.DataColumn
        
        Private columnAPN As Global.System.Data.DataColumn
        
        Private columnLegal_Desc As Global.System.Data.DataColumn
        
        Private columnProperty_Cost As Global.System.Data.DataColumn
        
        Private columnMarket_Value As Global.System.Data.DataColumn
        
        Private columnZoning As Global.System.Data.DataColumn
        
        Private columnLease_Agent As Global.System.Data.DataColumn
        
        Private columnLease_Phone As Global.System.Data.DataColumn
        
        Private columnParking_Spaces As Global.System.Data.DataColumn
        
        Private columnMgmt_Logo As Global.System.Data.DataColumn
        
        Private columnMgmt_Name As Global.System.Data.DataColumn
        
        Private columnMgmt_Address As Global.System.Data.DataColumn
        
        Private columnMgmt_City As Global.System.Data.DataColumn
        
        Private columnMgmt_State As Global.System.Data.DataColumn
        
        Private columnMgmt_Zip As Global.System.Data.DataColumn
        
        Private columnMgmt_Phone As Global.System.Data.DataColumn
        
        Private columnMgmt_TINCD As Global.System.Data.DataColumn
        
        Private columnMgmt_TIN As Global.System.Data.DataColumn
        
        Private columnMgmt_Percent As Global.System.Data.DataColumn
        
        Private columnMgmt_Fixed As Global.System.Data.DataColumn
        
        Private columnmgmt_Format As Global.System.Data.DataColumn
        
        Private columnMgmt_Formula As Global.System.Data.DataColumn
        
        Private columnUpdate_date As Global.System.Data.DataColumn
        
        Private columnAcctProcessed As Global.System.Data.DataColumn
        
        Private columnDefaultGraceDays As Global.System.Data.DataColumn
        
        Private columnDefaultLateFee As Global.System.Data.DataColumn
        
        Private columnLateFeeThreshold As Global.System.Data.DataColumn
        
        Private columnTotal_Income As Global.System.Data.DataColumn
        
        Private columnReport_Heading As Global.System.Data.DataColumn
        
        Private columnReport_Footing As Global.System.Data.DataColumn
        
        Private columnWatermark As Global.System.Data.DataColumn
        
        Private columnBilling_Memo As Global.System.Data.DataColumn
        
        Private columnProp_Code As Global.System.Data.DataColumn
        
        Private columnBank_Id As Global.System.Data.DataColumn
        
        Private columnDate_Update As Global.System.Data.DataColumn
        
        Private columnUpdated_by As Global.System.Data.DataColumn
        
        Private columnDateReserveStudy As Global.System.Data.DataColumn
        
        Private columnPercentDelinquent As Global.System.Data.DataColumn
        
        Private columnPercentRentals As Global.System.Data.DataColumn
        
        Private columnPercentCommercial As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Property"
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
        Public ReadOnly Property Group_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Property_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProperty_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Zip_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZip_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Site_ManagerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSite_Manager
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Managers_PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManagers_Phone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutoLateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoLate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutoBillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoBill
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Picture1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPicture1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Picture2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPicture2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Picture3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPicture3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Picture4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPicture4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Picture5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPicture5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Picture6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPicture6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Property_DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProperty_Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Minimum_Cash_BalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimum_Cash_Bal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Number_UnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber_Units
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bldg_Sq_FtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBldg_Sq_Ft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Land_Sq_FtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLand_Sq_Ft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rent_Sq_FtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRent_Sq_Ft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TownshipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTownship
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BookPageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBookPage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MunicipalityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMunicipality
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BlockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property APNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Legal_DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLegal_Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Property_CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProperty_Cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Market_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarket_Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZoningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZoning
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Lease_AgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLease_Agent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Lease_PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLease_Phone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Parking_SpacesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParking_Spaces
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mgmt_LogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMgmt_Logo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mgmt_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMgmt_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mgmt_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMgmt_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mgmt_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMgmt_City
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mgmt_StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMgmt_State
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mgmt_ZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMgmt_Zip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mgmt_PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMgmt_Phone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mgmt_TINCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMgmt_TINCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mgmt_TINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMgmt_TIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mgmt_PercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMgmt_Percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mgmt_FixedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMgmt_Fixed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mgmt_FormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmgmt_Format
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mgmt_FormulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMgmt_Formula
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Update_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdate_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AcctProcessedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcctProcessed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DefaultGraceDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultGraceDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DefaultLateFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultLateFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LateFeeThresholdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLateFeeThreshold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Total_IncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Income
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Report_HeadingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReport_Heading
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Report_FootingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReport_Footing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WatermarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWatermark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Billing_MemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBilling_Memo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prop_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProp_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bank_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBank_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date_UpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_Update
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Updated_byColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdated_by
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateReserveStudyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateReserveStudy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PercentDelinquentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentDelinquent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PercentRentalsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentRentals
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PercentCommercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentCommercial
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PropertyRow
            Get
                Return CType(Me.Rows(index),PropertyRow)
            End Get
        End Property
        
        Public Event PropertyRowChanging As PropertyRowChangeEventHandler
        
        Public Event PropertyRowChanged As PropertyRowChangeEventHandler
        
        Public Event PropertyRowDeleting As PropertyRowChangeEventHandler
        
        Public Event PropertyRowDeleted As PropertyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPropertyRow(ByVal row As PropertyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPropertyRow( _
                    ByVal parentOwner_PropertyRowByOwner_Property_Property As Owner_PropertyRow,  _
                    ByVal parentCheckBookRowByFK_CheckBook_Property As CheckBookRow,  _
                    ByVal Property_Name As String,  _
                    ByVal Address_1 As String,  _
                    ByVal Address_2 As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Zip_Code As String,  _
                    ByVal Site_Manager As String,  _
                    ByVal Managers_Phone As String,  _
                    ByVal AutoLate As Boolean,  _
                    ByVal AutoBill As Boolean,  _
                    ByVal Picture1() As Byte,  _
                    ByVal Picture2() As Byte,  _
                    ByVal Picture3() As Byte,  _
                    ByVal Picture4() As Byte,  _
                    ByVal Picture5() As Byte,  _
                    ByVal Picture6() As Byte,  _
                    ByVal Comments As String,  _
                    ByVal Property_Desc As String,  _
                    ByVal Minimum_Cash_Bal As Decimal,  _
                    ByVal Number_Units As Double,  _
                    ByVal Bldg_Sq_Ft As Double,  _
                    ByVal Land_Sq_Ft As Double,  _
                    ByVal Rent_Sq_Ft As Double,  _
                    ByVal Range As String,  _
                    ByVal Township As String,  _
                    ByVal BookPage As String,  _
                    ByVal County As String,  _
                    ByVal Division As String,  _
                    ByVal Lot As String,  _
                    ByVal Municipality As String,  _
                    ByVal Block As String,  _
                    ByVal APN As String,  _
                    ByVal Legal_Desc As String,  _
                    ByVal Property_Cost As Double,  _
                    ByVal Market_Value As Double,  _
                    ByVal Zoning As String,  _
                    ByVal Lease_Agent As String,  _
                    ByVal Lease_Phone As String,  _
                    ByVal Parking_Spaces As Double,  _
                    ByVal Mgmt_Logo() As Byte,  _
                    ByVal Mgmt_Name As String,  _
                    ByVal Mgmt_Address As String,  _
                    ByVal Mgmt_City As String,  _
                    ByVal Mgmt_State As String,  _
                    ByVal Mgmt_Zip As String,  _
                    ByVal Mgmt_Phone As String,  _
                    ByVal Mgmt_TINCD As Integer,  _
                    ByVal Mgmt_TIN As String,  _
                    ByVal Mgmt_Percent As Double,  _
                    ByVal Mgmt_Fixed As Decimal,  _
                    ByVal mgmt_Format As Integer,  _
                    ByVal Mgmt_Formula As String,  _
                    ByVal Update_date As Date,  _
                    ByVal AcctProcessed As String,  _
                    ByVal DefaultGraceDays As Integer,  _
                    ByVal DefaultLateFee As Decimal,  _
                    ByVal LateFeeThreshold As Decimal,  _
                    ByVal Total_Income As Decimal,  _
                    ByVal Report_Heading As String,  _
                    ByVal Report_Footing As String,  _
                    ByVal Watermark As String,  _
                    ByVal Billing_Memo As String,  _
                    ByVal Bank_Id As String,  _
                    ByVal Date_Update As Date,  _
                    ByVal Updated_by As String,  _
                    ByVal DateReserveStudy As Date,  _
                    ByVal PercentDelinquent As Decimal,  _
                    ByVal PercentRentals As Decimal,  _
                    ByVal PercentCommercial As Decimal) As PropertyRow
            Dim rowPropertyRow As PropertyRow = CType(Me.NewRow,PropertyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Property_Name, Address_1, Address_2, City, State, Zip_Code, Site_Manager, Managers_Phone, AutoLate, AutoBill, Picture1, Picture2, Picture3, Picture4, Picture5, Picture6, Comments, Property_Desc, Minimum_Cash_Bal, Number_Units, Bldg_Sq_Ft, Land_Sq_Ft, Rent_Sq_Ft, Range, Township, BookPage, County, Division, Lot, Municipality, Block, APN, Legal_Desc, Property_Cost, Market_Value, Zoning, Lease_Agent, Lease_Phone, Parking_Spaces, Mgmt_Logo, Mgmt_Name, Mgmt_Address, Mgmt_City, Mgmt_State, Mgmt_Zip, Mgmt_Phone, Mgmt_TINCD, Mgmt_TIN, Mgmt_Percent, Mgmt_Fixed, mgmt_Format, Mgmt_Formula, Update_date, AcctProcessed, DefaultGraceDays, DefaultLateFee, LateFeeThreshold, Total_Income, Report_Heading, Report_Footing, Watermark, Billing_Memo, Nothing, Bank_Id, Date_Update, Updated_by, DateReserveStudy, PercentDelinquent, PercentRentals, PercentCommercial}
            If (Not (parentOwner_PropertyRowByOwner_Property_Property) Is Nothing) Then
                columnValuesArray(0) = parentOwner_PropertyRowByOwner_Property_Property(2)
            End If
            If (Not (parentCheckBookRowByFK_CheckBook_Property) Is Nothing) Then
                columnValuesArray(1) = parentCheckBookRowByFK_CheckBook_Property(0)
            End If
            rowPropertyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPropertyRow)
            Return rowPropertyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As System.Guid) As PropertyRow
            Return CType(Me.Rows.Find(New Object() {ID}),PropertyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PropertyDataTable = CType(MyBase.Clone,PropertyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PropertyDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnGroup_Id = MyBase.Columns("Group_Id")
            Me.columnProperty_Name = MyBase.Columns("Property_Name")
            Me.columnAddress_1 = MyBase.Columns("Address_1")
            Me.columnAddress_2 = MyBase.Columns("Address_2")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnZip_Code = MyBase.Columns("Zip_Code")
            Me.columnSite_Manager = MyBase.Columns("Site_Manager")
            Me.columnManagers_Phone = MyBase.Columns("Managers_Phone")
            Me.columnAutoLate = MyBase.Columns("AutoLate")
            Me.columnAutoBill = MyBase.Columns("AutoBill")
            Me.columnPicture1 = MyBase.Columns("Picture1")
            Me.columnPicture2 = MyBase.Columns("Picture2")
            Me.columnPicture3 = MyBase.Columns("Picture3")
            Me.columnPicture4 = MyBase.Columns("Picture4")
            Me.columnPicture5 = MyBase.Columns("Picture5")
            Me.columnPicture6 = MyBase.Columns("Picture6")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnProperty_Desc = MyBase.Columns("Property_Desc")
            Me.columnMinimum_Cash_Bal = MyBase.Columns("Minimum_Cash_Bal")
            Me.columnNumber_Units = MyBase.Columns("Number_Units")
            Me.columnBldg_Sq_Ft = MyBase.Columns("Bldg_Sq_Ft")
            Me.columnLand_Sq_Ft = MyBase.Columns("Land_Sq_Ft")
            Me.columnRent_Sq_Ft = MyBase.Columns("Rent_Sq_Ft")
            Me.columnRange = MyBase.Columns("Range")
            Me.columnTownship = MyBase.Columns("Township")
            Me.columnBookPage = MyBase.Columns("BookPage")
            Me.columnCounty = MyBase.Columns("County")
            Me.columnDivision = MyBase.Columns("Division")
            Me.columnLot = MyBase.Columns("Lot")
            Me.columnMunicipality = MyBase.Columns("Municipality")
            Me.columnBlock = MyBase.Columns("Block")
            Me.columnAPN = MyBase.Columns("APN")
            Me.columnLegal_Desc = MyBase.Columns("Legal_Desc")
            Me.columnProperty_Cost = MyBase.Columns("Property_Cost")
            Me.columnMarket_Value = MyBase.Columns("Market_Value")
            Me.columnZoning = MyBase.Columns("Zoning")
            Me.columnLease_Agent = MyBase.Columns("Lease_Agent")
            Me.columnLease_Phone = MyBase.Columns("Lease_Phone")
            Me.columnParking_Spaces = MyBase.Columns("Parking_Spaces")
            Me.columnMgmt_Logo = MyBase.Columns("Mgmt_Logo")
            Me.columnMgmt_Name = MyBase.Columns("Mgmt_Name")
            Me.columnMgmt_Address = MyBase.Columns("Mgmt_Address")
            Me.columnMgmt_City = MyBase.Columns("Mgmt_City")
            Me.columnMgmt_State = MyBase.Columns("Mgmt_State")
            Me.columnMgmt_Zip = MyBase.Columns("Mgmt_Zip")
            Me.columnMgmt_Phone = MyBase.Columns("Mgmt_Phone")
            Me.columnMgmt_TINCD = MyBase.Columns("Mgmt_TINCD")
            Me.columnMgmt_TIN = MyBase.Columns("Mgmt_TIN")
            Me.columnMgmt_Percent = MyBase.Columns("Mgmt_Percent")
            Me.columnMgmt_Fixed = MyBase.Columns("Mgmt_Fixed")
            Me.columnmgmt_Format = MyBase.Columns("mgmt_Format")
            Me.columnMgmt_Formula = MyBase.Columns("Mgmt_Formula")
            Me.columnUpdate_date = MyBase.Columns("Update_date")
            Me.columnAcctProcessed = MyBase.Columns("AcctProcessed")
            Me.columnDefaultGraceDays = MyBase.Columns("DefaultGraceDays")
            Me.columnDefaultLateFee = MyBase.Columns("DefaultLateFee")
            Me.columnLateFeeThreshold = MyBase.Columns("LateFeeThreshold")
            Me.columnTotal_Income = MyBase.Columns("Total_Income")
            Me.columnReport_Heading = MyBase.Columns("Report_Heading")
            Me.columnReport_Footing = MyBase.Columns("Report_Footing")
            Me.columnWatermark = MyBase.Columns("Watermark")
            Me.columnBilling_Memo = MyBase.Columns("Billing_Memo")
            Me.columnProp_Code = MyBase.Columns("Prop_Code")
            Me.columnBank_Id = MyBase.Columns("Bank_Id")
            Me.columnDate_Update = MyBase.Columns("Date_Update")
            Me.columnUpdated_by = MyBase.Columns("Updated_by")
            Me.columnDateReserveStudy = MyBase.Columns("DateReserveStudy")
            Me.columnPercentDelinquent = MyBase.Columns("PercentDelinquent")
            Me.columnPercentRentals = MyBase.Columns("PercentRentals")
            Me.columnPercentCommercial = MyBase.Columns("PercentCommercial")
        End Sub
        
    End Class
    
End Class
