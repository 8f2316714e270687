Option Strict Off
Option Explicit On

Namespace _2008dataDataSetTableAdapters
    
    Partial Public Class CheckBookTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Insert(ByVal ID As Global.System.Nullable(Of Global.System.Guid), ByVal CheckBook_Name As String, ByVal Accounting_Method As Global.System.Nullable(Of Integer), ByVal Business As Global.System.Nullable(Of Integer), ByVal Description As String, ByVal Fiscal_Yr_Start_Mo As Global.System.Nullable(Of Short), ByVal Fiscal_Year As Global.System.Nullable(Of Double), ByVal Fiscal_Begin As Global.System.Nullable(Of Date), ByVal Fiscal_End As Global.System.Nullable(Of Date), ByVal PostAfterDate As Global.System.Nullable(Of Date), ByVal ChkBk_Code As String, ByVal Bank_Id As String, ByVal LockBox_Addr_1 As String, ByVal LockBox_Addr_2 As String, ByVal LockBox_Addr_3 As String, ByVal LockBox_Addr_4 As String, ByVal LockBox_Enabled As Boolean, ByVal Bill_Charge_Prompt As String, ByVal Bill_Credit_Prompt As String, ByVal Assets_Low As String, ByVal Assets_High As String, ByVal Liab_Low As String, ByVal Liab_High As String, ByVal Equity_Low As String, ByVal Equity_High As String, ByVal Income_Low As String, ByVal Income_High As String, ByVal Expense_Low As String, ByVal Expense_High As String, ByVal Num_Digits As Global.System.Nullable(Of Integer), ByVal Acct_Dep_Cash As String, ByVal Acct_Cash As String, ByVal Acct_Rent_Income As String, ByVal Acct_Other_Fees As String, ByVal Acct_Prepaid As String, ByVal Acct_Late_Fees As String, ByVal Acct_Last_Mo_Deposit As String, ByVal Acct_Pet_Cln_Deposit As String, ByVal Acct_Security_Deposit As String, ByVal Acct_Curr_Earnings As String, ByVal Acct_Payable As String, ByVal Acct_Receivable As String, ByVal Acct_Mgmt_Fee As String, ByVal Acct_Owner_Withdraw As String, ByVal Acct_Retained_Deposits As String, ByVal Acct_SalesTax As String, ByVal Acct_Retained As String, ByVal Next_Journal_Nbr As Global.System.Nullable(Of Double), ByVal Next_WO_Nbr As Global.System.Nullable(Of Integer), ByVal Next_Dep_Nbr As Global.System.Nullable(Of Integer), ByVal DateFormat As String, ByVal DisplayIndicator As Boolean, ByVal PrintChecks As Boolean, ByVal AutomateCharges As Boolean, ByVal Date_Update As Global.System.Nullable(Of Date), ByVal Updated_by As String) As Integer
            If (ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CheckBook_Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CheckBook_Name,String)
            End If
            If (Accounting_Method.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Accounting_Method,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Business.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Business,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Description,String)
            End If
            If (Fiscal_Yr_Start_Mo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Fiscal_Yr_Start_Mo,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Fiscal_Year.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Fiscal_Year,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Fiscal_Begin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Fiscal_Begin,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Fiscal_End.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Fiscal_End,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (PostAfterDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(PostAfterDate,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (ChkBk_Code Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(ChkBk_Code,String)
            End If
            If (Bank_Id Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Bank_Id,String)
            End If
            If (LockBox_Addr_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(LockBox_Addr_1,String)
            End If
            If (LockBox_Addr_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(LockBox_Addr_2,String)
            End If
            If (LockBox_Addr_3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(LockBox_Addr_3,String)
            End If
            If (LockBox_Addr_4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(LockBox_Addr_4,String)
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(LockBox_Enabled,Boolean)
            If (Bill_Charge_Prompt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Bill_Charge_Prompt,String)
            End If
            If (Bill_Credit_Prompt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Bill_Credit_Prompt,String)
            End If
            If (Assets_Low Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Assets_Low,String)
            End If
            If (Assets_High Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Assets_High,String)
            End If
            If (Liab_Low Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Liab_Low,String)
            End If
            If (Liab_High Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Liab_High,String)
            End If
            If (Equity_Low Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Equity_Low,String)
            End If
            If (Equity_High Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Equity_High,String)
            End If
            If (Income_Low Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Income_Low,String)
            End If
            If (Income_High Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Income_High,String)
            End If
            If (Expense_Low Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Expense_Low,String)
            End If
            If (Expense_High Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Expense_High,String)
            End If
            If (Num_Digits.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Num_Digits,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Acct_Dep_Cash Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Acct_Dep_Cash,String)
            End If
            If (Acct_Cash Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Acct_Cash,String)
            End If
            If (Acct_Rent_Income Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Acct_Rent_Income,String)
            End If
            If (Acct_Other_Fees Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Acct_Other_Fees,String)
            End If
            If (Acct_Prepaid Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Acct_Prepaid,String)
            End If
            If (Acct_Late_Fees Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Acct_Late_Fees,String)
            End If
            If (Acct_Last_Mo_Deposit Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Acct_Last_Mo_Deposit,String)
            End If
            If (Acct_Pet_Cln_Deposit Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Acct_Pet_Cln_Deposit,String)
            End If
            If (Acct_Security_Deposit Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Acct_Security_Deposit,String)
            End If
            If (Acct_Curr_Earnings Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Acct_Curr_Earnings,String)
            End If
            If (Acct_Payable Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Acct_Payable,String)
            End If
            If (Acct_Receivable Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Acct_Receivable,String)
            End If
            If (Acct_Mgmt_Fee Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Acct_Mgmt_Fee,String)
            End If
            If (Acct_Owner_Withdraw Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Acct_Owner_Withdraw,String)
            End If
            If (Acct_Retained_Deposits Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Acct_Retained_Deposits,String)
            End If
            If (Acct_SalesTax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Acct_SalesTax,String)
            End If
            If (Acct_Retained Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Acct_Retained,String)
            End If
            If (Next_Journal_Nbr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Next_Journal_Nbr,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Next_WO_Nbr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Next_WO_Nbr,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Next_Dep_Nbr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Next_Dep_Nbr,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (DateFormat Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(DateFormat,String)
            End If
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(DisplayIndicator,Boolean)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(PrintChecks,Boolean)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(AutomateCharges,Boolean)
            If (Date_Update.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Date_Update,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Updated_by Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Updated_by,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
