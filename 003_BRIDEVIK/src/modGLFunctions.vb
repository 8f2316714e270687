''' <summary>
''' General-ledger helpers: the checkbook's default accounts, balances and totals from the posted
''' journal (Trans), starting and other journal entries, check numbers, post status and the counts
''' of items waiting to be posted.
''' </summary>
Public Module modGLFunctions

#Region " Types "
    ''' <summary>The checkbook's default accounts (the CheckBook.Acct_* columns).</summary>
    Public Enum AcctType
        Cash = 0
        Rent = 1
        Income = 2
        Late = 3
        LateCharge = 4
        LastMonth = 5
        Cleaning = 6
        Pet = 7
        Security = 8
        SecDep = 9
        CurrentEarnings = 10
        RetEarnings = 11
        Payable = 12
        AcctsPay = 13
        Receivable = 14
        AcctsRec = 15
        Management = 16
        MgtFee = 17
        OwnerWith = 18
        RetainedEarnings = 19
        RetainedDeposits = 20
        SecDepRet = 21
        SalesTax = 22
        Other = 23
        OtherFees = 24
        SecDepCash = 25
        PrePaid = 26
    End Enum

    ''' <summary>TCharge.Type of the items a tenant's ledger posts by hand.</summary>
    Public Enum PostType
        PrepaidCAM = -1
        CAMReimCreditAccrual = 8
        LastMonthDeposit = 13
    End Enum

    ''' <summary>TCharge.Type of the charges a receipt pays.</summary>
    Public Enum RcptType
        rAssess = 3
        rIncidental = 8
        rRent = 9
    End Enum

    ''' <summary>Receipts.PmtType (the order of the payment type list).</summary>
    Public Enum PmtType
        Cash = 0
        Check = 1
        Money_Order = 2
        Credit_Card = 3
        Other = 4
        ACH = 5
    End Enum

    Public Enum PmtMethod
        Cash = PmtType.Cash
        Check = PmtType.Check
    End Enum

    ''' <summary>Checks.Type (the order of the check type list).</summary>
    Public Enum CheckType
        Tenant = 5
    End Enum

    Public Enum PostStatus
        Posted = 1
    End Enum

    ''' <summary>Invoices.Status: 0 open, 1 paid.</summary>
    Public Enum InvoiceStatus
        Paid = 1
    End Enum
#End Region

#Region " Default accounts "
    Private Function DefaultColumn(ByVal Type As AcctType) As String
        Select Case Type
            Case AcctType.Cash : Return "Acct_Cash"
            Case AcctType.Rent, AcctType.Income : Return "Acct_Rent_Income"
            Case AcctType.Late, AcctType.LateCharge : Return "Acct_Late_Fees"
            Case AcctType.LastMonth : Return "Acct_Last_Mo_Deposit"
            Case AcctType.Cleaning, AcctType.Pet : Return "Acct_Pet_Cln_Deposit"
            Case AcctType.Security, AcctType.SecDep : Return "Acct_Security_Deposit"
            Case AcctType.CurrentEarnings, AcctType.RetEarnings : Return "Acct_Curr_Earnings"
            Case AcctType.Payable, AcctType.AcctsPay : Return "Acct_Payable"
            Case AcctType.Receivable, AcctType.AcctsRec : Return "Acct_Receivable"
            Case AcctType.Management, AcctType.MgtFee : Return "Acct_Mgmt_Fee"
            Case AcctType.OwnerWith : Return "Acct_Owner_Withdraw"
            Case AcctType.RetainedEarnings : Return "Acct_Retained"
            Case AcctType.RetainedDeposits, AcctType.SecDepRet : Return "Acct_Retained_Deposits"
            Case AcctType.SalesTax : Return "Acct_SalesTax"
            Case AcctType.Other, AcctType.OtherFees : Return "Acct_Other_Fees"
            Case AcctType.SecDepCash : Return "Acct_Dep_Cash"
            Case Else : Return "Acct_Prepaid"
        End Select
    End Function

    ''' <summary>The checkbook's default account of that kind; "" when it has none.</summary>
    Public Function GetDefaultAccount(ByVal GroupID As Object, ByVal Type As AcctType) As String
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim rs As DAO.Recordset = OpenQuery(db, "Select * from CheckBook where ID = [p0]", ToGuid(GroupID).ToString)
            GetDefaultAccount = ""
            If rs.RecordCount > 0 Then GetDefaultAccount = rs.Fields(DefaultColumn(Type)).Value.ToString.Trim
            rs.Close()
        Finally
            db.Close()
        End Try
    End Function

    ''' <summary>What default role the account plays in the current checkbook; "" for none.</summary>
    Public Function ReturnDefault(ByVal Account As String, ByVal CheckBook As BindingSource, ByVal Accounts As BindingSource) As String
        If CheckBook.Current Is Nothing OrElse Account Is Nothing OrElse Account.Trim = "" Then Return ""
        Dim names() As String = {"Cash", "Rent Income", "Late Fees", "Last Month's Deposit", "Pet/Cleaning Deposit", "Security Deposit", _
            "Current Earnings", "Accounts Payable", "Accounts Receivable", "Management Fee", "Owner Withdrawal", "Retained Earnings", _
            "Retained Deposits", "Sales Tax", "Other Fees", "Deposit Cash", "Prepaid"}
        Dim types() As AcctType = {AcctType.Cash, AcctType.Rent, AcctType.Late, AcctType.LastMonth, AcctType.Cleaning, AcctType.Security, _
            AcctType.CurrentEarnings, AcctType.Payable, AcctType.Receivable, AcctType.Management, AcctType.OwnerWith, AcctType.RetainedEarnings, _
            AcctType.RetainedDeposits, AcctType.SalesTax, AcctType.Other, AcctType.SecDepCash, AcctType.PrePaid}
        For i As Integer = 0 To types.Length - 1
            If CheckBook.Current(DefaultColumn(types(i))).ToString.Trim = Account.Trim Then Return names(i)
        Next
        Return ""
    End Function
#End Region

#Region " Balances "
    ''' <summary>
    ''' Posted journal rows (Trans) of a checkbook, and of one property unless PropertyID is empty,
    ''' dated from StartDate to EndDate inclusive.
    ''' </summary>
    Private Function OpenTrans(ByVal db As DAO.Database, ByVal StartDate As Date, ByVal EndDate As Date, ByVal GroupID As Object, ByVal PropertyID As Object) As DAO.Recordset
        Dim SQL As String = "Select * from Trans where Group_ID = [p0] and Trans_Date >= [p1] and Trans_Date < [p2]"
        If ToGuid(PropertyID) = Guid.Empty Then
            Return OpenQuery(db, SQL, ToGuid(GroupID).ToString, StartDate.Date, EndDate.Date.AddDays(1))
        End If
        Return OpenQuery(db, SQL & " and Property_ID = [p3]", ToGuid(GroupID).ToString, StartDate.Date, EndDate.Date.AddDays(1), ToGuid(PropertyID).ToString)
    End Function

    Private Function Amount(ByVal Value As Object) As Decimal
        If Value Is Nothing OrElse IsDBNull(Value) Then Return 0
        Return CDec(Value)
    End Function

    ''' <summary>
    ''' Debits less credits of an account over the period (PropertyID empty or Nothing: every
    ''' property); credits less debits for the equity and income accounts (the checkbook's ranges),
    ''' as the statements set income beside the income total and the annual close takes equity as
    ''' it stands and reverses the liabilities. IncludeStart takes in the balance-forward entries
    ''' (Source_Cd "BF") that open a fiscal year; without it the period's activity alone is summed.
    ''' The last argument changes nothing: every caller passes False.
    ''' </summary>
    Public Function GetBalance(ByVal StartDate As Date, ByVal EndDate As Date, ByVal IncludeStart As Boolean, ByVal Account As Object, _
                               ByVal GroupID As Object, ByVal PropertyID As Object, ByVal Reserved As Boolean) As Decimal
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim rs As DAO.Recordset = OpenTrans(db, StartDate, EndDate, GroupID, PropertyID)
            Do While Not rs.EOF
                If rs.Fields("Account").Value.ToString.Trim = CStr(Account).Trim And _
                   (IncludeStart Or rs.Fields("Source_Cd").Value.ToString <> "BF") Then
                    GetBalance += Amount(rs.Fields("Debit").Value) - Amount(rs.Fields("Credit").Value)
                End If
                rs.MoveNext()
            Loop
            rs.Close()
            Dim ck As DAO.Recordset = OpenQuery(db, "Select * from CheckBook where ID = [p0]", ToGuid(GroupID).ToString)
            If ck.RecordCount > 0 Then
                For Each sRange As String In New String() {"Equity", "Income"}
                    If CStr(Account).Trim >= ck.Fields(sRange & "_Low").Value.ToString And CStr(Account).Trim <= ck.Fields(sRange & "_High").Value.ToString Then GetBalance = -GetBalance
                Next
            End If
            ck.Close()
        Finally
            db.Close()
        End Try
    End Function

    ''' <summary>Sum over the accounts of a range (CheckBook Low/High columns), credits less debits when bCredit.</summary>
    Private Function GetRangeTotal(ByVal StartDate As Date, ByVal EndDate As Date, ByVal GroupID As Object, ByVal PropertyID As Object, _
                                   ByVal Range As String, ByVal bCredit As Boolean, Optional ByVal Extra() As Long = Nothing) As Decimal
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim ck As DAO.Recordset = OpenQuery(db, "Select * from CheckBook where ID = [p0]", ToGuid(GroupID).ToString)
            If ck.RecordCount = 0 Then ck.Close() : Return 0
            Dim sLow As String = ck.Fields(Range & "_Low").Value.ToString
            Dim sHigh As String = ck.Fields(Range & "_High").Value.ToString
            ck.Close()
            Dim rs As DAO.Recordset = OpenTrans(db, StartDate, EndDate, GroupID, PropertyID)
            Do While Not rs.EOF
                Dim sAcct As String = rs.Fields("Account").Value.ToString.Trim
                If (sAcct >= sLow And sAcct <= sHigh) OrElse (Extra IsNot Nothing AndAlso IsNumeric(sAcct) AndAlso Array.IndexOf(Extra, CLng(sAcct)) >= 0) Then
                    GetRangeTotal += Amount(rs.Fields("Debit").Value) - Amount(rs.Fields("Credit").Value)
                End If
                rs.MoveNext()
            Loop
            rs.Close()
        Finally
            db.Close()
        End Try
        If bCredit Then GetRangeTotal = -GetRangeTotal
    End Function

    ''' <summary>Income of a property over the period (credits less debits of the income accounts).</summary>
    Public Function GetIncomeTotal(ByVal StartDate As Date, ByVal EndDate As Date, ByVal GroupID As Object, ByVal PropertyID As Object) As Decimal
        Return GetRangeTotal(StartDate, EndDate, GroupID, PropertyID, "Income", True)
    End Function

    ''' <summary>Expenses of a property over the period (debits less credits of the expense accounts).</summary>
    Public Function GetExpenseTotal(ByVal StartDate As Date, ByVal EndDate As Date, ByVal GroupID As Object, ByVal PropertyID As Object) As Decimal
        Return GetRangeTotal(StartDate, EndDate, GroupID, PropertyID, "Expense", False)
    End Function

    ''' <summary>The balance of an account when the month of EndDate starts (the month's starting balance).</summary>
    Public Function GetStartTotal(ByVal EndDate As Date, ByVal Account As Object, ByVal GroupID As Object, ByVal PropertyID As Object) As Decimal
        Return GetBalance(New Date(1900, 1, 1), StartOfMonth(EndDate).AddDays(-1), True, Account, GroupID, PropertyID, False)
    End Function

    ''' <summary>
    ''' The management fee a property owes for the month up to PostDate, from its Property row:
    ''' format 0 the fixed fee, 1 to 3 the fixed fee plus the percentage, 4 and up the percentage,
    ''' of the month's income (the income accounts and the other accounts in Accounts). A property
    ''' without a fee adds its name to Errors.
    ''' </summary>
    Public Function GetManagementTotal(ByVal GroupID As Guid, ByVal PropertyID As Guid, ByVal Accounts() As Long, ByVal PostDate As Date, ByRef Errors As String) As Decimal
        Dim iFormat As Integer, dPercent As Double, cFixed As Decimal, sName As String = ""
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim rs As DAO.Recordset = OpenQuery(db, "Select * from Property where ID = [p0]", PropertyID.ToString)
            If rs.RecordCount > 0 Then
                sName = rs.Fields("Property_Name").Value.ToString
                iFormat = CInt(Amount(rs.Fields("mgmt_Format").Value))
                dPercent = CDbl(Amount(rs.Fields("Mgmt_Percent").Value))
                cFixed = Amount(rs.Fields("Mgmt_Fixed").Value)
            End If
            rs.Close()
        Finally
            db.Close()
        End Try
        Dim cTotal As Decimal = 0
        If iFormat < 4 Then cTotal = cFixed
        If iFormat > 0 Then
            cTotal += Math.Round(GetRangeTotal(StartOfMonth(PostDate), PostDate, GroupID, PropertyID, "Income", True, Accounts) * CDec(dPercent) / 100, 2)
        End If
        If cTotal <= 0 Then Errors &= sName & " has no management fee for " & GetMonthName(PostDate) & vbCrLf
        Return cTotal
    End Function
#End Region

#Region " Journal entries "
    ''' <summary>
    ''' Posts one side of a journal entry (Source_Cd "JE") to Trans through the DataSet: the amount
    ''' to the debit side when bDebit, to the credit side otherwise. True when saved.
    ''' </summary>
    Public Function CreateJournalEntry(ByVal Account As String, ByVal Amt As Decimal, ByVal Description As String, ByVal bDebit As Boolean, _
                                       ByVal TransDate As Date, ByVal GroupID As Object, ByVal PropertyID As Object, ByRef ds As _2008dataDataSet) As Boolean
        Try
            Dim r As DataRow = ds.Trans.NewRow
            r("ID") = Guid.NewGuid
            r("Group_id") = ToGuid(GroupID)
            r("Property_Id") = ToGuid(PropertyID)
            r("Unit_Id") = Guid.Empty
            r("Account") = Account
            r("Trans_Date") = TransDate.Date
            r("Source_Cd") = "JE"
            r("Description") = Description
            r("Debit") = IIf(bDebit, Amt, 0)
            r("Credit") = IIf(bDebit, 0, Amt)
            r("Total_Amt") = Amt
            r("Date_Update") = Today
            r("Updated_by") = gUser.Name
            ds.Trans.Rows.Add(r)
            Dim ta As New _2008dataDataSetTableAdapters.TransTableAdapter
            ta.Connection.ConnectionString = DataConnection
            ta.Update(ds.Trans)
            Return True
        Catch ex As Exception
            HandleError(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sets an account's starting balance for the fiscal year that begins on StartDate: replaces the
    ''' account's balance-forward entry (Source_Cd "BF") of that date and stores the amount as the
    ''' account's Fiscal_Start_Balance. The amount is the account's natural balance: debit for
    ''' assets and expenses, credit for liabilities, equity and income (by the checkbook's ranges).
    ''' </summary>
    Public Function CreateStartingJE(ByVal GroupID As Guid, ByVal PropertyID As Guid, ByVal Account As String, ByVal Amt As Decimal, ByVal StartDate As Date) As Boolean
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Return WriteStartingJE(db, GroupID, PropertyID, Account, Amt, StartDate, True)
        Finally
            db.Close()
        End Try
    End Function

    ''' <summary>
    ''' The import's form: writes the starting entry into newdb, dated at the checkbook's Fiscal_Begin
    ''' there; bUpdateAccount also sets Fiscal_Start_Balance (the import sets it itself).
    ''' </summary>
    Public Function CreateStartingJE(ByVal srcdb As DAO.Database, ByVal newdb As DAO.Database, ByVal GroupID As Guid, ByVal PropertyID As Guid, _
                                     ByVal Account As String, ByVal Amt As Decimal, ByVal bUpdateAccount As Boolean) As Boolean
        Dim ck As DAO.Recordset = OpenQuery(newdb, "Select Fiscal_Begin from CheckBook where ID = [p0]", GroupID.ToString)
        If ck.RecordCount = 0 OrElse IsDBNull(ck.Fields("Fiscal_Begin").Value) Then Return False
        Dim dStart As Date = CDate(ck.Fields("Fiscal_Begin").Value)
        ck.Close()
        Return WriteStartingJE(newdb, GroupID, PropertyID, Account, Amt, dStart, bUpdateAccount)
    End Function

    Private Function WriteStartingJE(ByVal db As DAO.Database, ByVal GroupID As Guid, ByVal PropertyID As Guid, ByVal Account As String, _
                                     ByVal Amt As Decimal, ByVal StartDate As Date, ByVal bUpdateAccount As Boolean) As Boolean
        Try
            Account = CStr(Account).Trim
            Dim bCredit As Boolean = False
            Dim ck As DAO.Recordset = OpenQuery(db, "Select * from CheckBook where ID = [p0]", GroupID.ToString)
            If ck.RecordCount > 0 Then
                For Each sRange As String In New String() {"Liab", "Equity", "Income"}
                    If Account >= ck.Fields(sRange & "_Low").Value.ToString And Account <= ck.Fields(sRange & "_High").Value.ToString Then bCredit = True
                Next
            End If
            ck.Close()

            DeleteRows(db, "Select * from Trans where Group_ID = [p0] and Property_ID = [p1] and Account = [p2] and Source_Cd = 'BF' and Trans_Date = [p3]", _
                       GroupID.ToString, PropertyID.ToString, Account, StartDate.Date)
            If Amt <> 0 Then
                Dim rs As DAO.Recordset = db.OpenRecordset("Trans")
                rs.AddNew()
                rs.Fields("ID").Value = "{guid {" & Guid.NewGuid.ToString & "}}"
                rs.Fields("Group_ID").Value = GroupID.ToString
                rs.Fields("Property_ID").Value = PropertyID.ToString
                rs.Fields("Unit_ID").Value = Guid.Empty.ToString
                rs.Fields("Account").Value = Account
                rs.Fields("Trans_Date").Value = StartDate.Date
                rs.Fields("Source_Cd").Value = "BF"
                rs.Fields("Description").Value = "Starting Balance"
                rs.Fields("Debit").Value = IIf(bCredit, 0, Amt)
                rs.Fields("Credit").Value = IIf(bCredit, Amt, 0)
                rs.Fields("Total_Amt").Value = Amt
                rs.Fields("Date_Update").Value = Today
                rs.Fields("Updated_By").Value = gUser.Name
                rs.Update()
                rs.Close()
            End If

            If bUpdateAccount Then
                Dim gl As DAO.Recordset = OpenQuery(db, "Select * from GLAccts where Group_ID = [p0] and Property_ID = [p1] and Account = [p2]", _
                                                    GroupID.ToString, PropertyID.ToString, Account)
                If gl.RecordCount > 0 Then
                    gl.Edit()
                    gl.Fields("Fiscal_Start_Balance").Value = Amt
                    gl.Update()
                End If
                gl.Close()
            End If
            Return True
        Catch ex As Exception
            HandleError(ex)
            Return False
        End Try
    End Function
#End Region

#Region " Checks "
    Private Function OpenMICR(ByVal db As DAO.Database, ByVal GroupID As Object, ByVal CashAccount As Object) As DAO.Recordset
        Return OpenQuery(db, "Select * from MICR where Group_ID = [p0] and Account = [p1]", ToGuid(GroupID).ToString, CStr(CashAccount).Trim)
    End Function

    ''' <summary>The next check number of a cash account (MICR.NextCheckNbr); 1000 for an account without one.</summary>
    Public Function GetNextCheckNumber(ByVal GroupID As Object, ByVal CashAccount As Object) As Long
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim rs As DAO.Recordset = OpenMICR(db, GroupID, CashAccount)
            GetNextCheckNumber = 1000
            If rs.RecordCount > 0 AndAlso Not IsDBNull(rs.Fields("NextCheckNbr").Value) Then GetNextCheckNumber = CLng(rs.Fields("NextCheckNbr").Value)
            rs.Close()
        Finally
            db.Close()
        End Try
    End Function

    ''' <summary>Records that check number LastNumber was used: the next one is LastNumber + 1.</summary>
    Public Sub UpdateCheckNumber(ByVal GroupID As Object, ByVal CashAccount As Object, ByVal LastNumber As Long)
        modUserFields.AddMICR(ToGuid(GroupID), CStr(CashAccount))
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim rs As DAO.Recordset = OpenMICR(db, GroupID, CashAccount)
            If rs.RecordCount > 0 Then
                rs.Edit()
                rs.Fields("NextCheckNbr").Value = LastNumber + 1
                rs.Fields("Date_Update").Value = Today
                rs.Fields("Updated_by").Value = gUser.Name
                rs.Update()
            End If
            rs.Close()
        Finally
            db.Close()
        End Try
    End Sub

    ''' <summary>Sets a check's PostStatus, and its Post_date when one is given.</summary>
    Public Sub SetPostStatus(ByVal CheckID As Object, ByVal Status As Integer, Optional ByVal PostDate As Date = Nothing)
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim rs As DAO.Recordset = OpenQuery(db, "Select * from Checks where ID = [p0]", ToGuid(CheckID).ToString)
            If rs.RecordCount > 0 Then
                rs.Edit()
                rs.Fields("PostStatus").Value = Status
                If PostDate <> Nothing Then rs.Fields("Post_date").Value = PostDate.Date
                rs.Fields("Date_Update").Value = Today
                rs.Fields("Updated_by").Value = gUser.Name
                rs.Update()
            End If
            rs.Close()
        Finally
            db.Close()
        End Try
    End Sub

    ''' <summary>The check stock names by MICR.Check_Style, as the checkbook form lists them.</summary>
    Private ReadOnly CheckStyles As New Dictionary(Of Integer, String) From { _
        {0, "Deluxe 81064"}, {1, "Deluxe 80502 [MICR]"}, {2, "Deluxe 81013"}, {3, "Intuit 085"}, {4, "Intuit 103G or 414"}, _
        {5, "NEBS DCB166 or 9024"}, {6, "NEBS DCT153/154 or 9025"}, {7, "NEBS DLM105/108 or 9039"}, {8, "NEBS 915403"}, _
        {9, "NEBS DLM102"}, {10, "SF 5001"}, {11, "SV 30101B [MICR]"}, {12, "Generic Check On Top [MICR]"}, _
        {13, "Generic Check On Bottom [MICR]"}, {14, "Generic Check On Top"}, {15, "Generic Check On Bottom"}, _
        {16, "Generic Check In Middle"}, {17, "Generic Check In Middle [MICR]"}, {18, "Deluxe 81004"}, {99, "Custom"}}

    ''' <summary>
    ''' A style number gives its check stock name; a stock name gives its style number (0 for a
    ''' name it doesn't know).
    ''' </summary>
    Public Function GetCheckStyle(ByVal Style As Object) As Object
        If IsNumeric(Style) Then
            If CheckStyles.ContainsKey(CInt(Style)) Then Return CheckStyles(CInt(Style))
            Return CheckStyles(0)
        End If
        For Each kv As KeyValuePair(Of Integer, String) In CheckStyles
            If String.Equals(kv.Value, Style.ToString.Trim, StringComparison.OrdinalIgnoreCase) Then Return kv.Key
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Prints the queued checks of a cash account (ChecksCriteria and CheckItemsCriteria select them,
    ''' " checks.ID ='...' or ...") on the layout of its MICR row's Check_Style, from
    ''' Reports\Checks\Check<style>.rpt, or the CustomCheck file for a custom style. A test check
    ''' (bTest) prints the layout with the account's bank details and no check. bPrint sends it to
    ''' the printer; otherwise it is shown. LeftMargin and TopMargin (twips, may be negative) move
    ''' the layout from its own margins.
    ''' </summary>
    Public Sub PrintCheck(ByVal Account As String, ByVal MICR As DataRowView, ByRef Report As CrystalDecisions.CrystalReports.Engine.ReportDocument, _
                          ByVal bPrint As Boolean, ByVal bTest As Boolean, ByVal ChecksCriteria As String, ByVal CheckItemsCriteria As String, _
                          ByVal LeftMargin As Double, ByVal TopMargin As Double)
        Dim iStyle As Integer = CInt(Amount(MICR("Check_Style")))
        Dim sFile As String = IO.Path.Combine(guReportsPath, "Checks\Check" & iStyle & ".rpt")
        If iStyle = 99 Then sFile = MICR("CustomCheck").ToString
        If Not IO.File.Exists(sFile) Then
            MsgBox("The check layout '" & sFile & "' was not found.", MsgBoxStyle.Exclamation, "Print Checks")
            Exit Sub
        End If
        Try
            If Report IsNot Nothing Then Report.Close()
            Report = New CrystalDecisions.CrystalReports.Engine.ReportDocument
            Report.Load(sFile)
            Report.DataSourceConnections(0).SetConnection(gBRIDEVIKDatabase, gBRIDEVIKDatabase, False)
            Dim sMICR As String = "{MICR.Group_ID} = '" & ToGuid(MICR("Group_ID")).ToString & "' and {MICR.Account} = '" & Account.Trim & "'"
            If bTest Or String.IsNullOrEmpty(ChecksCriteria) Then
                Report.DataDefinition.RecordSelectionFormula = sMICR & " and {Checks.ID} = '" & Guid.Empty.ToString & "'"
            Else
                Report.DataDefinition.RecordSelectionFormula = sMICR & " and (" & ChecksCriteria.Replace("checks.ID", "{Checks.ID}") & ")"
                If Report.Subreports.Count > 0 Then
                    Report.Subreports(0).DataDefinition.RecordSelectionFormula = CheckItemsCriteria.Replace("checkitems.Check_ID", "{CheckItems.Check_ID}")
                End If
            End If
            Dim m As CrystalDecisions.Shared.PageMargins = Report.PrintOptions.PageMargins
            m.leftMargin = Max(0, m.leftMargin + CInt(LeftMargin))
            m.topMargin = Max(0, m.topMargin + CInt(TopMargin))
            Report.PrintOptions.ApplyPageMargins(m)
            If bPrint Then
                Report.PrintToPrinter(1, False, 0, 0)
            Else
                frmReportView.CrystalReportViewer1.ReportSource = Report
                frmReportView.Show()
            End If
        Catch ex As Exception
            HandleError(ex)
            MsgBox("Unable to print the checks: " & ex.Message, MsgBoxStyle.Exclamation, "Print Checks")
        End Try
    End Sub
#End Region

#Region " Posting "
    Private Function IsGroup(ByVal r As DataRow, ByVal GroupID As Object) As Boolean
        Return r.RowState <> DataRowState.Deleted AndAlso ToGuid(r("Group_ID")) = ToGuid(GroupID)
    End Function

    Private Function Flag(ByVal Value As Object) As Boolean
        Return Not IsDBNull(Value) AndAlso CBool(Value)
    End Function

    Private Function CountRows(ByVal Table As DataTable, ByVal Postable As Func(Of DataRow, Boolean), ByVal AmountColumn As String, _
                               ByRef TotalAmount As Decimal, ByRef SmallestAmount As Decimal, ByRef LargestAmount As Decimal) As Integer
        TotalAmount = 0 : SmallestAmount = 0 : LargestAmount = 0
        ' The main window's data set doesn't load these tables, so their rows are read here.
        Dim Rows As DataTable = Table.Clone()
        Using da As New OleDb.OleDbDataAdapter("SELECT * FROM [" & Table.TableName & "]", New OleDb.OleDbConnection(DataConnection))
            da.Fill(Rows)
        End Using
        For Each r As DataRow In Rows.Rows
            If r.RowState <> DataRowState.Deleted AndAlso Postable(r) Then
                Dim a As Decimal = Amount(r(AmountColumn))
                If CountRows = 0 OrElse a < SmallestAmount Then SmallestAmount = a
                If CountRows = 0 OrElse a > LargestAmount Then LargestAmount = a
                TotalAmount += a
                CountRows += 1
            End If
        Next
    End Function

    ''' <summary>Receipts of the checkbook not posted yet (PostStatus 0), with their total, smallest and largest amount.</summary>
    Public Function CountPostableReceipts(ByVal GroupID As Object, ByVal ds As _2008dataDataSet, ByRef TotalAmount As Decimal, ByRef SmallestAmount As Decimal, ByRef LargestAmount As Decimal) As Integer
        Return CountRows(ds.Receipts, Function(r) IsGroup(r, GroupID) AndAlso Amount(r("PostStatus")) = 0, "Check_Amt", TotalAmount, SmallestAmount, LargestAmount)
    End Function

    ''' <summary>Payables of the checkbook waiting to be posted (PostStatus 3), templates aside.</summary>
    Public Function CountPostableAccountsPayables(ByVal GroupID As Object, ByVal ds As _2008dataDataSet, ByRef TotalAmount As Decimal, ByRef SmallestAmount As Decimal, ByRef LargestAmount As Decimal) As Integer
        Return CountRows(ds.Checks, Function(r) IsGroup(r, GroupID) AndAlso Amount(r("PostStatus")) = 3 AndAlso Amount(r("Type")) <> 3, "Check_Amt", TotalAmount, SmallestAmount, LargestAmount)
    End Function

    ''' <summary>Checks of the checkbook to post (PostStatus 0, printed when the system prints them), templates aside.</summary>
    Public Function CountPostableDisbursements(ByVal GroupID As Object, ByVal ds As _2008dataDataSet, ByRef TotalAmount As Decimal, ByRef SmallestAmount As Decimal, ByRef LargestAmount As Decimal) As Integer
        Return CountRows(ds.Checks, Function(r) IsGroup(r, GroupID) AndAlso Amount(r("PostStatus")) = 0 AndAlso Amount(r("Type")) <> 3 _
                             AndAlso (Flag(r("Print")) OrElse Not Flag(r("SystemPrint"))), "Check_Amt", TotalAmount, SmallestAmount, LargestAmount)
    End Function

    ''' <summary>Voided or changed checks of the checkbook waiting to be posted (PostStatus 4), templates aside.</summary>
    Public Function CountPostableChangevoid(ByVal GroupID As Object, ByVal ds As _2008dataDataSet, ByRef TotalAmount As Decimal, ByRef SmallestAmount As Decimal, ByRef LargestAmount As Decimal) As Integer
        Return CountRows(ds.Checks, Function(r) IsGroup(r, GroupID) AndAlso Amount(r("PostStatus")) = 4 AndAlso Amount(r("Type")) <> 3, "Check_Amt", TotalAmount, SmallestAmount, LargestAmount)
    End Function

    ''' <summary>Tenant charges and credits of the checkbook not posted yet.</summary>
    Public Function CountPostableCharges(ByVal GroupID As Object, ByVal ds As _2008dataDataSet) As Integer
        Return CountRows(ds.TCharge, Function(r) IsGroup(r, GroupID) AndAlso Amount(r("PostStatus")) = 0, "Charge", 0, 0, 0)
    End Function

    Private Function CountJournal(ByVal GroupID As Object, ByVal ds As _2008dataDataSet, ByVal bRecur As Boolean, ByVal sType As String) As Integer
        Return CountRows(ds.ONjournal, Function(r) IsGroup(r, GroupID) AndAlso Flag(r("Recur")) = bRecur _
                             AndAlso r("JE_Type").ToString.Trim = sType, "Debit", 0, 0, 0)
    End Function

    ''' <summary>One-time journal entries of the checkbook waiting to be posted.</summary>
    Public Function CountPostableJournalEntries(ByVal GroupID As Object, ByVal ds As _2008dataDataSet) As Integer
        Return CountJournal(GroupID, ds, False, "")
    End Function

    ''' <summary>Recurring journal entries of the checkbook.</summary>
    Public Function CountPostableRecurringJE(ByVal GroupID As Object, ByVal ds As _2008dataDataSet) As Integer
        Return CountJournal(GroupID, ds, True, "")
    End Function

    ''' <summary>Miscellaneous disbursements (journal type "MD") of the checkbook waiting to be posted.</summary>
    Public Function CountPostableMD(ByVal GroupID As Object, ByVal ds As _2008dataDataSet) As Integer
        Return CountJournal(GroupID, ds, False, "MD")
    End Function

    ''' <summary>Tenants of the property paying by direct deposit.</summary>
    Public Function CountPostableDirectDeposits(ByVal GroupID As Object, ByVal PropertyID As Object, ByVal ds As _2008dataDataSet) As Integer
        Return CountRows(ds.Tenant, Function(r) IsGroup(r, GroupID) AndAlso ToGuid(r("Property_Id")) = ToGuid(PropertyID) _
                             AndAlso Flag(r("DD_Enabled")), "DD_Amount", 0, 0, 0)
    End Function

    ''' <summary>
    ''' When the current checkbook automates charges, creates the recurring charges of every active
    ''' tenant of its auto-billing properties whose next bill date has come by the posting date and
    ''' who has no rent or CAM charge on that date yet.
    ''' </summary>
    Public Sub CheckforAutoCharge()
        Dim ck As Object = frmMain.CheckBookBindingSource.Current
        If ck Is Nothing OrElse Not Flag(ck("AutomateCharges")) OrElse gBRIDEVIKDatabase = "" Then Exit Sub
        Dim due As New List(Of KeyValuePair(Of Guid, Date))
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim rs As DAO.Recordset = OpenQuery(db, "Select * from Tenant where Group_Id = [p0] and Status = 0 and Date_Next_Due <= [p1]", _
                                                ToGuid(ck("ID")).ToString, gPostingDate.Date)
            Do While Not rs.EOF
                Dim dDue As Date = CDate(rs.Fields("Date_Next_Due").Value).Date
                Dim pr As DAO.Recordset = OpenQuery(db, "Select AutoBill from Property where ID = [p0]", ToGuid(rs.Fields("Property_Id").Value).ToString)
                Dim bAuto As Boolean = pr.RecordCount > 0 AndAlso Flag(pr.Fields("AutoBill").Value)
                pr.Close()
                If bAuto Then
                    Dim tc As DAO.Recordset = OpenQuery(db, "Select * from TCharge where Tenant_ID = [p0] and Post_date = [p1] and (Type = 8 or Type = 9)", _
                                                        ToGuid(rs.Fields("ID").Value).ToString, dDue)
                    If tc.RecordCount = 0 Then due.Add(New KeyValuePair(Of Guid, Date)(ToGuid(rs.Fields("ID").Value), dDue))
                    tc.Close()
                End If
                rs.MoveNext()
            Loop
            rs.Close()
        Catch ex As Exception
            HandleError(ex)
        Finally
            db.Close()
        End Try
        For Each t As KeyValuePair(Of Guid, Date) In due
            CreateRecurringCharges(t.Key, t.Value, False)
        Next
    End Sub
#End Region

End Module
