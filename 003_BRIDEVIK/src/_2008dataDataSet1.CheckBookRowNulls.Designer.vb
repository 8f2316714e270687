Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CheckBookRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutomateCharges() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.AutomateChargesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutomateCharges' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.AutomateChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Update() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Date_UpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Update' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Date_UpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated_by' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MICRRow() As MICRRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MICRCheckBook")),MICRRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MICRCheckBook"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckBook_NameNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.CheckBook_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheckBook_NameNull()
            Me(Me.tableCheckBook.CheckBook_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccounting_MethodNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Accounting_MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccounting_MethodNull()
            Me(Me.tableCheckBook.Accounting_MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.BusinessColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessNull()
            Me(Me.tableCheckBook.BusinessColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableCheckBook.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiscal_Yr_Start_MoNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Fiscal_Yr_Start_MoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiscal_Yr_Start_MoNull()
            Me(Me.tableCheckBook.Fiscal_Yr_Start_MoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiscal_YearNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Fiscal_YearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiscal_YearNull()
            Me(Me.tableCheckBook.Fiscal_YearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiscal_BeginNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Fiscal_BeginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiscal_BeginNull()
            Me(Me.tableCheckBook.Fiscal_BeginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiscal_EndNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Fiscal_EndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiscal_EndNull()
            Me(Me.tableCheckBook.Fiscal_EndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostAfterDateNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.PostAfterDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostAfterDateNull()
            Me(Me.tableCheckBook.PostAfterDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChkBk_CodeNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.ChkBk_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChkBk_CodeNull()
            Me(Me.tableCheckBook.ChkBk_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBank_IdNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Bank_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBank_IdNull()
            Me(Me.tableCheckBook.Bank_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLockBox_Addr_1Null() As Boolean
            Return Me.IsNull(Me.tableCheckBook.LockBox_Addr_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLockBox_Addr_1Null()
            Me(Me.tableCheckBook.LockBox_Addr_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLockBox_Addr_2Null() As Boolean
            Return Me.IsNull(Me.tableCheckBook.LockBox_Addr_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLockBox_Addr_2Null()
            Me(Me.tableCheckBook.LockBox_Addr_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLockBox_Addr_3Null() As Boolean
            Return Me.IsNull(Me.tableCheckBook.LockBox_Addr_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLockBox_Addr_3Null()
            Me(Me.tableCheckBook.LockBox_Addr_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLockBox_Addr_4Null() As Boolean
            Return Me.IsNull(Me.tableCheckBook.LockBox_Addr_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLockBox_Addr_4Null()
            Me(Me.tableCheckBook.LockBox_Addr_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLockBox_EnabledNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.LockBox_EnabledColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLockBox_EnabledNull()
            Me(Me.tableCheckBook.LockBox_EnabledColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBill_Charge_PromptNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Bill_Charge_PromptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBill_Charge_PromptNull()
            Me(Me.tableCheckBook.Bill_Charge_PromptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBill_Credit_PromptNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Bill_Credit_PromptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBill_Credit_PromptNull()
            Me(Me.tableCheckBook.Bill_Credit_PromptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssets_LowNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Assets_LowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssets_LowNull()
            Me(Me.tableCheckBook.Assets_LowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssets_HighNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Assets_HighColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssets_HighNull()
            Me(Me.tableCheckBook.Assets_HighColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLiab_LowNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Liab_LowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLiab_LowNull()
            Me(Me.tableCheckBook.Liab_LowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLiab_HighNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Liab_HighColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLiab_HighNull()
            Me(Me.tableCheckBook.Liab_HighColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEquity_LowNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Equity_LowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEquity_LowNull()
            Me(Me.tableCheckBook.Equity_LowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEquity_HighNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Equity_HighColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEquity_HighNull()
            Me(Me.tableCheckBook.Equity_HighColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncome_LowNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Income_LowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncome_LowNull()
            Me(Me.tableCheckBook.Income_LowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncome_HighNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Income_HighColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncome_HighNull()
            Me(Me.tableCheckBook.Income_HighColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpense_LowNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Expense_LowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpense_LowNull()
            Me(Me.tableCheckBook.Expense_LowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpense_HighNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Expense_HighColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpense_HighNull()
            Me(Me.tableCheckBook.Expense_HighColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum_DigitsNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Num_DigitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum_DigitsNull()
            Me(Me.tableCheckBook.Num_DigitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_Dep_CashNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Acct_Dep_CashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_Dep_CashNull()
            Me(Me.tableCheckBook.Acct_Dep_CashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_CashNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Acct_CashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_CashNull()
            Me(Me.tableCheckBook.Acct_CashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_Rent_IncomeNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Acct_Rent_IncomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_Rent_IncomeNull()
            Me(Me.tableCheckBook.Acct_Rent_IncomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_Other_FeesNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Acct_Other_FeesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_Other_FeesNull()
            Me(Me.tableCheckBook.Acct_Other_FeesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_PrepaidNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Acct_PrepaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_PrepaidNull()
            Me(Me.tableCheckBook.Acct_PrepaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_Late_FeesNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Acct_Late_FeesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_Late_FeesNull()
            Me(Me.tableCheckBook.Acct_Late_FeesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_Last_Mo_DepositNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Acct_Last_Mo_DepositColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_Last_Mo_DepositNull()
            Me(Me.tableCheckBook.Acct_Last_Mo_DepositColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_Pet_Cln_DepositNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Acct_Pet_Cln_DepositColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_Pet_Cln_DepositNull()
            Me(Me.tableCheckBook.Acct_Pet_Cln_DepositColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_Security_DepositNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Acct_Security_DepositColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_Security_DepositNull()
            Me(Me.tableCheckBook.Acct_Security_DepositColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_Curr_EarningsNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Acct_Curr_EarningsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_Curr_EarningsNull()
            Me(Me.tableCheckBook.Acct_Curr_EarningsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_PayableNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Acct_PayableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_PayableNull()
            Me(Me.tableCheckBook.Acct_PayableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_ReceivableNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Acct_ReceivableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_ReceivableNull()
            Me(Me.tableCheckBook.Acct_ReceivableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_Mgmt_FeeNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Acct_Mgmt_FeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_Mgmt_FeeNull()
            Me(Me.tableCheckBook.Acct_Mgmt_FeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_Owner_WithdrawNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Acct_Owner_WithdrawColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_Owner_WithdrawNull()
            Me(Me.tableCheckBook.Acct_Owner_WithdrawColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_Retained_DepositsNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Acct_Retained_DepositsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_Retained_DepositsNull()
            Me(Me.tableCheckBook.Acct_Retained_DepositsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_SalesTaxNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Acct_SalesTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_SalesTaxNull()
            Me(Me.tableCheckBook.Acct_SalesTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcct_RetainedNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Acct_RetainedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcct_RetainedNull()
            Me(Me.tableCheckBook.Acct_RetainedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNext_Journal_NbrNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Next_Journal_NbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNext_Journal_NbrNull()
            Me(Me.tableCheckBook.Next_Journal_NbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNext_WO_NbrNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Next_WO_NbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNext_WO_NbrNull()
            Me(Me.tableCheckBook.Next_WO_NbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNext_Dep_NbrNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Next_Dep_NbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNext_Dep_NbrNull()
            Me(Me.tableCheckBook.Next_Dep_NbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateFormatNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.DateFormatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateFormatNull()
            Me(Me.tableCheckBook.DateFormatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisplayIndicatorNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.DisplayIndicatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisplayIndicatorNull()
            Me(Me.tableCheckBook.DisplayIndicatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrintChecksNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.PrintChecksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrintChecksNull()
            Me(Me.tableCheckBook.PrintChecksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutomateChargesNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.AutomateChargesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutomateChargesNull()
            Me(Me.tableCheckBook.AutomateChargesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate_UpdateNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Date_UpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate_UpdateNull()
            Me(Me.tableCheckBook.Date_UpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUpdated_byNull() As Boolean
            Return Me.IsNull(Me.tableCheckBook.Updated_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUpdated_byNull()
            Me(Me.tableCheckBook.Updated_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPropertyRows() As PropertyRow()
            If (Me.Table.ChildRelations("FK_CheckBook_Property") Is Nothing) Then
                Return New PropertyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_CheckBook_Property")),PropertyRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetGLAcctsRows() As GLAcctsRow()
            If (Me.Table.ChildRelations("FK_CheckBook_GLAccts") Is Nothing) Then
                Return New GLAcctsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_CheckBook_GLAccts")),GLAcctsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMICRRows() As MICRRow()
            If (Me.Table.ChildRelations("FK_CheckBook_MICR") Is Nothing) Then
                Return New MICRRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_CheckBook_MICR")),MICRRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetReceiptsRows() As ReceiptsRow()
            If (Me.Table.ChildRelations("FK_Checkbook_Receipts") Is Nothing) Then
                Return New ReceiptsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Checkbook_Receipts")),ReceiptsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetChecksRows() As ChecksRow()
            If (Me.Table.ChildRelations("FK_CheckBook_Checks") Is Nothing) Then
                Return New ChecksRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_CheckBook_Checks")),ChecksRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CheckItemsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCheckItems = CType(Me.Table,CheckItemsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableCheckItems.IDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableCheckItems.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCheckItems.Group_IDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group_ID' in table 'CheckItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckItems.Group_IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
