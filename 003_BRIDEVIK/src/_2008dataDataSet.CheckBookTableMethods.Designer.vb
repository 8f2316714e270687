Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CheckBookDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Next_Dep_NbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNext_Dep_Nbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateFormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateFormat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisplayIndicatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayIndicator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrintChecksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintChecks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutomateChargesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutomateCharges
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CheckBookRow
            Get
                Return CType(Me.Rows(index),CheckBookRow)
            End Get
        End Property
        
        Public Event CheckBookRowChanging As CheckBookRowChangeEventHandler
        
        Public Event CheckBookRowChanged As CheckBookRowChangeEventHandler
        
        Public Event CheckBookRowDeleting As CheckBookRowChangeEventHandler
        
        Public Event CheckBookRowDeleted As CheckBookRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCheckBookRow(ByVal row As CheckBookRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCheckBookRow( _
                    ByVal parentMICRRowByMICRCheckBook As MICRRow,  _
                    ByVal CheckBook_Name As String,  _
                    ByVal Accounting_Method As Integer,  _
                    ByVal Business As Integer,  _
                    ByVal Description As String,  _
                    ByVal Fiscal_Yr_Start_Mo As Short,  _
                    ByVal Fiscal_Year As Double,  _
                    ByVal Fiscal_Begin As Date,  _
                    ByVal Fiscal_End As Date,  _
                    ByVal PostAfterDate As Date,  _
                    ByVal ChkBk_Code As String,  _
                    ByVal Bank_Id As String,  _
                    ByVal LockBox_Addr_1 As String,  _
                    ByVal LockBox_Addr_2 As String,  _
                    ByVal LockBox_Addr_3 As String,  _
                    ByVal LockBox_Addr_4 As String,  _
                    ByVal LockBox_Enabled As Boolean,  _
                    ByVal Bill_Charge_Prompt As String,  _
                    ByVal Bill_Credit_Prompt As String,  _
                    ByVal Assets_Low As String,  _
                    ByVal Assets_High As String,  _
                    ByVal Liab_Low As String,  _
                    ByVal Liab_High As String,  _
                    ByVal Equity_Low As String,  _
                    ByVal Equity_High As String,  _
                    ByVal Income_Low As String,  _
                    ByVal Income_High As String,  _
                    ByVal Expense_Low As String,  _
                    ByVal Expense_High As String,  _
                    ByVal Num_Digits As Integer,  _
                    ByVal Acct_Dep_Cash As String,  _
                    ByVal Acct_Cash As String,  _
                    ByVal Acct_Rent_Income As String,  _
                    ByVal Acct_Other_Fees As String,  _
                    ByVal Acct_Prepaid As String,  _
                    ByVal Acct_Late_Fees As String,  _
                    ByVal Acct_Last_Mo_Deposit As String,  _
                    ByVal Acct_Pet_Cln_Deposit As String,  _
                    ByVal Acct_Security_Deposit As String,  _
                    ByVal Acct_Curr_Earnings As String,  _
                    ByVal Acct_Payable As String,  _
                    ByVal Acct_Receivable As String,  _
                    ByVal Acct_Mgmt_Fee As String,  _
                    ByVal Acct_Owner_Withdraw As String,  _
                    ByVal Acct_Retained_Deposits As String,  _
                    ByVal Acct_SalesTax As String,  _
                    ByVal Acct_Retained As String,  _
                    ByVal Next_Journal_Nbr As Double,  _
                    ByVal Next_WO_Nbr As Integer,  _
                    ByVal Next_Dep_Nbr As Integer,  _
                    ByVal DateFormat As String,  _
                    ByVal DisplayIndicator As Boolean,  _
                    ByVal PrintChecks As Boolean,  _
                    ByVal AutomateCharges As Boolean,  _
                    ByVal Date_Update As Date,  _
                    ByVal Updated_by As String) As CheckBookRow
            Dim rowCheckBookRow As CheckBookRow = CType(Me.NewRow,CheckBookRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CheckBook_Name, Accounting_Method, Business, Description, Fiscal_Yr_Start_Mo, Fiscal_Year, Fiscal_Begin, Fiscal_End, PostAfterDate, ChkBk_Code, Bank_Id, LockBox_Addr_1, LockBox_Addr_2, LockBox_Addr_3, LockBox_Addr_4, LockBox_Enabled, Bill_Charge_Prompt, Bill_Credit_Prompt, Assets_Low, Assets_High, Liab_Low, Liab_High, Equity_Low, Equity_High, Income_Low, Income_High, Expense_Low, Expense_High, Num_Digits, Acct_Dep_Cash, Acct_Cash, Acct_Rent_Income, Acct_Other_Fees, Acct_Prepaid, Acct_Late_Fees, Acct_Last_Mo_Deposit, Acct_Pet_Cln_Deposit, Acct_Security_Deposit, Acct_Curr_Earnings, Acct_Payable, Acct_Receivable, Acct_Mgmt_Fee, Acct_Owner_Withdraw, Acct_Retained_Deposits, Acct_SalesTax, Acct_Retained, Next_Journal_Nbr, Next_WO_Nbr, Next_Dep_Nbr, DateFormat, DisplayIndicator, PrintChecks, AutomateCharges, Date_Update, Updated_by}
            If (Not (parentMICRRowByMICRCheckBook) Is Nothing) Then
                columnValuesArray(0) = parentMICRRowByMICRCheckBook(0)
            End If
            rowCheckBookRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCheckBookRow)
            Return rowCheckBookRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As System.Guid) As CheckBookRow
            Return CType(Me.Rows.Find(New Object() {ID}),CheckBookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CheckBookDataTable = CType(MyBase.Clone,CheckBookDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CheckBookDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnCheckBook_Name = MyBase.Columns("CheckBook_Name")
            Me.columnAccounting_Method = MyBase.Columns("Accounting_Method")
            Me.columnBusiness = MyBase.Columns("Business")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnFiscal_Yr_Start_Mo = MyBase.Columns("Fiscal_Yr_Start_Mo")
            Me.columnFiscal_Year = MyBase.Columns("Fiscal_Year")
            Me.columnFiscal_Begin = MyBase.Columns("Fiscal_Begin")
            Me.columnFiscal_End = MyBase.Columns("Fiscal_End")
            Me.columnPostAfterDate = MyBase.Columns("PostAfterDate")
            Me.columnChkBk_Code = MyBase.Columns("ChkBk_Code")
            Me.columnBank_Id = MyBase.Columns("Bank_Id")
            Me.columnLockBox_Addr_1 = MyBase.Columns("LockBox_Addr_1")
            Me.columnLockBox_Addr_2 = MyBase.Columns("LockBox_Addr_2")
            Me.columnLockBox_Addr_3 = MyBase.Columns("LockBox_Addr_3")
            Me.columnLockBox_Addr_4 = MyBase.Columns("LockBox_Addr_4")
            Me.columnLockBox_Enabled = MyBase.Columns("LockBox_Enabled")
            Me.columnBill_Charge_Prompt = MyBase.Columns("Bill_Charge_Prompt")
            Me.columnBill_Credit_Prompt = MyBase.Columns("Bill_Credit_Prompt")
            Me.columnAssets_Low = MyBase.Columns("Assets_Low")
            Me.columnAssets_High = MyBase.Columns("Assets_High")
            Me.columnLiab_Low = MyBase.Columns("Liab_Low")
            Me.columnLiab_High = MyBase.Columns("Liab_High")
            Me.columnEquity_Low = MyBase.Columns("Equity_Low")
            Me.columnEquity_High = MyBase.Columns("Equity_High")
            Me.columnIncome_Low = MyBase.Columns("Income_Low")
            Me.columnIncome_High = MyBase.Columns("Income_High")
            Me.columnExpense_Low = MyBase.Columns("Expense_Low")
            Me.columnExpense_High = MyBase.Columns("Expense_High")
            Me.columnNum_Digits = MyBase.Columns("Num_Digits")
            Me.columnAcct_Dep_Cash = MyBase.Columns("Acct_Dep_Cash")
            Me.columnAcct_Cash = MyBase.Columns("Acct_Cash")
            Me.columnAcct_Rent_Income = MyBase.Columns("Acct_Rent_Income")
            Me.columnAcct_Other_Fees = MyBase.Columns("Acct_Other_Fees")
            Me.columnAcct_Prepaid = MyBase.Columns("Acct_Prepaid")
            Me.columnAcct_Late_Fees = MyBase.Columns("Acct_Late_Fees")
            Me.columnAcct_Last_Mo_Deposit = MyBase.Columns("Acct_Last_Mo_Deposit")
            Me.columnAcct_Pet_Cln_Deposit = MyBase.Columns("Acct_Pet_Cln_Deposit")
            Me.columnAcct_Security_Deposit = MyBase.Columns("Acct_Security_Deposit")
            Me.columnAcct_Curr_Earnings = MyBase.Columns("Acct_Curr_Earnings")
            Me.columnAcct_Payable = MyBase.Columns("Acct_Payable")
            Me.columnAcct_Receivable = MyBase.Columns("Acct_Receivable")
            Me.columnAcct_Mgmt_Fee = MyBase.Columns("Acct_Mgmt_Fee")
            Me.columnAcct_Owner_Withdraw = MyBase.Columns("Acct_Owner_Withdraw")
            Me.columnAcct_Retained_Deposits = MyBase.Columns("Acct_Retained_Deposits")
            Me.columnAcct_SalesTax = MyBase.Columns("Acct_SalesTax")
            Me.columnAcct_Retained = MyBase.Columns("Acct_Retained")
            Me.columnNext_Journal_Nbr = MyBase.Columns("Next_Journal_Nbr")
            Me.columnNext_WO_Nbr = MyBase.Columns("Next_WO_Nbr")
            Me.columnNext_Dep_Nbr = MyBase.Columns("Next_Dep_Nbr")
            Me.columnDateFormat = MyBase.Columns("DateFormat")
            Me.columnDisplayIndicator = MyBase.Columns("DisplayIndicator")
            Me.columnPrintChecks = MyBase.Columns("PrintChecks")
            Me.columnAutomateCharges = MyBase.Columns("AutomateCharges")
            Me.columnDate_Update = MyBase.Columns("Date_Update")
            Me.columnUpdated_by = MyBase.Columns("Updated_by")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCheckBook_Name = New Global.System.Data.DataColumn("CheckBook_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBook_Name)
            Me.columnAccounting_Method = New Global.System.Data.DataColumn("Accounting_Method", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccounting_Method)
            Me.columnBusiness = New Global.System.Data.DataColumn("Business", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusiness)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnFiscal_Yr_Start_Mo = New Global.System.Data.DataColumn("Fiscal_Yr_Start_Mo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiscal_Yr_Start_Mo)
            Me.columnFiscal_Year = New Global.System.Data.DataColumn("Fiscal_Year", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiscal_Year)
            Me.columnFiscal_Begin = New Global.System.Data.DataColumn("Fiscal_Begin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiscal_Begin)
            Me.columnFiscal_End = New Global.System.Data.DataColumn("Fiscal_End", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiscal_End)
            Me.columnPostAfterDate = New Global.System.Data.DataColumn("PostAfterDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostAfterDate)
            Me.columnChkBk_Code = New Global.System.Data.DataColumn("ChkBk_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChkBk_Code)
            Me.columnBank_Id = New Global.System.Data.DataColumn("Bank_Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBank_Id)
            Me.columnLockBox_Addr_1 = New Global.System.Data.DataColumn("LockBox_Addr_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockBox_Addr_1)
            Me.columnLockBox_Addr_2 = New Global.System.Data.DataColumn("LockBox_Addr_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockBox_Addr_2)
            Me.columnLockBox_Addr_3 = New Global.System.Data.DataColumn("LockBox_Addr_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockBox_Addr_3)
            Me.columnLockBox_Addr_4 = New Global.System.Data.DataColumn("LockBox_Addr_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockBox_Addr_4)
            Me.columnLockBox_Enabled = New Global.System.Data.DataColumn("LockBox_Enabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockBox_Enabled)
            Me.columnBill_Charge_Prompt = New Global.System.Data.DataColumn("Bill_Charge_Prompt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBill_Charge_Prompt)
            Me.columnBill_Credit_Prompt = New Global.System.Data.DataColumn("Bill_Credit_Prompt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBill_Credit_Prompt)
            Me.columnAssets_Low = New Global.System.Data.DataColumn("Assets_Low", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssets_Low)
            Me.columnAssets_High = New Global.System.Data.DataColumn("Assets_High", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssets_High)
            Me.columnLiab_Low = New Global.System.Data.DataColumn("Liab_Low", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLiab_Low)
            Me.columnLiab_High = New Global.System.Data.DataColumn("Liab_High", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLiab_High)
            Me.columnEquity_Low = New Global.System.Data.DataColumn("Equity_Low", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquity_Low)
            Me.columnEquity_High = New Global.System.Data.DataColumn("Equity_High", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquity_High)
            Me.columnIncome_Low = New Global.System.Data.DataColumn("Income_Low", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncome_Low)
            Me.columnIncome_High = New Global.System.Data.DataColumn("Income_High", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncome_High)
            Me.columnExpense_Low = New Global.System.Data.DataColumn("Expense_Low", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpense_Low)
            Me.columnExpense_High = New Global.System.Data.DataColumn("Expense_High", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpense_High)
            Me.columnNum_Digits = New Global.System.Data.DataColumn("Num_Digits", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Digits)
            Me.columnAcct_Dep_Cash = New Global.System.Data.DataColumn("Acct_Dep_Cash", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Dep_Cash)
            Me.columnAcct_Cash = New Global.System.Data.DataColumn("Acct_Cash", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Cash)
            Me.columnAcct_Rent_Income = New Global.System.Data.DataColumn("Acct_Rent_Income", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Rent_Income)
            Me.columnAcct_Other_Fees = New Global.System.Data.DataColumn("Acct_Other_Fees", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Other_Fees)
            Me.columnAcct_Prepaid = New Global.System.Data.DataColumn("Acct_Prepaid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Prepaid)
            Me.columnAcct_Late_Fees = New Global.System.Data.DataColumn("Acct_Late_Fees", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Late_Fees)
            Me.columnAcct_Last_Mo_Deposit = New Global.System.Data.DataColumn("Acct_Last_Mo_Deposit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Last_Mo_Deposit)
            Me.columnAcct_Pet_Cln_Deposit = New Global.System.Data.DataColumn("Acct_Pet_Cln_Deposit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Pet_Cln_Deposit)
            Me.columnAcct_Security_Deposit = New Global.System.Data.DataColumn("Acct_Security_Deposit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Security_Deposit)
            Me.columnAcct_Curr_Earnings = New Global.System.Data.DataColumn("Acct_Curr_Earnings", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Curr_Earnings)
            Me.columnAcct_Payable = New Global.System.Data.DataColumn("Acct_Payable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Payable)
            Me.columnAcct_Receivable = New Global.System.Data.DataColumn("Acct_Receivable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Receivable)
            Me.columnAcct_Mgmt_Fee = New Global.System.Data.DataColumn("Acct_Mgmt_Fee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Mgmt_Fee)
            Me.columnAcct_Owner_Withdraw = New Global.System.Data.DataColumn("Acct_Owner_Withdraw", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Owner_Withdraw)
            Me.columnAcct_Retained_Deposits = New Global.System.Data.DataColumn("Acct_Retained_Deposits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Retained_Deposits)
            Me.columnAcct_SalesTax = New Global.System.Data.DataColumn("Acct_SalesTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_SalesTax)
            Me.columnAcct_Retained = New Global.System.Data.DataColumn("Acct_Retained", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Retained)
            Me.columnNext_Journal_Nbr = New Global.System.Data.DataColumn("Next_Journal_Nbr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNext_Journal_Nbr)
            Me.columnNext_WO_Nbr = New Global.System.Data.DataColumn("Next_WO_Nbr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNext_WO_Nbr)
            Me.columnNext_Dep_Nbr = New Global.System.Data.DataColumn("Next_Dep_Nbr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNext_Dep_Nbr)
            Me.columnDateFormat = New Global.System.Data.DataColumn("DateFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateFormat)
            Me.columnDisplayIndicator = New Global.System.Data.DataColumn("DisplayIndicator", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayIndicator)
            Me.columnPrintChecks = New Global.System.Data.DataColumn("PrintChecks", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintChecks)
            Me.columnAutomateCharges = New Global.System.Data.DataColumn("AutomateCharges", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutomateCharges)
            Me.columnDate_Update = New Global.System.Data.DataColumn("Date_Update", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Update)
            Me.columnUpdated_by = New Global.System.Data.DataColumn("Updated_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_by)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnCheckBook_Name.MaxLength = 20
            Me.columnDescription.MaxLength = 30
            Me.columnChkBk_Code.MaxLength = 4
            Me.columnBank_Id.MaxLength = 3
            Me.columnLockBox_Addr_1.MaxLength = 30
            Me.columnLockBox_Addr_2.MaxLength = 30
            Me.columnLockBox_Addr_3.MaxLength = 30
            Me.columnLockBox_Addr_4.MaxLength = 30
            Me.columnBill_Charge_Prompt.MaxLength = 30
            Me.columnBill_Credit_Prompt.MaxLength = 30
            Me.columnAssets_Low.MaxLength = 20
            Me.columnAssets_High.MaxLength = 20
            Me.columnLiab_Low.MaxLength = 20
            Me.columnLiab_High.MaxLength = 20
            Me.columnEquity_Low.MaxLength = 20
            Me.columnEquity_High.MaxLength = 20
            Me.columnIncome_Low.MaxLength = 20
            Me.columnIncome_High.MaxLength = 50
            Me.columnExpense_Low.MaxLength = 20
            Me.columnExpense_High.MaxLength = 20
            Me.columnAcct_Dep_Cash.MaxLength = 536870910
            Me.columnAcct_Cash.MaxLength = 20
            Me.columnAcct_Rent_Income.MaxLength = 20
            Me.columnAcct_Other_Fees.MaxLength = 20
            Me.columnAcct_Prepaid.MaxLength = 50
            Me.columnAcct_Late_Fees.MaxLength = 50
            Me.columnAcct_Last_Mo_Deposit.MaxLength = 20
            Me.columnAcct_Pet_Cln_Deposit.MaxLength = 20
            Me.columnAcct_Security_Deposit.MaxLength = 20
            Me.columnAcct_Curr_Earnings.MaxLength = 20
            Me.columnAcct_Payable.MaxLength = 20
            Me.columnAcct_Receivable.MaxLength = 20
            Me.columnAcct_Mgmt_Fee.MaxLength = 20
            Me.columnAcct_Owner_Withdraw.MaxLength = 20
            Me.columnAcct_Retained_Deposits.MaxLength = 20
            Me.columnAcct_SalesTax.MaxLength = 20
            Me.columnAcct_Retained.MaxLength = 20
            Me.columnDateFormat.MaxLength = 50
            Me.columnUpdated_by.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCheckBookRow() As CheckBookRow
            Return CType(Me.NewRow,CheckBookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CheckBookRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CheckBookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CheckBookRowChanged(Me, New CheckBookRowChangeEvent(CType(e.Row,CheckBookRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CheckBookRowChanging(Me, New CheckBookRowChangeEvent(CType(e.Row,CheckBookRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CheckBookRowDeleted(Me, New CheckBookRowChangeEvent(CType(e.Row,CheckBookRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CheckBookRowDeleting(Me, New CheckBookRowChangeEvent(CType(e.Row,CheckBookRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCheckBookRow(ByVal row As CheckBookRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
