Option Strict Off
Option Explicit On

Namespace _2008dataDataSetTableAdapters
    
    Partial Public Class CheckBookTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal CheckBook_Name As String,  _
                    ByVal Accounting_Method As Global.System.Nullable(Of Integer),  _
                    ByVal Business As Global.System.Nullable(Of Integer),  _
                    ByVal Description As String,  _
                    ByVal Fiscal_Yr_Start_Mo As Global.System.Nullable(Of Short),  _
                    ByVal Fiscal_Year As Global.System.Nullable(Of Double),  _
                    ByVal Fiscal_Begin As Global.System.Nullable(Of Date),  _
                    ByVal Fiscal_End As Global.System.Nullable(Of Date),  _
                    ByVal PostAfterDate As Global.System.Nullable(Of Date),  _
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
                    ByVal Num_Digits As Global.System.Nullable(Of Integer),  _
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
                    ByVal Next_Journal_Nbr As Global.System.Nullable(Of Double),  _
                    ByVal Next_WO_Nbr As Global.System.Nullable(Of Integer),  _
                    ByVal Next_Dep_Nbr As Global.System.Nullable(Of Integer),  _
                    ByVal DateFormat As String,  _
                    ByVal DisplayIndicator As Boolean,  _
                    ByVal PrintChecks As Boolean,  _
                    ByVal AutomateCharges As Boolean,  _
                    ByVal Date_Update As Global.System.Nullable(Of Date),  _
                    ByVal Updated_by As String,  _
                    ByVal Original_ID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Original_CheckBook_Name As String,  _
                    ByVal Original_Accounting_Method As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Business As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Description As String,  _
                    ByVal Original_Fiscal_Yr_Start_Mo As Global.System.Nullable(Of Short),  _
                    ByVal Original_Fiscal_Year As Global.System.Nullable(Of Double),  _
                    ByVal Original_Fiscal_Begin As Global.System.Nullable(Of Date),  _
                    ByVal Original_Fiscal_End As Global.System.Nullable(Of Date),  _
                    ByVal Original_PostAfterDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_ChkBk_Code As String,  _
                    ByVal Original_Bank_Id As String,  _
                    ByVal Original_LockBox_Addr_1 As String,  _
                    ByVal Original_LockBox_Addr_2 As String,  _
                    ByVal Original_LockBox_Addr_3 As String,  _
                    ByVal Original_LockBox_Addr_4 As String,  _
                    ByVal Original_LockBox_Enabled As Boolean,  _
                    ByVal Original_Bill_Charge_Prompt As String,  _
                    ByVal Original_Bill_Credit_Prompt As String,  _
                    ByVal Original_Assets_Low As String,  _
                    ByVal Original_Assets_High As String,  _
                    ByVal Original_Liab_Low As String,  _
                    ByVal Original_Liab_High As String,  _
                    ByVal Original_Equity_Low As String,  _
                    ByVal Original_Equity_High As String,  _
                    ByVal Original_Income_Low As String,  _
                    ByVal Original_Income_High As String,  _
                    ByVal Original_Expense_Low As String,  _
                    ByVal Original_Expense_High As String,  _
                    ByVal Original_Num_Digits As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Acct_Cash As String,  _
                    ByVal Original_Acct_Rent_Income As String,  _
                    ByVal Original_Acct_Other_Fees As String,  _
                    ByVal Original_Acct_Prepaid As String,  _
                    ByVal Original_Acct_Late_Fees As String,  _
                    ByVal Original_Acct_Last_Mo_Deposit As String,  _
                    ByVal Original_Acct_Pet_Cln_Deposit As String,  _
                    ByVal Original_Acct_Security_Deposit As String,  _
                    ByVal Original_Acct_Curr_Earnings As String,  _
                    ByVal Original_Acct_Payable As String,  _
                    ByVal Original_Acct_Receivable As String,  _
                    ByVal Original_Acct_Mgmt_Fee As String,  _
                    ByVal Original_Acct_Owner_Withdraw As String,  _
                    ByVal Original_Acct_Retained_Deposits As String,  _
                    ByVal Original_Acct_SalesTax As String,  _
                    ByVal Original_Acct_Retained As String,  _
                    ByVal Original_Next_Journal_Nbr As Global.System.Nullable(Of Double),  _
                    ByVal Original_Next_WO_Nbr As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Next_Dep_Nbr As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DateFormat As String,  _
                    ByVal Original_DisplayIndicator As Boolean,  _
                    ByVal Original_PrintChecks As Boolean,  _
                    ByVal Original_AutomateCharges As Boolean,  _
                    ByVal Original_Date_Update As Global.System.Nullable(Of Date),  _
                    ByVal Original_Updated_by As String) As Integer
            Return Me.Update(Original_ID, CheckBook_Name, Accounting_Method, Business, Description, Fiscal_Yr_Start_Mo, Fiscal_Year, Fiscal_Begin, Fiscal_End, PostAfterDate, ChkBk_Code, Bank_Id, LockBox_Addr_1, LockBox_Addr_2, LockBox_Addr_3, LockBox_Addr_4, LockBox_Enabled, Bill_Charge_Prompt, Bill_Credit_Prompt, Assets_Low, Assets_High, Liab_Low, Liab_High, Equity_Low, Equity_High, Income_Low, Income_High, Expense_Low, Expense_High, Num_Digits, Acct_Dep_Cash, Acct_Cash, Acct_Rent_Income, Acct_Other_Fees, Acct_Prepaid, Acct_Late_Fees, Acct_Last_Mo_Deposit, Acct_Pet_Cln_Deposit, Acct_Security_Deposit, Acct_Curr_Earnings, Acct_Payable, Acct_Receivable, Acct_Mgmt_Fee, Acct_Owner_Withdraw, Acct_Retained_Deposits, Acct_SalesTax, Acct_Retained, Next_Journal_Nbr, Next_WO_Nbr, Next_Dep_Nbr, DateFormat, DisplayIndicator, PrintChecks, AutomateCharges, Date_Update, Updated_by, Original_ID, Original_CheckBook_Name, Original_Accounting_Method, Original_Business, Original_Description, Original_Fiscal_Yr_Start_Mo, Original_Fiscal_Year, Original_Fiscal_Begin, Original_Fiscal_End, Original_PostAfterDate, Original_ChkBk_Code, Original_Bank_Id, Original_LockBox_Addr_1, Original_LockBox_Addr_2, Original_LockBox_Addr_3, Original_LockBox_Addr_4, Original_LockBox_Enabled, Original_Bill_Charge_Prompt, Original_Bill_Credit_Prompt, Original_Assets_Low, Original_Assets_High, Original_Liab_Low, Original_Liab_High, Original_Equity_Low, Original_Equity_High, Original_Income_Low, Original_Income_High, Original_Expense_Low, Original_Expense_High, Original_Num_Digits, Original_Acct_Cash, Original_Acct_Rent_Income, Original_Acct_Other_Fees, Original_Acct_Prepaid, Original_Acct_Late_Fees, Original_Acct_Last_Mo_Deposit, Original_Acct_Pet_Cln_Deposit, Original_Acct_Security_Deposit, Original_Acct_Curr_Earnings, Original_Acct_Payable, Original_Acct_Receivable, Original_Acct_Mgmt_Fee, Original_Acct_Owner_Withdraw, Original_Acct_Retained_Deposits, Original_Acct_SalesTax, Original_Acct_Retained, Original_Next_Journal_Nbr, Original_Next_WO_Nbr, Original_Next_Dep_Nbr, Original_DateFormat, Original_DisplayIndicator, Original_PrintChecks, Original_AutomateCharges, Original_Date_Update, Original_Updated_by)
        End Function
        
    End Class
    
End Namespace
