Option Strict Off
Option Explicit On

Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CheckBookRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostAfterDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.PostAfterDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostAfterDate' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.PostAfterDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChkBk_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.ChkBk_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChkBk_Code' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.ChkBk_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bank_Id() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Bank_IdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bank_Id' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Bank_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LockBox_Addr_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.LockBox_Addr_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockBox_Addr_1' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.LockBox_Addr_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LockBox_Addr_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.LockBox_Addr_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockBox_Addr_2' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.LockBox_Addr_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LockBox_Addr_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.LockBox_Addr_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockBox_Addr_3' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.LockBox_Addr_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LockBox_Addr_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.LockBox_Addr_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockBox_Addr_4' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.LockBox_Addr_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LockBox_Enabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.LockBox_EnabledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockBox_Enabled' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.LockBox_EnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bill_Charge_Prompt() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Bill_Charge_PromptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bill_Charge_Prompt' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Bill_Charge_PromptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bill_Credit_Prompt() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Bill_Credit_PromptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bill_Credit_Prompt' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Bill_Credit_PromptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Assets_Low() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Assets_LowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Assets_Low' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Assets_LowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Assets_High() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Assets_HighColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Assets_High' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Assets_HighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Liab_Low() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Liab_LowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Liab_Low' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Liab_LowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Liab_High() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Liab_HighColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Liab_High' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Liab_HighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Equity_Low() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Equity_LowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Equity_Low' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Equity_LowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Equity_High() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Equity_HighColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Equity_High' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Equity_HighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Income_Low() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Income_LowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Income_Low' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Income_LowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Income_High() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Income_HighColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Income_High' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Income_HighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expense_Low() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Expense_LowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expense_Low' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Expense_LowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expense_High() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Expense_HighColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expense_High' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Expense_HighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num_Digits() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Num_DigitsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Digits' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Num_DigitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Dep_Cash() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Acct_Dep_CashColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Dep_Cash' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Acct_Dep_CashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Cash() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Acct_CashColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Cash' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Acct_CashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Rent_Income() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Acct_Rent_IncomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Rent_Income' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Acct_Rent_IncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Other_Fees() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Acct_Other_FeesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Other_Fees' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Acct_Other_FeesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Prepaid() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Acct_PrepaidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Prepaid' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Acct_PrepaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Late_Fees() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Acct_Late_FeesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Late_Fees' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Acct_Late_FeesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Last_Mo_Deposit() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Acct_Last_Mo_DepositColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Last_Mo_Deposit' in table 'CheckBook' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Acct_Last_Mo_DepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Pet_Cln_Deposit() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Acct_Pet_Cln_DepositColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Pet_Cln_Deposit' in table 'CheckBook' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Acct_Pet_Cln_DepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Security_Deposit() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Acct_Security_DepositColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Security_Deposit' in table 'CheckBook' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Acct_Security_DepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Curr_Earnings() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Acct_Curr_EarningsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Curr_Earnings' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Acct_Curr_EarningsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Payable() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Acct_PayableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Payable' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Acct_PayableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Receivable() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Acct_ReceivableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Receivable' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Acct_ReceivableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Mgmt_Fee() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Acct_Mgmt_FeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Mgmt_Fee' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Acct_Mgmt_FeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Owner_Withdraw() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Acct_Owner_WithdrawColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Owner_Withdraw' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Acct_Owner_WithdrawColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Retained_Deposits() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Acct_Retained_DepositsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Retained_Deposits' in table 'CheckBook' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Acct_Retained_DepositsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_SalesTax() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Acct_SalesTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_SalesTax' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Acct_SalesTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Retained() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Acct_RetainedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Retained' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Acct_RetainedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Next_Journal_Nbr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Next_Journal_NbrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Next_Journal_Nbr' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Next_Journal_NbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Next_WO_Nbr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Next_WO_NbrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Next_WO_Nbr' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Next_WO_NbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Next_Dep_Nbr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.Next_Dep_NbrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Next_Dep_Nbr' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.Next_Dep_NbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateFormat() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.DateFormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateFormat' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.DateFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayIndicator() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.DisplayIndicatorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayIndicator' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.DisplayIndicatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrintChecks() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCheckBook.PrintChecksColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintChecks' in table 'CheckBook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckBook.PrintChecksColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
