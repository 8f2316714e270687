Imports DAO
Imports DAO.DataTypeEnum

''' <summary>
''' Report-data builders of the chart of accounts, the consolidated, cash-flow, twelve-month,
''' potential-income, management-fee, owner and ad hoc reports, and the favorite reports list.
''' </summary>
Partial Public Class frmReports

#Region " Accounts "
    ''' <summary>
    ''' Chart of accounts: each account of the chosen properties with its kind and, as of the
    ''' posting date, its fiscal starting balance, month-to-date and year-to-date activity.
    ''' </summary>
    Public Function BuildCofA(ByVal ReportBase As String) As String
        ' Starts empty and is handed to CreateReportDb along with the table definition; whatever
        ' it holds afterwards is the value the function returns.
        Dim WorkFile As String = ""
        Dim src As DAO.Database = OpenBRIDEVIKDatabase()
        Dim ck As DAO.Recordset = CheckBookRow(src)
        ' The fiscal year's first day bounds the starting-balance and year-to-date figures below.
        Dim dFiscal As Date = ck.Fields("Fiscal_Begin").Value
        Dim db As DAO.Database = CreateReportDb(ReportBase, WorkFile, NewTable("GLAccts", "PropertyName", dbText, 120, "Account", dbText, 20, _
            "Description", dbText, 90, "Level", dbLong, 0, "AcctType", dbText, 20, "Kind", dbText, 20, "Start_Balance", dbCurrency, 0, _
            "MTD_Total", dbCurrency, 0, "YTD_Total", dbCurrency, 0))
        Dim rsOut As DAO.Recordset = db.OpenRecordset("GLAccts")
        ' The two arrays are parallel. Entry i pairs a checkbook column prefix with the type name
        ' written. For example, "Liab" reads Liab_Low and Liab_High and writes "Liability".
        Dim aRanges() As String = {"Assets", "Liab", "Equity", "Income", "Expense"}
        Dim aNames() As String = {"Asset", "Liability", "Equity", "Income", "Expense"}
        ' Each section's key becomes the PropertyName of its rows. Its value is the list of
        ' property ids whose amounts AccountBalances sums together.
        For Each sec In ReportSections(src)
            ' dStart and dStartBF both cover only the fiscal start day and differ only in the
            ' fourth argument; Start_Balance below is their difference.
            Dim dStart As Dictionary(Of String, Decimal) = AccountBalances(src, dFiscal, dFiscal, True, sec.Value)
            Dim dYear As Dictionary(Of String, Decimal) = AccountBalances(src, dFiscal, gPostingDate, False, sec.Value)
            ' Month-to-date runs from the first of the posting date's month through the posting
            ' date.
            Dim dMonth As Dictionary(Of String, Decimal) = AccountBalances(src, StartOfMonth(gPostingDate), gPostingDate, False, sec.Value)
            Dim dStartBF As Dictionary(Of String, Decimal) = AccountBalances(src, dFiscal, dFiscal, False, sec.Value)
            Dim gl As DAO.Recordset = Chart(src, sec.Value)
            Do While Not gl.EOF
                Dim sAcct As String = gl.Fields("Account").Value.ToString.Trim
                rsOut.AddNew()
                rsOut.Fields("PropertyName").Value = sec.Key
                rsOut.Fields("Account").Value = sAcct
                rsOut.Fields("Description").Value = gl.Fields("Description").Value
                rsOut.Fields("Level").Value = gl.Fields("Level").Value
                For i As Integer = 0 To 4
                    ' The loop does not stop at the first match, so an account inside several
                    ' ranges gets the name of the last one. An account in none leaves AcctType at
                    ' the table's default.
                    If InRange(sAcct, ck.Fields(aRanges(i) & "_Low").Value, ck.Fields(aRanges(i) & "_High").Value) Then rsOut.Fields("AcctType").Value = aNames(i)
                Next
                rsOut.Fields("Kind").Value = "Account"
                ' Kind starts as "Account" and each set flag overwrites it in list order. A row
                ' flagged both Total and Net is therefore written as "Net".
                For Each s As String In New String() {"Header", "Subtotal", "Total", "Operating", "Net", "Potential"}
                    If gl.Fields(s).Value = True Then rsOut.Fields("Kind").Value = s
                Next
                ' Balance-forward rows open the year, so the start balance is the BF on the fiscal start.
                rsOut.Fields("Start_Balance").Value = Amt(dStart, sAcct) - Amt(dStartBF, sAcct)
                ' Amt takes the account's amount out of each section-wide dictionary, so every
                ' account of the chart reuses the same four lookups.
                rsOut.Fields("MTD_Total").Value = Amt(dMonth, sAcct)
                rsOut.Fields("YTD_Total").Value = Amt(dYear, sAcct)
                rsOut.Update()
                gl.MoveNext()
            Loop
            gl.Close()
        Next
        ck.Close()
        rsOut.Close()
        db.Close()
        src.Close()
        Return WorkFile
    End Function

    ''' <summary>Consolidated account balance: the balance of UsrAcct1's account on dtEnd in each property of the checkbook.</summary>
    Public Function BuildConsolidated(ByVal ReportBase As String) As String
        Dim WorkFile As String = ""
        Dim src As DAO.Database = OpenBRIDEVIKDatabase()
        Dim ck As DAO.Recordset = CheckBookRow(src)
        Dim dFiscal As Date = ck.Fields("Fiscal_Begin").Value
        ' Only the fiscal start is needed from the checkbook row, so it is closed at once.
        ck.Close()
        ' The one account reported in every property is the one chosen in UsrAcct1.
        Dim sAcct As String = UsrAcct1.Account.ToString.Trim
        Dim db As DAO.Database = CreateReportDb(ReportBase, WorkFile, NewTable("Trans", "Property_Name", dbText, 120, "Account", dbText, 20, _
            "Description", dbText, 90, "Trans_Date", dbDate, 0, "Balance", dbCurrency, 0))
        Dim rsOut As DAO.Recordset = db.OpenRecordset("Trans")
        ' Takes the current group's properties in name order. OpenQuery fills [p0] from the extra
        ' argument.
        Dim rsProp As DAO.Recordset = OpenQuery(src, "Select * from Property where Group_ID = [p0] order by Property_Name", guGroupID.ToString)
        Do While Not rsProp.EOF
            ' A one-element list lets AccountBalances, which takes a list of property ids, compute
            ' this property alone.
            Dim ids As New List(Of Guid)(New Guid() {ToGuid(rsProp.Fields("ID").Value)})
            Dim gl As DAO.Recordset = OpenQuery(src, "Select * from GLAccts where Property_ID = [p0] and Account = [p1]", ids(0).ToString, sAcct)
            ' A property whose chart lacks the account gets no row at all.
            If gl.RecordCount > 0 Then
                rsOut.AddNew()
                rsOut.Fields("Property_Name").Value = rsProp.Fields("Property_Name").Value
                rsOut.Fields("Account").Value = sAcct
                rsOut.Fields("Description").Value = gl.Fields("Description").Value
                ' Only the date part of dtEnd is stored, dropping any time of day.
                rsOut.Fields("Trans_Date").Value = dtEnd.Value.Date
                ' The same fiscal-start-to-date call with True is used for Start_Balance sources
                ' in BuildCofA, here ending on dtEnd for this single property.
                rsOut.Fields("Balance").Value = Amt(AccountBalances(src, dFiscal, dtEnd.Value, True, ids), sAcct)
                rsOut.Update()
            End If
            gl.Close()
            rsProp.MoveNext()
        Loop
        rsProp.Close()
        rsOut.Close()
        db.Close()
        src.Close()
        Return WorkFile
    End Function

    ''' <summary>
    ''' Consolidated account journal: every property's journal rows of one account from StartDate
    ''' to EndDate, after its balance at StartDate. False (nothing to show) without an account.
    ''' </summary>
    Public Function ConsolidatedAccountJournal(ByVal ReportBase As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal Account As Object, ByRef DBase As String) As Boolean
        ' A missing or blank account stops before any database is opened, and DBase is left as it
        ' came in.
        If Account Is Nothing OrElse Account.ToString.Trim = "" Then
            MsgBox("Please select an account.", Title:=ReportName)
            Return False
        End If
        Dim sAcct As String = Account.ToString.Trim
        Dim src As DAO.Database = OpenBRIDEVIKDatabase()
        Dim ck As DAO.Recordset = CheckBookRow(src)
        Dim dFiscal As Date = ck.Fields("Fiscal_Begin").Value
        ck.Close()
        Dim db As DAO.Database = CreateReportDb(ReportBase, DBase, NewTable("Trans", "RecID", dbLong, 0, "Property_Name", dbText, 120, "Account", dbText, 20, _
            "Trans_Date", dbDate, 0, "Source_Cd", dbText, 2, "Description", dbText, 90, "From_To", dbText, 30, "Check_Nbr", dbText, 25, _
            "Debit", dbCurrency, 0, "Credit", dbCurrency, 0, "Balance", dbCurrency, 0))
        Dim rsOut As DAO.Recordset = db.OpenRecordset("Trans")
        Dim rsProp As DAO.Recordset = OpenQuery(src, "Select * from Property where Group_ID = [p0] order by Property_Name", guGroupID.ToString)
        Do While Not rsProp.EOF
            Dim ids As New List(Of Guid)(New Guid() {ToGuid(rsProp.Fields("ID").Value)})
            ' Each property starts its own running balance, so balances never carry from one
            ' property into the next.
            Dim cBal As Decimal = OpeningBalance(src, sAcct, StartDate, dFiscal, ids)
            rsOut.AddNew()
            ' RecID takes the row count at that moment, so numbers rise in insertion order and
            ' keep the beginning row ahead of its property's transactions.
            rsOut.Fields("RecID").Value = rsOut.RecordCount
            rsOut.Fields("Property_Name").Value = rsProp.Fields("Property_Name").Value
            rsOut.Fields("Account").Value = sAcct
            rsOut.Fields("Trans_Date").Value = StartDate.Date
            rsOut.Fields("Description").Value = "Beginning Balance"
            rsOut.Fields("Balance").Value = cBal
            rsOut.Update()
            ' The upper bound is the day after EndDate and is exclusive, so every time on EndDate
            ' counts. An EndDate of 31 March queries Trans_Date < 1 April.
            Dim tr As DAO.Recordset = OpenQuery(src, "Select * from Trans where Property_ID = [p0] and Account = [p1] and Trans_Date >= [p2] and Trans_Date < [p3] order by Trans_Date", _
                ids(0).ToString, sAcct, StartDate.Date, EndDate.Date.AddDays(1))
            Do While Not tr.EOF
                ' Balance-forward rows are left out of both the listing and the running balance.
                If tr.Fields("Source_Cd").Value.ToString <> "BF" Then
                    ' Debits raise the balance and credits lower it. An opening balance of 100
                    ' with a debit of 50 gives 150, and a following credit of 20 gives 130.
                    cBal += Dec(tr.Fields("Debit").Value) - Dec(tr.Fields("Credit").Value)
                    rsOut.AddNew()
                    rsOut.Fields("RecID").Value = rsOut.RecordCount
                    rsOut.Fields("Property_Name").Value = rsProp.Fields("Property_Name").Value
                    For Each s As String In New String() {"Account", "Trans_Date", "Source_Cd", "Description", "From_To", "Check_Nbr", "Debit", "Credit"}
                        rsOut.Fields(s).Value = tr.Fields(s).Value
                    Next
                    rsOut.Fields("Balance").Value = cBal
                    rsOut.Update()
                End If
                tr.MoveNext()
            Loop
            tr.Close()
            rsProp.MoveNext()
        Loop
        rsProp.Close()
        rsOut.Close()
        db.Close()
        src.Close()
        Return True
    End Function

    ''' <summary>
    ''' Cash flow: the cash account's (UsrAcct1) balance on dtStart, each receipt and disbursement
    ''' to dtEnd in the chosen properties, and the ending balance.
    ''' </summary>
    Public Function BuildCashFlow(ByVal ReportBase As String) As String
        Dim WorkFile As String = ""
        Dim src As DAO.Database = OpenBRIDEVIKDatabase()
        Dim ck As DAO.Recordset = CheckBookRow(src)
        Dim dFiscal As Date = ck.Fields("Fiscal_Begin").Value
        ck.Close()
        Dim sAcct As String = UsrAcct1.Account.ToString.Trim
        ' A blank UsrAcct1 falls back to the group's default cash account.
        If sAcct = "" Then sAcct = GetDefaultAccount(guGroupID, AcctType.Cash)
        Dim db As DAO.Database = CreateReportDb(ReportBase, WorkFile, NewTable("Trans", "RecID", dbLong, 0, "PropertyName", dbText, 120, "RecordType", dbText, 2, _
            "Trans_Date", dbDate, 0, "Description", dbText, 90, "From_To", dbText, 30, "Check_Nbr", dbText, 25, "Receipts", dbCurrency, 0, _
            "Disbursements", dbCurrency, 0, "Balance", dbCurrency, 0))
        Dim rsOut As DAO.Recordset = db.OpenRecordset("Trans")
        For Each sec In ReportSections(src)
            ' The opening balance is taken over the section's properties only, as of dtStart.
            Dim cBal As Decimal = OpeningBalance(src, sAcct, dtStart.Value, dFiscal, sec.Value)
            Dim cIn As Decimal = 0, cOut As Decimal = 0
            ' Record type "B" marks the beginning row. With no transaction passed, From_To and
            ' Check_Nbr stay unset and both amounts are zero.
            AddCashLine(rsOut, sec.Key, "B", dtStart.Value.Date, "Beginning Cash Balance", Nothing, 0, 0, cBal)
            ' The query covers the whole group and is rerun for every section. Rows of properties
            ' outside the section are dropped inside the loop.
            Dim tr As DAO.Recordset = OpenQuery(src, "Select * from Trans where Group_ID = [p0] and Account = [p1] and Trans_Date >= [p2] and Trans_Date < [p3] order by Trans_Date", _
                guGroupID.ToString, sAcct, dtStart.Value.Date, dtEnd.Value.Date.AddDays(1))
            Do While Not tr.EOF
                If sec.Value.Contains(ToGuid(tr.Fields("Property_ID").Value)) And tr.Fields("Source_Cd").Value.ToString <> "BF" Then
                    ' Debits to the cash account are counted as receipts and credits as
                    ' disbursements.
                    Dim cDr As Decimal = Dec(tr.Fields("Debit").Value), cCr As Decimal = Dec(tr.Fields("Credit").Value)
                    cBal += cDr - cCr
                    cIn += cDr
                    cOut += cCr
                    AddCashLine(rsOut, sec.Key, "D", tr.Fields("Trans_Date").Value, tr.Fields("Description").Value, tr, cDr, cCr, cBal)
                End If
                tr.MoveNext()
            Loop
            tr.Close()
            ' The ending row ("E") carries the section's totals with the closing balance. For
            ' example, beginning 1,000, receipts 500 and disbursements 300 give 1,200.
            AddCashLine(rsOut, sec.Key, "E", dtEnd.Value.Date, "Ending Cash Balance", Nothing, cIn, cOut, cBal)
        Next
        rsOut.Close()
        db.Close()
        src.Close()
        Return WorkFile
    End Function

    ''' <summary>
    ''' Appends one cash-flow row. When tr is given it must sit on the transaction being written;
    ''' when it is Nothing, From_To and Check_Nbr are left unset.
    ''' </summary>
    Private Sub AddCashLine(ByVal rsOut As DAO.Recordset, ByVal Section As String, ByVal RecordType As String, ByVal TransDate As Date, ByVal Description As Object, _
                            ByVal tr As DAO.Recordset, ByVal Receipts As Decimal, ByVal Disbursements As Decimal, ByVal Balance As Decimal)
        rsOut.AddNew()
        rsOut.Fields("RecID").Value = rsOut.RecordCount
        rsOut.Fields("PropertyName").Value = Section
        rsOut.Fields("RecordType").Value = RecordType
        rsOut.Fields("Trans_Date").Value = TransDate
        rsOut.Fields("Description").Value = Description
        If tr IsNot Nothing Then
            rsOut.Fields("From_To").Value = tr.Fields("From_To").Value
            rsOut.Fields("Check_Nbr").Value = tr.Fields("Check_Nbr").Value
        End If
        rsOut.Fields("Receipts").Value = Receipts
        rsOut.Fields("Disbursements").Value = Disbursements
        rsOut.Fields("Balance").Value = Balance
        rsOut.Update()
    End Sub
#End Region

#Region " Twelve-month and potential income statements "
    ''' <summary>The first month of the twelve: the fiscal year's start (cmbopt3 "Fiscal"), else January, of the posting date's year, the year before ("Previous") or after ("Projected").</summary>
    Private Function TwelveMonthStart() As Date
        ' The scope text's prefix shifts the year: "Previous" gives -1, "Projected" gives +1,
        ' anything else 0.
        Dim nYears As Integer = IIf(cmbopt3.Text.StartsWith("Previous"), -1, IIf(cmbopt3.Text.StartsWith("Projected"), 1, 0))
        ' The fiscal choice shifts the month of FiscalBegin by nYears. Otherwise the year is
        ' January of the posting date's year plus nYears; for example, "Previous" with a posting
        ' date in 2024 gives 1 January 2023.
        If cmbopt3.Text.Contains("Fiscal") Then Return StartOfMonth(FiscalBegin()).AddYears(nYears)
        Return New Date(gPostingDate.Year + nYears, 1, 1)
    End Function

    ''' <summary>
    ''' Rows of a twelve-month table: each account from UsrAcct1 to UsrAcct2 with Month_1 to
    ''' Month_12 (from the first month) and their Total, as Months gives them for an account; a
    ''' subtotal or total row sums the accounts before it, an operating or net row takes the income
    ''' totals less the expenses.
    ''' </summary>
    Private Function BuildTwelveMonths(ByVal ReportBase As String, ByVal Months As Func(Of DAO.Database, DAO.Recordset, List(Of Guid), Decimal())) As String
        Dim WorkFile As String = ""
        Dim src As DAO.Database = OpenBRIDEVIKDatabase()
        ' The spec is a flat run of name, type and size triples, the same form NewTable takes.
        Dim spec As New List(Of Object)(New Object() {"RecID", dbLong, 0, "PropertyName", dbText, 120, "Account", dbText, 20, "Description", dbText, 90, _
            "Level", dbLong, 0, "RecordType", dbText, 2, "Total", dbCurrency, 0})
        For i As Integer = 1 To 12
            spec.AddRange(New Object() {"Month_" & i.ToString, dbCurrency, 0})
        Next
        Dim db As DAO.Database = CreateReportDb(ReportBase, WorkFile, NewTable("Working", spec.ToArray))
        Dim rsOut As DAO.Recordset = db.OpenRecordset("Working")
        ' A blank low bound takes every account. A blank high bound is replaced below by the
        ' account itself as the upper limit.
        Dim sLow As String = UsrAcct1.Account.ToString.Trim, sHigh As String = UsrAcct2.Account.ToString.Trim
        Dim ck As DAO.Recordset = CheckBookRow(src)
        ' The income range decides whether a total row adds to or subtracts from the net figures.
        Dim sIncLow As String = ck.Fields("Income_Low").Value.ToString, sIncHigh As String = ck.Fields("Income_High").Value.ToString
        ck.Close()
        For Each sec In ReportSections(src)
            ' Per month: the accounts since the last subtotal or total, since the last total, and income totals less expense totals.
            Dim cSub(11) As Decimal, cSection(11) As Decimal, cNet(11) As Decimal
            Dim gl As DAO.Recordset = Chart(src, sec.Value)
            Do While Not gl.EOF
                Dim sAcct As String = gl.Fields("Account").Value.ToString.Trim
                If sLow = "" OrElse InRange(sAcct, sLow, IIf(sHigh = "", sAcct, sHigh)) Then
                    ' Months is called for every row in range, including subtotal and total rows,
                    ' whose values are then replaced.
                    Dim values() As Decimal = Months(src, gl, sec.Value)
                    If gl.Fields("Subtotal").Value = True Then
                        ' values keeps the finished array while cSub gets a new one, so the row
                        ' written is not cleared by the reset.
                        values = cSub
                        cSub = New Decimal(11) {}
                    ElseIf gl.Fields("Total").Value = True Then
                        values = cSection
                        For i As Integer = 0 To 11
                            ' A total inside the income range adds to cNet and any other total
                            ' subtracts. Income totals of 5,000 and expense totals of 3,000 in a
                            ' month leave 2,000 there.
                            cNet(i) += IIf(InRange(sAcct, sIncLow, sIncHigh), 1, -1) * values(i)
                        Next
                        ' A total closes both the open subtotal and the section.
                        cSub = New Decimal(11) {}
                        cSection = New Decimal(11) {}
                    ElseIf gl.Fields("Net").Value = True Then
                        ' The net row shows a copy of cNet as it stands.
                        values = cNet.Clone()
                    ElseIf gl.Fields("Operating").Value = True Then
                        ' Operating income, as on the operating statements: income less the expenses before it.
                        For i As Integer = 0 To 11
                            ' This overwrites, in place, the array Months returned for this row.
                            ' For example, cNet of 5,000 with 3,000 of expense accounts since the
                            ' last total gives 2,000.
                            values(i) = cNet(i) - cSection(i)
                        Next
                    ElseIf Not IsCaption(gl) Then
                        For i As Integer = 0 To 11
                            cSub(i) += values(i)
                            cSection(i) += values(i)
                        Next
                    End If
                    rsOut.AddNew()
                    rsOut.Fields("RecID").Value = rsOut.RecordCount
                    rsOut.Fields("PropertyName").Value = sec.Key
                    rsOut.Fields("Account").Value = sAcct
                    rsOut.Fields("Description").Value = gl.Fields("Description").Value
                    rsOut.Fields("Level").Value = gl.Fields("Level").Value
                    ' "H" marks caption rows and "A" every other row, including subtotals and
                    ' totals.
                    rsOut.Fields("RecordType").Value = IIf(IsCaption(gl), "H", "A")
                    For i As Integer = 0 To 11
                        rsOut.Fields("Month_" & (i + 1).ToString).Value = values(i)
                    Next
                    ' The Total column is the plain sum of the twelve months written.
                    Dim cTotal As Decimal = 0
                    For Each c As Decimal In values
                        cTotal += c
                    Next
                    rsOut.Fields("Total").Value = cTotal
                    rsOut.Update()
                End If
                gl.MoveNext()
            Loop
            gl.Close()
        Next
        rsOut.Close()
        db.Close()
        src.Close()
        Return WorkFile
    End Function

    ''' <summary>Twelve-month profit and loss: each account's activity per month, income as credits less debits.</summary>
    Public Function Build12MonPandL(ByVal ReportBase As String) As String
        Dim dFirst As Date = TwelveMonthStart()
        ' This separate connection only reads the income range and is closed before
        ' BuildTwelveMonths opens its own.
        Dim src0 As DAO.Database = OpenBRIDEVIKDatabase()
        Dim ck As DAO.Recordset = CheckBookRow(src0)
        Dim sIncLow As String = ck.Fields("Income_Low").Value.ToString, sIncHigh As String = ck.Fields("Income_High").Value.ToString
        ck.Close()
        src0.Close()
        ' The cache is keyed by month index and the section's joined ids, for example "0|id1,id2".
        ' Each section's month balances are then fetched once rather than once per account.
        Dim months As New Dictionary(Of String, Dictionary(Of String, Decimal))
        Return BuildTwelveMonths(ReportBase, _
            Function(src, gl, ids)
                Dim values(11) As Decimal
                Dim sAcct As String = gl.Fields("Account").Value.ToString.Trim
                ' Caption rows get twelve zeros.
                If IsCaption(gl) Then Return values
                For i As Integer = 0 To 11
                    Dim sKey As String = i.ToString & "|" & String.Join(",", ids)
                    ' Month i runs from its first day to the day before the next month's first.
                    ' With dFirst on 1 January, i = 1 covers 1 February to the end of February.
                    If Not months.ContainsKey(sKey) Then months(sKey) = AccountBalances(src, dFirst.AddMonths(i), dFirst.AddMonths(i + 1).AddDays(-1), False, ids)
                    values(i) = Amt(months(sKey), sAcct)
                    ' Income accounts are negated, so an amount of -1,200 is shown as 1,200.
                    If InRange(sAcct, sIncLow, sIncHigh) Then values(i) = -values(i)
                Next
                Return values
            End Function)
    End Function

    ''' <summary>Ledger budget figures: each account's monthly budget (Budg_Jan ... Budg_Dec; the previous or projected budget for those scopes) from the first month on, summed over the section's properties.</summary>
    Public Function Build12MonBudgeting(ByVal ReportBase As String) As String
        Dim dFirst As Date = TwelveMonthStart()
        ' The scope text is read once here and used by every call of the lambda.
        Dim sScope As String = cmbopt3.Text
        Return BuildTwelveMonths(ReportBase, _
            Function(src, gl, ids)
                Dim values(11) As Decimal
                ' Figures are summed over every property of the section. Each month is requested
                ' with its first day as both bounds.
                For Each id As Guid In ids
                    For i As Integer = 0 To 11
                        Dim d As Date = dFirst.AddMonths(i)
                        ' The previous scope reads GetPreviousTTl's "Budget" total. The others
                        ' read GetBudgetTotal, with its last argument set only for "Projected".
                        If sScope.StartsWith("Previous") Then
                            values(i) += GetPreviousTTl(gl.Fields("Account").Value, d, d, guGroupID, id, "Budget")
                        Else
                            values(i) += GetBudgetTotal(d, d, gl.Fields("Account").Value, guGroupID, id, sScope.StartsWith("Projected"))
                        End If
                    Next
                Next
                Return values
            End Function)
    End Function

    ''' <summary>The two periods of a "X-to-Date & Y-to-Date" choice that end on dtEnd; year-to-date starts on dtStart.</summary>
    Private Function PeriodStart(ByVal Caption As String) As Date
        ' "Month" starts at the first of dtEnd's month and "Quarter" at its quarter's start; any
        ' other caption starts at dtStart. For a dtEnd of 15 May, "Month-to-Date & Year-to-Date"
        ' gives 1 May and dtStart.
        If Caption.StartsWith("Month") Then Return StartOfMonth(dtEnd.Value)
        If Caption.StartsWith("Quarter") Then Return StartOfQuarter(dtEnd.Value)
        Return dtStart.Value
    End Function

    ''' <summary>
    ''' Potential income profit and loss, written to GetTempPath's database: the operating statement
    ''' of the two periods chosen, then each section's potential rent (its units' Potential_Rent for
    ''' each month) and the vacancy loss, potential rent less the rent income posted.
    ''' </summary>
    Public Sub BuildPotential(ByVal ReportBase As String)
        ' The choice is split at "&" and its first and last parts are taken. A caption without "&"
        ' gives the same period twice.
        Dim aCaption() As String = cmbOpt1.Text.Split("&"c)
        Dim c1 As String = aCaption(0).Trim, c2 As String = aCaption(aCaption.Length - 1).Trim
        Dim d1 As Date = PeriodStart(c1), d2 As Date = PeriodStart(c2), dEnd As Date = dtEnd.Value
        ' The default rent account is the one whose posted income the vacancy loss is measured
        ' against.
        Dim sRent As String = GetDefaultAccount(guGroupID, AcctType.Rent)
        BuildStatement(ReportBase, _
            Sub(w, ck, gl, src, op, props, ids)
                ' The operating statement for both periods ending on dEnd is written first, so the
                ' two potential-income rows follow it.
                OperatingContent(w, ck, gl, src, op, props, d1, d2, dEnd, dEnd, c1, "%", c2, "%", False, True, OwnerSql)
                ' cMonthly is the sum of Potential_Rent over every unit of every property in ids.
                Dim cMonthly As Decimal = 0
                For Each id As Guid In ids
                    Dim un As DAO.Recordset = OpenQuery(src, "Select Potential_Rent from Unit where Property_ID = [p0]", id.ToString)
                    Do While Not un.EOF
                        cMonthly += Dec(un.Fields("Potential_Rent").Value)
                        un.MoveNext()
                    Loop
                    un.Close()
                Next
                ' Months are counted inclusively. From 1 January to 31 March, DateDiff gives 2,
                ' plus 1 makes 3, so a monthly 10,000 becomes 30,000.
                Dim cPot1 As Decimal = cMonthly * (DateDiff(DateInterval.Month, d1, dEnd) + 1), cPot2 As Decimal = cMonthly * (DateDiff(DateInterval.Month, d2, dEnd) + 1)
                ' The rent balance is negated so income reads positive. Vacancy loss is potential
                ' less this: 30,000 potential and 27,500 posted rent give 2,500.
                Dim cRent1 As Decimal = -Amt(AccountBalances(src, d1, dEnd, False, ids), sRent), cRent2 As Decimal = -Amt(AccountBalances(src, d2, dEnd, False, ids), sRent)
                ' Only a single property without consolidation is named; otherwise the rows read
                ' "Consolidated Properties".
                Dim sName As String = IIf(ids.Count = 1 And Not ckConsolidate.Checked, PropertyName(src, ids(0)), "Consolidated Properties")
                ' Each entry is description, first-period amount, second-period amount. These fill
                ' Description, Total_1 and Total_2.
                For Each line In New Object()() {New Object() {"Potential Rent", cPot1, cPot2}, New Object() {"Vacancy Loss", cPot1 - cRent1, cPot2 - cRent2}}
                    w.AddNew()
                    w.Fields("RecID").Value = w.RecordCount
                    w.Fields("PropertyName").Value = sName
                    w.Fields("RecordType").Value = "R"
                    w.Fields("Description").Value = line(0)
                    w.Fields("Total_1").Value = line(1)
                    w.Fields("Total_2").Value = line(2)
                    w.Update()
                Next
            End Sub)
    End Sub
#End Region

#Region " Properties and owners "
    ''' <summary>
    ''' Management fee summary from dtStart to dtEnd: each chosen property's income, its fee terms
    ''' and the fees posted to the checkbook's management fee account.
    ''' </summary>
    Public Function BuildFeeSummary(ByVal ReportBase As String) As String
        Dim WorkFile As String = ""
        Dim src As DAO.Database = OpenBRIDEVIKDatabase()
        ' Fees are the balance of the group's default management fee account.
        Dim sFee As String = GetDefaultAccount(guGroupID, AcctType.Management)
        Dim db As DAO.Database = CreateReportDb(ReportBase, WorkFile, NewTable("Property", "Property_Name", dbText, 120, "Mgmt_Name", dbText, 50, _
            "Mgmt_Percent", dbDouble, 0, "Mgmt_Fixed", dbCurrency, 0, "Income", dbCurrency, 0, "Fees", dbCurrency, 0))
        Dim rsOut As DAO.Recordset = db.OpenRecordset("Property")
        For Each sec In ReportSections(src)
            For Each id As Guid In sec.Value
                ' Each property id of each section gets its own row, read from the Property table
                ' by ID.
                Dim rsProp As DAO.Recordset = OpenQuery(src, "Select * from Property where ID = [p0]", id.ToString)
                rsOut.AddNew()
                For Each s As String In New String() {"Property_Name", "Mgmt_Name", "Mgmt_Percent", "Mgmt_Fixed"}
                    rsOut.Fields(s).Value = rsProp.Fields(s).Value
                Next
                rsOut.Fields("Income").Value = GetIncomeTotal(dtStart.Value, dtEnd.Value, guGroupID, id)
                ' The fee account's balance is taken over dtStart to dtEnd for this one property.
                rsOut.Fields("Fees").Value = Amt(AccountBalances(src, dtStart.Value, dtEnd.Value, False, New List(Of Guid)(New Guid() {id})), sFee)
                rsOut.Update()
                rsProp.Close()
            Next
        Next
        rsOut.Close()
        db.Close()
        src.Close()
        Return WorkFile
    End Function

    ''' <summary>
    ''' Refreshes, for the calendar year chosen, each property's profit (Property.Total_Income:
    ''' income less expenses) and each owner's share of its income (Owner_Property.Total_Rent, by
    ''' the owner's percent interest), which the owner profit and 1099 reports read.
    ''' </summary>
    Public Sub UpdatePropertyProfit()
        ' The year comes from the computer's clock, not the posting date. "Previous" takes last
        ' year.
        Dim nYear As Integer = IIf(cmbOpt1.Text.StartsWith("Previous"), Now.Year - 1, Now.Year)
        Dim dFrom As New Date(nYear, 1, 1), dTo As New Date(nYear, 12, 31)
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        ' Every property in the database is refreshed, whatever its group, and each uses its own
        ' Group_ID.
        Dim rsProp As DAO.Recordset = db.OpenRecordset("Select * from Property")
        Do While Not rsProp.EOF
            Dim idGroup As Guid = ToGuid(rsProp.Fields("Group_ID").Value), idProp As Guid = ToGuid(rsProp.Fields("ID").Value)
            Dim cIncome As Decimal = GetIncomeTotal(dFrom, dTo, idGroup, idProp)
            rsProp.Edit()
            ' Total_Income is stored as profit, which is income less expenses, not income alone.
            rsProp.Fields("Total_Income").Value = cIncome - GetExpenseTotal(dFrom, dTo, idGroup, idProp)
            rsProp.Update()
            Dim rsOwn As DAO.Recordset = OpenQuery(db, "Select * from Owner_Property where Property_ID = [p0]", idProp.ToString)
            Do While Not rsOwn.EOF
                rsOwn.Edit()
                ' The owner's share comes from income, not profit. Income of 120,000 at a 25
                ' percent interest gives 30,000.00, rounded to cents with midpoints going to the
                ' even cent.
                rsOwn.Fields("Total_Rent").Value = Math.Round(cIncome * CDec(Dec(rsOwn.Fields("Interest_in_Property").Value)) / 100, 2)
                rsOwn.Update()
                rsOwn.MoveNext()
            Loop
            rsOwn.Close()
            rsProp.MoveNext()
        Loop
        rsProp.Close()
        db.Close()
    End Sub
#End Region

#Region " Ad hoc and favorite reports "
    ''' <summary>
    ''' Ad hoc report: reads the definition file (ReadAdhoc) and writes the rows of its SQL, each
    ''' field cut to its width, as Field1..FieldN and the whole Line; heading, footing and column
    ''' heading come back in Heading, Footing and Columns.
    ''' </summary>
    Public Function BuildAdhoc(ByVal FileName As String, ByRef Heading As String, ByRef Footing As String, ByRef Columns As String) As String
        Dim WorkFile As String = ""
        ' A new clsAdHocReport replaces any earlier one before the file is read.
        guAryReport = New clsAdHocReport
        ' On failure the field list is emptied, so the output table has only the Line column.
        If Not ReadAdhoc(FileName) Or guAryReport.aryFields Is Nothing Then
            MsgBox("The Ad Hoc report '" & FileName & "' could not be read.", Title:="Ad Hoc")
            guAryReport.aryFields = New clsAdHocReport.AdHocField() {}
        End If
        Heading = guAryReport.Header
        Footing = guAryReport.Footer
        Columns = guAryReport.ColumnHeader
        Dim spec As New List(Of Object)(New Object() {"Line", dbMemo, 0})
        For i As Integer = 1 To guAryReport.aryFields.Length
            spec.AddRange(New Object() {"Field" & i.ToString, dbText, 255})
        Next
        ' The report database goes in the Reports folder under the path GetParentPath gives for
        ' the application's directory.
        Dim db As DAO.Database = CreateReportDb(IO.Path.Combine(GetParentPath(My.Application.Info.DirectoryPath), "Reports\"), WorkFile, NewTable("Report", spec.ToArray))
        ' An empty SQL still leaves an empty Report table behind.
        If guAryReport.SQL > "" Then
            Dim src As DAO.Database = OpenBRIDEVIKDatabase()
            Dim rs As DAO.Recordset = src.OpenRecordset(guAryReport.SQL)
            Dim rsOut As DAO.Recordset = db.OpenRecordset("Report")
            Do While Not rs.EOF
                Dim sLine As String = ""
                rsOut.AddNew()
                For i As Integer = 0 To guAryReport.aryFields.Length - 1
                    Dim f As clsAdHocReport.AdHocField = guAryReport.aryFields(i)
                    Dim sValue As String = rs.Fields(f.Name).Value.ToString
                    ' Each field is cut to 255 characters, the size of its text column.
                    rsOut.Fields("Field" & (i + 1).ToString).Value = Strings.Left(sValue, 255)
                    ' Each value is padded with spaces and then cut to the field's width, so
                    ' columns line up. At width 8, "Smith" becomes "Smith   " and "Washington"
                    ' becomes "Washingt".
                    sLine &= Strings.Left(sValue & Space(f.width), f.width)
                Next
                rsOut.Fields("Line").Value = sLine
                rsOut.Update()
                rs.MoveNext()
            Loop
            rsOut.Close()
            rs.Close()
            src.Close()
        End If
        db.Close()
        Return WorkFile
    End Function

    ''' <summary>
    ''' Lists the current checkbook's favorite groups (the Reports table) and shows the reports of
    ''' the group Selected, or of the first group.
    ''' </summary>
    Public Sub LoadFavoriteReports(Optional ByVal Selected As String = "")
        Dim groups As New List(Of String)
        ' Rows are sorted by GroupName and only the first of each name is kept, so the list is the
        ' distinct group names in order.
        For Each r As DataRow In _2008dataDataSet.Reports.Select("Group_ID = '" & guGroupID.ToString & "'", "GroupName")
            If Not groups.Contains(r("GroupName").ToString) Then groups.Add(r("GroupName").ToString)
        Next
        ReportsDataGridView2.Rows.Clear()
        ' Before any group is chosen, the binding source shows only this checkbook's rows with an
        ' empty GroupName.
        ReportsBindingSource.Filter = "Group_ID = '" & guGroupID.ToString & "' and GroupName = ''"
        GroupBox1.Visible = False
        For Each g As String In groups
            ReportsDataGridView2.Rows.Add(g)
        Next
        If groups.Count > 0 Then
            ' IndexOf gives -1 for a name not in the list, including the default "", and Math.Max
            ' turns that into the first row.
            ReportsDataGridView2.CurrentCell = ReportsDataGridView2.Rows(Math.Max(0, groups.IndexOf(Selected))).Cells(0)
            ' The selection handler is called directly so the chosen group's reports are shown.
            ReportsDataGridView2_SelectionChanged(ReportsDataGridView2, EventArgs.Empty)
        End If
    End Sub

    ''' <summary>Opens the favorites panel over the report options.</summary>
    Public Sub selectFavorites()
        ' The list is rebuilt on every opening, so groups added since the last time appear.
        LoadFavoriteReports()
        pnlFavorites.Visible = True
        pnlFavorites.BringToFront()
    End Sub
#End Region

End Class
