Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TenantDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTenantRow(ByVal row As TenantRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTenantRow( _
                    ByVal ID As System.Guid,  _
                    ByVal Group_Id As System.Guid,  _
                    ByVal Property_Id As System.Guid,  _
                    ByVal Unit_Id As System.Guid,  _
                    ByVal Unit_sqft As Double,  _
                    ByVal Unit_Nbr As String,  _
                    ByVal OccType As Integer,  _
                    ByVal DisplayName As String,  _
                    ByVal Business_Name As String,  _
                    ByVal Title As String,  _
                    ByVal First_name As String,  _
                    ByVal MI As String,  _
                    ByVal Surname As String,  _
                    ByVal Complement As String,  _
                    ByVal Title2 As String,  _
                    ByVal First_name2 As String,  _
                    ByVal MI2 As String,  _
                    ByVal Surname2 As String,  _
                    ByVal Complement2 As String,  _
                    ByVal Status As Integer,  _
                    ByVal Address As String,  _
                    ByVal Address2 As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Zip_Code As String,  _
                    ByVal Phone_Nbr As String,  _
                    ByVal Cell_Nbr As String,  _
                    ByVal Email As String,  _
                    ByVal TINcd As Boolean,  _
                    ByVal Soc_Sec_Nbr As String,  _
                    ByVal Drivers_Lic As String,  _
                    ByVal Picture() As Byte,  _
                    ByVal Comments As String,  _
                    ByVal Nbr_Times_Late As Double,  _
                    ByVal Nbr_non_Suff_Funds As Double,  _
                    ByVal Date_Last_Delinquent As Date,  _
                    ByVal Security_Deposit As Decimal,  _
                    ByVal Date_Sec_Deposit As Date,  _
                    ByVal Cleaning_Fee As Decimal,  _
                    ByVal Last_Mo_Deposit As Decimal,  _
                    ByVal Last_Update As Date,  _
                    ByVal Rent_Charge As Decimal,  _
                    ByVal Rent_Due As Decimal,  _
                    ByVal Late_Rent_Due As Decimal,  _
                    ByVal Prepaid As Decimal,  _
                    ByVal OneTime_Charge As Decimal,  _
                    ByVal OneTime_Due As Decimal,  _
                    ByVal Late_OneTime As Decimal,  _
                    ByVal Late_Fee_Charge As Decimal,  _
                    ByVal Late_Fee_this_Mo As Decimal,  _
                    ByVal Late_Late_Fee As Decimal,  _
                    ByVal Late_Date As Date,  _
                    ByVal CAM_DUE As Decimal,  _
                    ByVal CAM_Charge As String,  _
                    ByVal Late_Cam_Due As Decimal,  _
                    ByVal Current_Balance As Decimal,  _
                    ByVal Late_Balance As Decimal,  _
                    ByVal TaxesDue As Decimal,  _
                    ByVal LateTaxes As Decimal,  _
                    ByVal Received_MTD As Decimal,  _
                    ByVal YTD_Rent As Decimal,  _
                    ByVal PrintUnit As Boolean,  _
                    ByVal LastRentZero As Date,  _
                    ByVal TotalPastDue As Decimal,  _
                    ByVal NextRentDue As Decimal,  _
                    ByVal MoveInDate As Date,  _
                    ByVal MoveOutDate As Date,  _
                    ByVal Use_Alternate As Boolean,  _
                    ByVal Loan_Amount As Decimal,  _
                    ByVal Rate As Double,  _
                    ByVal Months As Double,  _
                    ByVal Pmt_Method As Double,  _
                    ByVal Origination_Date As Date,  _
                    ByVal Interest_Acct As String,  _
                    ByVal Principal_Acct As String,  _
                    ByVal DD_Enabled As Boolean,  _
                    ByVal DD_Amount As Decimal,  _
                    ByVal DD_DateProcessed As Date,  _
                    ByVal DD_Processed As Boolean,  _
                    ByVal Eviction_date As Date,  _
                    ByVal Tenant_Occupied As Boolean,  _
                    ByVal Alert As String,  _
                    ByVal Loan As Boolean,  _
                    ByVal Lease_ID As System.Guid,  _
                    ByVal Lease As Boolean,  _
                    ByVal Payment_type As Integer,  _
                    ByVal Date_Next_Due As Date,  _
                    ByVal GraceDays As Integer,  _
                    ByVal taxrate As Double,  _
                    ByVal Taxable As Boolean,  _
                    ByVal LegacyID As String,  _
                    ByVal Date_Update As Date,  _
                    ByVal Updated_by As String,  _
                    ByVal PrintProperty As Boolean,  _
                    ByVal Date_Last_Charge As Date,  _
                    ByVal NoLateFee As Boolean) As TenantRow
            Dim rowTenantRow As TenantRow = CType(Me.NewRow,TenantRow)
            Dim columnValuesArray() As Object = New Object() {ID, Group_Id, Property_Id, Unit_Id, Unit_sqft, Unit_Nbr, OccType, DisplayName, Business_Name, Title, First_name, MI, Surname, Complement, Title2, First_name2, MI2, Surname2, Complement2, Status, Address, Address2, City, State, Zip_Code, Phone_Nbr, Cell_Nbr, Email, TINcd, Soc_Sec_Nbr, Drivers_Lic, Picture, Comments, Nbr_Times_Late, Nbr_non_Suff_Funds, Date_Last_Delinquent, Security_Deposit, Date_Sec_Deposit, Cleaning_Fee, Last_Mo_Deposit, Last_Update, Rent_Charge, Rent_Due, Late_Rent_Due, Prepaid, OneTime_Charge, OneTime_Due, Late_OneTime, Late_Fee_Charge, Late_Fee_this_Mo, Late_Late_Fee, Late_Date, CAM_DUE, CAM_Charge, Late_Cam_Due, Current_Balance, Late_Balance, TaxesDue, LateTaxes, Received_MTD, YTD_Rent, PrintUnit, LastRentZero, TotalPastDue, NextRentDue, MoveInDate, MoveOutDate, Use_Alternate, Loan_Amount, Rate, Months, Pmt_Method, Origination_Date, Interest_Acct, Principal_Acct, DD_Enabled, DD_Amount, DD_DateProcessed, DD_Processed, Eviction_date, Tenant_Occupied, Alert, Loan, Lease_ID, Lease, Payment_type, Date_Next_Due, GraceDays, taxrate, Taxable, LegacyID, Date_Update, Updated_by, PrintProperty, Date_Last_Charge, NoLateFee}
            rowTenantRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTenantRow)
            Return rowTenantRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As System.Guid) As TenantRow
            Return CType(Me.Rows.Find(New Object() {ID}),TenantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TenantDataTable = CType(MyBase.Clone,TenantDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TenantDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = Me.Columns("ID")
            Me.columnGroup_Id = Me.Columns("Group_Id")
            Me.columnProperty_Id = Me.Columns("Property_Id")
            Me.columnUnit_Id = Me.Columns("Unit_Id")
            Me.columnUnit_sqft = Me.Columns("Unit_sqft")
            Me.columnUnit_Nbr = Me.Columns("Unit_Nbr")
            Me.columnOccType = Me.Columns("OccType")
            Me.columnDisplayName = Me.Columns("DisplayName")
            Me.columnBusiness_Name = Me.Columns("Business_Name")
            Me.columnTitle = Me.Columns("Title")
            Me.columnFirst_name = Me.Columns("First_name")
            Me.columnMI = Me.Columns("MI")
            Me.columnSurname = Me.Columns("Surname")
            Me.columnComplement = Me.Columns("Complement")
            Me.columnTitle2 = Me.Columns("Title2")
            Me.columnFirst_name2 = Me.Columns("First_name2")
            Me.columnMI2 = Me.Columns("MI2")
            Me.columnSurname2 = Me.Columns("Surname2")
            Me.columnComplement2 = Me.Columns("Complement2")
            Me.columnStatus = Me.Columns("Status")
            Me.columnAddress = Me.Columns("Address")
            Me.columnAddress2 = Me.Columns("Address2")
            Me.columnCity = Me.Columns("City")
            Me.columnState = Me.Columns("State")
            Me.columnZip_Code = Me.Columns("Zip_Code")
            Me.columnPhone_Nbr = Me.Columns("Phone_Nbr")
            Me.columnCell_Nbr = Me.Columns("Cell_Nbr")
            Me.columnEmail = Me.Columns("Email")
            Me.columnTINcd = Me.Columns("TINcd")
            Me.columnSoc_Sec_Nbr = Me.Columns("Soc_Sec_Nbr")
            Me.columnDrivers_Lic = Me.Columns("Drivers_Lic")
            Me.columnPicture = Me.Columns("Picture")
            Me.columnComments = Me.Columns("Comments")
            Me.columnNbr_Times_Late = Me.Columns("Nbr_Times_Late")
            Me.columnNbr_non_Suff_Funds = Me.Columns("Nbr_non_Suff_Funds")
            Me.columnDate_Last_Delinquent = Me.Columns("Date_Last_Delinquent")
            Me.columnSecurity_Deposit = Me.Columns("Security_Deposit")
            Me.columnDate_Sec_Deposit = Me.Columns("Date_Sec_Deposit")
            Me.columnCleaning_Fee = Me.Columns("Cleaning_Fee")
            Me.columnLast_Mo_Deposit = Me.Columns("Last_Mo_Deposit")
            Me.columnLast_Update = Me.Columns("Last_Update")
            Me.columnRent_Charge = Me.Columns("Rent_Charge")
            Me.columnRent_Due = Me.Columns("Rent_Due")
            Me.columnLate_Rent_Due = Me.Columns("Late_Rent_Due")
            Me.columnPrepaid = Me.Columns("Prepaid")
            Me.columnOneTime_Charge = Me.Columns("OneTime_Charge")
            Me.columnOneTime_Due = Me.Columns("OneTime_Due")
            Me.columnLate_OneTime = Me.Columns("Late_OneTime")
            Me.columnLate_Fee_Charge = Me.Columns("Late_Fee_Charge")
            Me.columnLate_Fee_this_Mo = Me.Columns("Late_Fee_this_Mo")
            Me.columnLate_Late_Fee = Me.Columns("Late_Late_Fee")
            Me.columnLate_Date = Me.Columns("Late_Date")
            Me.columnCAM_DUE = Me.Columns("CAM_DUE")
            Me.columnCAM_Charge = Me.Columns("CAM_Charge")
            Me.columnLate_Cam_Due = Me.Columns("Late_Cam_Due")
            Me.columnCurrent_Balance = Me.Columns("Current_Balance")
            Me.columnLate_Balance = Me.Columns("Late_Balance")
            Me.columnTaxesDue = Me.Columns("TaxesDue")
            Me.columnLateTaxes = Me.Columns("LateTaxes")
            Me.columnReceived_MTD = Me.Columns("Received_MTD")
            Me.columnYTD_Rent = Me.Columns("YTD_Rent")
            Me.columnPrintUnit = Me.Columns("PrintUnit")
            Me.columnLastRentZero = Me.Columns("LastRentZero")
            Me.columnTotalPastDue = Me.Columns("TotalPastDue")
            Me.columnNextRentDue = Me.Columns("NextRentDue")
            Me.columnMoveInDate = Me.Columns("MoveInDate")
            Me.columnMoveOutDate = Me.Columns("MoveOutDate")
            Me.columnUse_Alternate = Me.Columns("Use_Alternate")
            Me.columnLoan_Amount = Me.Columns("Loan_Amount")
            Me.columnRate = Me.Columns("Rate")
            Me.columnMonths = Me.Columns("Months")
            Me.columnPmt_Method = Me.Columns("Pmt_Method")
            Me.columnOrigination_Date = Me.Columns("Origination_Date")
            Me.columnInterest_Acct = Me.Columns("Interest_Acct")
            Me.columnPrincipal_Acct = Me.Columns("Principal_Acct")
            Me.columnDD_Enabled = Me.Columns("DD_Enabled")
            Me.columnDD_Amount = Me.Columns("DD_Amount")
            Me.columnDD_DateProcessed = Me.Columns("DD_DateProcessed")
            Me.columnDD_Processed = Me.Columns("DD_Processed")
            Me.columnEviction_date = Me.Columns("Eviction_date")
            Me.columnTenant_Occupied = Me.Columns("Tenant_Occupied")
            Me.columnAlert = Me.Columns("Alert")
            Me.columnLoan = Me.Columns("Loan")
            Me.columnLease_ID = Me.Columns("Lease_ID")
            Me.columnLease = Me.Columns("Lease")
            Me.columnPayment_type = Me.Columns("Payment_type")
            Me.columnDate_Next_Due = Me.Columns("Date_Next_Due")
            Me.columnGraceDays = Me.Columns("GraceDays")
            Me.columntaxrate = Me.Columns("taxrate")
            Me.columnTaxable = Me.Columns("Taxable")
            Me.columnLegacyID = Me.Columns("LegacyID")
            Me.columnDate_Update = Me.Columns("Date_Update")
            Me.columnUpdated_by = Me.Columns("Updated_by")
            Me.columnPrintProperty = Me.Columns("PrintProperty")
            Me.columnDate_Last_Charge = Me.Columns("Date_Last_Charge")
            Me.columnNoLateFee = Me.Columns("NoLateFee")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TenantRow
            Get
                Return CType(Me.Rows(index),TenantRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DD_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDD_Amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DD_DateProcessedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDD_DateProcessed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DD_ProcessedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDD_Processed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Eviction_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEviction_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tenant_OccupiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenant_Occupied
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlertColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlert
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Lease_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLease_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LeaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLease
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Payment_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayment_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date_Next_DueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_Next_Due
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GraceDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGraceDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LegacyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLegacyID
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
        Public ReadOnly Property PrintPropertyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintProperty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date_Last_ChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_Last_Charge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoLateFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoLateFee
            End Get
        End Property
    End Class
    
End Class
