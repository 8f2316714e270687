Option Strict Off
Option Explicit On

Namespace _2008dataDataSetTableAdapters
    
    Partial Public Class CheckBookTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update( _
                    ByVal ID As Global.System.Nullable(Of Global.System.Guid),  _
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
            If (ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CheckBook_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CheckBook_Name,String)
            End If
            If (Accounting_Method.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Accounting_Method.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Business.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Business.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Description Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Description,String)
            End If
            If (Fiscal_Yr_Start_Mo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Fiscal_Yr_Start_Mo.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Fiscal_Year.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Fiscal_Year.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Fiscal_Begin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Fiscal_Begin.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Fiscal_End.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Fiscal_End.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (PostAfterDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(PostAfterDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (ChkBk_Code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ChkBk_Code,String)
            End If
            If (Bank_Id Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Bank_Id,String)
            End If
            If (LockBox_Addr_1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(LockBox_Addr_1,String)
            End If
            If (LockBox_Addr_2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(LockBox_Addr_2,String)
            End If
            If (LockBox_Addr_3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(LockBox_Addr_3,String)
            End If
            If (LockBox_Addr_4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(LockBox_Addr_4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(LockBox_Enabled,Boolean)
            If (Bill_Charge_Prompt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Bill_Charge_Prompt,String)
            End If
            If (Bill_Credit_Prompt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Bill_Credit_Prompt,String)
            End If
            If (Assets_Low Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Assets_Low,String)
            End If
            If (Assets_High Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Assets_High,String)
            End If
            If (Liab_Low Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Liab_Low,String)
            End If
            If (Liab_High Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Liab_High,String)
            End If
            If (Equity_Low Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Equity_Low,String)
            End If
            If (Equity_High Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Equity_High,String)
            End If
            If (Income_Low Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Income_Low,String)
            End If
            If (Income_High Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Income_High,String)
            End If
            If (Expense_Low Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Expense_Low,String)
            End If
            If (Expense_High Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Expense_High,String)
            End If
            If (Num_Digits.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Num_Digits.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Acct_Dep_Cash Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Acct_Dep_Cash,String)
            End If
            If (Acct_Cash Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Acct_Cash,String)
            End If
            If (Acct_Rent_Income Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Acct_Rent_Income,String)
            End If
            If (Acct_Other_Fees Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Acct_Other_Fees,String)
            End If
            If (Acct_Prepaid Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Acct_Prepaid,String)
            End If
            If (Acct_Late_Fees Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Acct_Late_Fees,String)
            End If
            If (Acct_Last_Mo_Deposit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Acct_Last_Mo_Deposit,String)
            End If
            If (Acct_Pet_Cln_Deposit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Acct_Pet_Cln_Deposit,String)
            End If
            If (Acct_Security_Deposit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Acct_Security_Deposit,String)
            End If
            If (Acct_Curr_Earnings Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Acct_Curr_Earnings,String)
            End If
            If (Acct_Payable Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Acct_Payable,String)
            End If
            If (Acct_Receivable Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Acct_Receivable,String)
            End If
            If (Acct_Mgmt_Fee Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Acct_Mgmt_Fee,String)
            End If
            If (Acct_Owner_Withdraw Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Acct_Owner_Withdraw,String)
            End If
            If (Acct_Retained_Deposits Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Acct_Retained_Deposits,String)
            End If
            If (Acct_SalesTax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Acct_SalesTax,String)
            End If
            If (Acct_Retained Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Acct_Retained,String)
            End If
            If (Next_Journal_Nbr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Next_Journal_Nbr.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Next_WO_Nbr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Next_WO_Nbr.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Next_Dep_Nbr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Next_Dep_Nbr.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (DateFormat Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(DateFormat,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(DisplayIndicator,Boolean)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(PrintChecks,Boolean)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(AutomateCharges,Boolean)
            If (Date_Update.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Date_Update.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Updated_by Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Updated_by,String)
            End If
            If (Original_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_ID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Original_CheckBook_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_CheckBook_Name,String)
            End If
            If (Original_Accounting_Method.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Accounting_Method.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Original_Business.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Business.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_Description Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Description,String)
            End If
            If (Original_Fiscal_Yr_Start_Mo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Fiscal_Yr_Start_Mo.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_Fiscal_Year.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Fiscal_Year.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_Fiscal_Begin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Fiscal_Begin.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_Fiscal_End.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Fiscal_End.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_PostAfterDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_PostAfterDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_ChkBk_Code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_ChkBk_Code,String)
            End If
            If (Original_Bank_Id Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Bank_Id,String)
            End If
            If (Original_LockBox_Addr_1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_LockBox_Addr_1,String)
            End If
            If (Original_LockBox_Addr_2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_LockBox_Addr_2,String)
            End If
            If (Original_LockBox_Addr_3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_LockBox_Addr_3,String)
            End If
            If (Original_LockBox_Addr_4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_LockBox_Addr_4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_LockBox_Enabled,Boolean)
            If (Original_Bill_Charge_Prompt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Bill_Charge_Prompt,String)
            End If
            If (Original_Bill_Credit_Prompt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Bill_Credit_Prompt,String)
            End If
            If (Original_Assets_Low Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_Assets_Low,String)
            End If
            If (Original_Assets_High Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_Assets_High,String)
            End If
            If (Original_Liab_Low Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_Liab_Low,String)
            End If
            If (Original_Liab_High Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_Liab_High,String)
            End If
            If (Original_Equity_Low Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_Equity_Low,String)
            End If
            If (Original_Equity_High Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_Equity_High,String)
            End If
            If (Original_Income_Low Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_Income_Low,String)
            End If
            If (Original_Income_High Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_Income_High,String)
            End If
            If (Original_Expense_Low Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_Expense_Low,String)
            End If
            If (Original_Expense_High Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_Expense_High,String)
            End If
            If (Original_Num_Digits.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_Num_Digits.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_Acct_Cash Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_Acct_Cash,String)
            End If
            If (Original_Acct_Rent_Income Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Acct_Rent_Income,String)
            End If
            If (Original_Acct_Other_Fees Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Acct_Other_Fees,String)
            End If
            If (Original_Acct_Prepaid Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Acct_Prepaid,String)
            End If
            If (Original_Acct_Late_Fees Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_Acct_Late_Fees,String)
            End If
            If (Original_Acct_Last_Mo_Deposit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Acct_Last_Mo_Deposit,String)
            End If
            If (Original_Acct_Pet_Cln_Deposit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_Acct_Pet_Cln_Deposit,String)
            End If
            If (Original_Acct_Security_Deposit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Acct_Security_Deposit,String)
            End If
            If (Original_Acct_Curr_Earnings Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Acct_Curr_Earnings,String)
            End If
            If (Original_Acct_Payable Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_Acct_Payable,String)
            End If
            If (Original_Acct_Receivable Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_Acct_Receivable,String)
            End If
            If (Original_Acct_Mgmt_Fee Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Acct_Mgmt_Fee,String)
            End If
            If (Original_Acct_Owner_Withdraw Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_Acct_Owner_Withdraw,String)
            End If
            If (Original_Acct_Retained_Deposits Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_Acct_Retained_Deposits,String)
            End If
            If (Original_Acct_SalesTax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_Acct_SalesTax,String)
            End If
            If (Original_Acct_Retained Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_Acct_Retained,String)
            End If
            If (Original_Next_Journal_Nbr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_Next_Journal_Nbr.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_Next_WO_Nbr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_Next_WO_Nbr.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_Next_Dep_Nbr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_Next_Dep_Nbr.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_DateFormat Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_DateFormat,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_DisplayIndicator,Boolean)
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_PrintChecks,Boolean)
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_AutomateCharges,Boolean)
            If (Original_Date_Update.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_Date_Update.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_Updated_by Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_Updated_by,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
