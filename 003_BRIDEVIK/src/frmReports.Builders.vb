Imports DAO
Imports DAO.DataTypeEnum

''' <summary>
''' The report-data builders that PreviewReport calls: each writes, from the current database, the
''' temporary report database (Reports\Temp\Temp.mdb) that the report then reads, and returns its
''' path. The helpers and the ledger and statement builders are here; the receivables, tenant and
''' vendor ones in frmReports.Builders2.vb, the others in frmReports.Builders3.vb.
''' </summary>
Partial Public Class frmReports

#Region " Properties set by DisplayReports "
    ''' <summary>
    ''' Write-only, like PropSelect and Consolidated below: callers can set the backing field
    ''' through it but cannot read it back through the property.
    ''' </summary>
    Public WriteOnly Property Sql() As String
        Set(ByVal value As String)
            oSql = value
        End Set
    End Property

    Public WriteOnly Property PropSelect() As Integer
        Set(ByVal value As Integer)
            iPropIndex = value
        End Set
    End Property

    Public WriteOnly Property Consolidated() As Boolean
        Set(ByVal value As Boolean)
            bCons = value
        End Set
    End Property
#End Region

#Region " Helpers "
    ''' <summary>The report database's path, Temp\Temp.mdb under ReportBase; an earlier one is deleted.</summary>
    Public Function GetTempPath(ByVal ReportBase As String) As String
        Dim sFolder As String = IO.Path.Combine(ReportBase, "Temp")
        ' Creates the Temp folder when it is missing, so that CreateDatabase has a folder to write
        ' into.
        If Not IO.Directory.Exists(sFolder) Then IO.Directory.CreateDirectory(sFolder)
        GetTempPath = IO.Path.Combine(sFolder, "Temp.mdb")
        ' DAO's CreateDatabase fails when the file already exists, so the previous report database
        ' is deleted first and each build starts from an empty file.
        If IO.File.Exists(GetTempPath) Then IO.File.Delete(GetTempPath)
    End Function

    ''' <summary>A table definition from (name, type, size) triples.</summary>
    Private Function NewTable(ByVal Name As String, ByVal ParamArray Spec() As Object) As DAO.TableDef
        NewTable = New DAO.TableDef
        NewTable.Name = Name
        ' Walks the ParamArray in steps of three. For example ("A", dbText, 20, "B", dbLong, 0)
        ' gives i = 0 and i = 3, which adds two fields. A Spec whose length is not a multiple of
        ' three would index past its end.
        For i As Integer = 0 To Spec.Length - 1 Step 3
            AddDAOField(NewTable, Spec(i), Spec(i + 1), Spec(i + 2))
        Next
    End Function

    ''' <summary>Creates the report database with the tables given and opens it.</summary>
    Private Function CreateReportDb(ByVal ReportBase As String, ByRef WorkFile As String, ByVal ParamArray Tables() As DAO.TableDef) As DAO.Database
        WorkFile = GetTempPath(ReportBase)
        Dim dbe As New DAO.DBEngine
        ' The locale string is DAO's general sort order (dbLangGeneral). The False option sets no
        ' version or encryption flag.
        Dim db As DAO.Database = dbe.CreateDatabase(WorkFile, ";LANGID=0x0409;CP=1252;COUNTRY=0", False)
        For Each td As DAO.TableDef In Tables
            db.TableDefs.Append(td)
        Next
        db.Close()
        ' Returns a new handle opened on the finished file, from the same engine. The caller owns
        ' it and must close it.
        Return dbe.OpenDatabase(WorkFile)
    End Function

    Private Shared Function Dec(ByVal Value As Object) As Decimal
        ' Nothing, DBNull and empty text all count as 0, so a blank Debit or Credit adds nothing.
        ' Other non-numeric text makes CDec throw.
        If Value Is Nothing OrElse IsDBNull(Value) OrElse Value.ToString = "" Then Return 0
        Return CDec(Value)
    End Function

    Private Shared Function Amt(ByVal d As Dictionary(Of String, Decimal), ByVal Account As String) As Decimal
        ' An account with no postings reads as 0, so callers never need to check for the key
        ' themselves.
        If d.ContainsKey(Account) Then Return d(Account)
        Return 0
    End Function

    ''' <summary>True when the account lies in Low..High, compared as numbers when all three are numbers.</summary>
    Private Shared Function InRange(ByVal Account As String, ByVal Low As Object, ByVal High As Object) As Boolean
        Dim sLow As String = Low.ToString.Trim, sHigh As String = High.ToString.Trim
        ' Numbers and text order accounts differently. For example "1500" lies in "200".."2000" as
        ' numbers, but as text "1500" sorts before "200" and would fail. When any of the three is
        ' not numeric, the case-insensitive text comparison below decides.
        If IsNumeric(Account) And IsNumeric(sLow) And IsNumeric(sHigh) Then Return Val(Account) >= Val(sLow) And Val(Account) <= Val(sHigh)
        Return String.Compare(Account, sLow, True) >= 0 And String.Compare(Account, sHigh, True) <= 0
    End Function

    ''' <summary>
    ''' Debits less credits per account of the checkbook's journal (Trans) from StartDate to EndDate
    ''' inclusive, for the properties given; balance-forward rows (Source_Cd "BF") only with IncludeStart.
    ''' </summary>
    Private Function AccountBalances(ByVal db As DAO.Database, ByVal StartDate As Date, ByVal EndDate As Date, ByVal IncludeStart As Boolean, ByVal Props As List(Of Guid)) As Dictionary(Of String, Decimal)
        ' The keys ignore case, so "a100" and "A100" accumulate into one balance.
        Dim d As New Dictionary(Of String, Decimal)(StringComparer.OrdinalIgnoreCase)
        ' The range is half-open up to the day after EndDate, so postings carrying a time on the
        ' end date are still included. For example, an end on the 31st takes rows before 00:00 on
        ' the 1st. The property filter is applied row by row below, not in the SQL.
        Dim rs As DAO.Recordset = OpenQuery(db, "Select * from Trans where Group_ID = [p0] and Trans_Date >= [p1] and Trans_Date < [p2]", guGroupID.ToString, StartDate.Date, EndDate.Date.AddDays(1))
        Do While Not rs.EOF
            ' Balance-forward rows pass only with IncludeStart. A row whose property is not in
            ' Props is skipped, so one group query serves any section.
            If (IncludeStart Or rs.Fields("Source_Cd").Value.ToString <> "BF") And Props.Contains(ToGuid(rs.Fields("Property_ID").Value)) Then
                Dim sAcct As String = rs.Fields("Account").Value.ToString.Trim
                ' Debits add and credits subtract. For example Debit 500, then Credit 200, gives
                ' 300.
                d(sAcct) = Amt(d, sAcct) + Dec(rs.Fields("Debit").Value) - Dec(rs.Fields("Credit").Value)
            End If
            rs.MoveNext()
        Loop
        rs.Close()
        Return d
    End Function

    ''' <summary>
    ''' An account's balance when StartDate opens: from the fiscal year's start, or, on the fiscal
    ''' start itself, the balance-forward rows that open the year (the period then leaves them out).
    ''' </summary>
    Private Function OpeningBalance(ByVal db As DAO.Database, ByVal Account As String, ByVal StartDate As Date, ByVal FiscalBegin As Date, ByVal Props As List(Of Guid)) As Decimal
        ' After the fiscal start, the balance runs from FiscalBegin through the day before
        ' StartDate, balance forward included. For example, a fiscal start on the 1st of January
        ' and a StartDate of the 1st of March cover January and February.
        If StartDate.Date > FiscalBegin.Date Then Return Amt(AccountBalances(db, FiscalBegin, StartDate.AddDays(-1), True, Props), Account)
        ' On or before the fiscal start, the day's total with BF rows minus the same day's total
        ' without them leaves only the BF rows. For example 1200 with BF minus 200 without gives
        ' 1000 opening.
        Return Amt(AccountBalances(db, StartDate, StartDate, True, Props), Account) - Amt(AccountBalances(db, StartDate, StartDate, False, Props), Account)
    End Function

    ''' <summary>
    ''' The report's sections: one per chosen property (the property selector), or one
    ''' "Consolidated Properties" section holding them all when ckConsolidate is checked.
    ''' </summary>
    Private Function ReportSections(ByVal db As DAO.Database) As List(Of KeyValuePair(Of String, List(Of Guid)))
        Dim ids As New List(Of Guid)
        Dim sel As String = UsrPropSelect1.ComboBox1.Text
        ' The selector text chooses the IDs. "Current…" takes guPropertyID, "Selected…" takes
        ' UsrPropSelect1.Props, and any other text takes every property of the group in name
        ' order.
        If sel.StartsWith("Current") Then
            ids.Add(guPropertyID)
        ElseIf sel.StartsWith("Selected") Then
            For Each s As String In UsrPropSelect1.Props
                ids.Add(ToGuid(s))
            Next
        Else
            Dim rs As DAO.Recordset = OpenQuery(db, "Select ID from Property where Group_ID = [p0] order by Property_Name", guGroupID.ToString)
            Do While Not rs.EOF
                ids.Add(ToGuid(rs.Fields("ID").Value))
                rs.MoveNext()
            Loop
            rs.Close()
        End If
        ReportSections = New List(Of KeyValuePair(Of String, List(Of Guid)))
        ' Consolidated gives one section carrying all IDs. Otherwise each ID becomes its own
        ' one-element section, named by lookup. A list rather than a dictionary keeps the order
        ' and allows two properties to share a name.
        If ckConsolidate.Checked Then
            ReportSections.Add(New KeyValuePair(Of String, List(Of Guid))("Consolidated Properties", ids))
        Else
            For Each id As Guid In ids
                ReportSections.Add(New KeyValuePair(Of String, List(Of Guid))(PropertyName(db, id), New List(Of Guid)(New Guid() {id})))
            Next
        End If
    End Function

    Private Function PropertyName(ByVal db As DAO.Database, ByVal ID As Guid) As String
        Dim rs As DAO.Recordset = OpenQuery(db, "Select Property_Name from Property where ID = [p0]", ID.ToString)
        PropertyName = ""
        ' A DAO RecordCount is non-zero as soon as any row exists, even before MoveLast, so it
        ' works as an emptiness test. An unknown ID yields "".
        If rs.RecordCount > 0 Then PropertyName = rs.Fields("Property_Name").Value.ToString
        rs.Close()
    End Function

    ''' <summary>The chart of accounts of a section: that of its first property, in account order.</summary>
    Private Function Chart(ByVal db As DAO.Database, ByVal Props As List(Of Guid)) As DAO.Recordset
        Dim id As Guid = Guid.Empty
        ' An empty Props list falls back to Guid.Empty. A consolidated section uses its first
        ' property's chart only, so accounts found only in other properties' charts are not
        ' listed.
        If Props.Count > 0 Then id = Props(0)
        Return OpenQuery(db, "Select * from GLAccts where Group_ID = [p0] and Property_ID = [p1] order by Account", guGroupID.ToString, id.ToString)
    End Function

    Private Function CheckBookRow(ByVal db As DAO.Database) As DAO.Recordset
        ' The checkbook is the row whose ID equals the group ID. The statement builders read
        ' Fiscal_Begin and the Income, Expense, Assets, Liab and Equity Low/High ranges from it.
        Return OpenQuery(db, "Select * from CheckBook where ID = [p0]", guGroupID.ToString)
    End Function

    Private Function FiscalBegin() As Date
        ' Opens and closes its own connection, so it can be called when no other database is open.
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Dim ck As DAO.Recordset = CheckBookRow(db)
        FiscalBegin = ck.Fields("Fiscal_Begin").Value
        ck.Close()
        db.Close()
    End Function

    ''' <summary>True for the header, subtotal, total, operating and net rows, which hold no postings.</summary>
    Private Shared Function IsCaption(ByVal GL As DAO.Recordset) As Boolean
        ' Or does not short-circuit, so all five flag fields are read and must all exist in
        ' GLAccts.
        Return GL.Fields("Header").Value = True Or GL.Fields("Subtotal").Value = True Or GL.Fields("Total").Value = True _
            Or GL.Fields("Operating").Value = True Or GL.Fields("Net").Value = True
    End Function

    ''' <summary>The recordset of the Property rows given, for the content routines of frmReports.3/5/6.</summary>
    Private Function PropertyRows(ByVal db As DAO.Database, ByVal Props As List(Of Guid)) As DAO.Recordset
        ' Only a single-ID list narrows the query. With more than one ID, or none, every property
        ' of the group is returned in name order, whatever Props holds.
        If Props.Count = 1 Then Return OpenQuery(db, "Select * from Property where ID = [p0]", Props(0).ToString)
        Return OpenQuery(db, "Select * from Property where Group_ID = [p0] order by Property_Name", guGroupID.ToString)
    End Function
#End Region

#Region " Accounting and financial reports "
    ''' <summary>
    ''' Trial balance as of dtStart (the ending date): each account's balance from the fiscal year's
    ''' start, balance forward included, in the Debit or the Credit column.
    ''' </summary>
    Public Function BuildTrial(ByVal ReportBase As String) As String
        Dim WorkFile As String = ""
        Dim src As DAO.Database = OpenBRIDEVIKDatabase()
        Dim ck As DAO.Recordset = CheckBookRow(src)
        Dim dFiscal As Date = ck.Fields("Fiscal_Begin").Value
        ck.Close()
        Dim db As DAO.Database = CreateReportDb(ReportBase, WorkFile, NewTable("GLAccts", "PropertyName", dbText, 120, "Account", dbText, 20, _
            "Description", dbText, 90, "Level", dbLong, 0, "Debit", dbCurrency, 0, "Credit", dbCurrency, 0, "EndDate", dbDate, 0))
        Dim rsOut As DAO.Recordset = db.OpenRecordset("GLAccts")
        For Each sec In ReportSections(src)
            ' Despite its name, dtStart is the report's ending date here. Balances run from the
            ' fiscal start through it, balance forward included.
            Dim bal As Dictionary(Of String, Decimal) = AccountBalances(src, dFiscal, dtStart.Value, True, sec.Value)
            Dim gl As DAO.Recordset = Chart(src, sec.Value)
            Do While Not gl.EOF
                Dim sAcct As String = gl.Fields("Account").Value.ToString.Trim
                Dim cBal As Decimal = Amt(bal, sAcct)
                ' Caption rows never print. A zero balance prints only when cmbOpt2 is "All
                ' Accounts".
                If Not IsCaption(gl) And (cBal <> 0 Or cmbOpt2.Text = "All Accounts") Then
                    rsOut.AddNew()
                    rsOut.Fields("PropertyName").Value = sec.Key
                    rsOut.Fields("Account").Value = sAcct
                    rsOut.Fields("Description").Value = gl.Fields("Description").Value
                    rsOut.Fields("Level").Value = gl.Fields("Level").Value
                    ' A positive balance goes to Debit and a negative one to Credit. For example
                    ' -250 gives Debit 0 and Credit 250, so the two columns always total to the
                    ' same sums.
                    rsOut.Fields("Debit").Value = Math.Max(cBal, 0)
                    rsOut.Fields("Credit").Value = Math.Max(-cBal, 0)
                    rsOut.Fields("EndDate").Value = dtStart.Value.Date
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

    ''' <summary>
    ''' General ledger (and cash journal): for each account from UsrAcct1 to UsrAcct2, the balance
    ''' on dtStart, then every journal row to dtEnd with the running balance.
    ''' </summary>
    Public Function BuildGL(ByVal ReportBase As String) As String
        Dim WorkFile As String = ""
        Dim src As DAO.Database = OpenBRIDEVIKDatabase()
        Dim ck As DAO.Recordset = CheckBookRow(src)
        Dim dFiscal As Date = ck.Fields("Fiscal_Begin").Value
        ck.Close()
        Dim db As DAO.Database = CreateReportDb(ReportBase, WorkFile, NewTable("Working", "RecID", dbLong, 0, "PropertyName", dbText, 120, _
            "Account", dbText, 20, "AcctDescription", dbText, 90, "RecordType", dbText, 2, "Trans_Date", dbDate, 0, "Source_Cd", dbText, 2, _
            "Description", dbText, 90, "From_To", dbText, 30, "Check_Nbr", dbText, 25, "Debit", dbCurrency, 0, "Credit", dbCurrency, 0, "Balance", dbCurrency, 0))
        Dim rsOut As DAO.Recordset = db.OpenRecordset("Working")
        Dim sLow As String = UsrAcct1.Account.ToString.Trim, sHigh As String = UsrAcct2.Account.ToString.Trim
        ' An empty upper bound limits the report to the single account in UsrAcct1. An empty lower
        ' bound, tested below, lets every account through.
        If sHigh = "" Then sHigh = sLow
        For Each sec In ReportSections(src)
            Dim gl As DAO.Recordset = Chart(src, sec.Value)
            Do While Not gl.EOF
                Dim sAcct As String = gl.Fields("Account").Value.ToString.Trim
                If Not IsCaption(gl) And (sLow = "" OrElse InRange(sAcct, sLow, sHigh)) Then
                    ' The opening balance already holds the balance-forward rows, so the loop
                    ' below skips BF rows to avoid counting them twice.
                    Dim cBal As Decimal = OpeningBalance(src, sAcct, dtStart.Value, dFiscal, sec.Value)
                    AddGLLine(rsOut, sec.Key, gl, "B", Nothing, cBal)
                    ' One query per account, ordered by date, so the running balance accumulates
                    ' in posting order.
                    Dim tr As DAO.Recordset = OpenQuery(src, "Select * from Trans where Group_ID = [p0] and Account = [p1] and Trans_Date >= [p2] and Trans_Date < [p3] order by Trans_Date", _
                        guGroupID.ToString, sAcct, dtStart.Value.Date, dtEnd.Value.Date.AddDays(1))
                    Do While Not tr.EOF
                        If sec.Value.Contains(ToGuid(tr.Fields("Property_ID").Value)) And tr.Fields("Source_Cd").Value.ToString <> "BF" Then
                            ' The running balance carries on from the opening figure. For example
                            ' 1000, then Debit 200, gives 1200, then Credit 50 gives 1150. Each
                            ' detail row stores the balance after itself.
                            cBal += Dec(tr.Fields("Debit").Value) - Dec(tr.Fields("Credit").Value)
                            AddGLLine(rsOut, sec.Key, gl, "D", tr, cBal)
                        End If
                        tr.MoveNext()
                    Loop
                    tr.Close()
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

    Private Sub AddGLLine(ByVal rsOut As DAO.Recordset, ByVal Section As String, ByVal gl As DAO.Recordset, ByVal RecordType As String, ByVal tr As DAO.Recordset, ByVal Balance As Decimal)
        rsOut.AddNew()
        ' RecID takes the row count at the time of adding, so it increases in the order rows are
        ' written and keeps the report in that order.
        rsOut.Fields("RecID").Value = rsOut.RecordCount
        rsOut.Fields("PropertyName").Value = Section
        rsOut.Fields("Account").Value = gl.Fields("Account").Value
        rsOut.Fields("AcctDescription").Value = gl.Fields("Description").Value
        rsOut.Fields("RecordType").Value = RecordType
        ' A missing transaction marks the "B" opening row, dated dtStart with a fixed description
        ' and only Balance filled.
        If tr Is Nothing Then
            rsOut.Fields("Trans_Date").Value = dtStart.Value.Date
            rsOut.Fields("Description").Value = "Beginning Balance"
        Else
            ' Copies these seven fields by name, so each must exist under the same name in Trans
            ' and in Working.
            For Each s As String In New String() {"Trans_Date", "Source_Cd", "Description", "From_To", "Check_Nbr", "Debit", "Credit"}
                rsOut.Fields(s).Value = tr.Fields(s).Value
            Next
        End If
        rsOut.Fields("Balance").Value = Balance
        rsOut.Update()
    End Sub

    ''' <summary>
    ''' Balance sheet as of dtEnd: the asset, liability and equity accounts (CheckBook ranges) with
    ''' their balances, the year's earnings within equity, and the section totals.
    ''' </summary>
    Public Function BuildBalance(ByVal ReportBase As String) As String
        Dim WorkFile As String = ""
        Dim src As DAO.Database = OpenBRIDEVIKDatabase()
        Dim ck As DAO.Recordset = CheckBookRow(src)
        Dim dFiscal As Date = ck.Fields("Fiscal_Begin").Value
        Dim dEnd As Date = dtEnd.Value
        ' "Previous Year" ends on the day before the current fiscal start and begins one year
        ' before that start, so it covers the whole prior fiscal year.
        If cmbOpt1.Text = "Previous Year" Then
            dEnd = dFiscal.AddDays(-1)
            dFiscal = dFiscal.AddYears(-1)
        End If
        Dim db As DAO.Database = CreateReportDb(ReportBase, WorkFile, NewTable("Working", "RecID", dbLong, 0, "PropertyName", dbText, 120, _
            "Section", dbText, 20, "RecordType", dbText, 2, "Account", dbText, 20, "Description", dbText, 90, "Level", dbLong, 0, "Amount", dbCurrency, 0))
        Dim rsOut As DAO.Recordset = db.OpenRecordset("Working")
        Dim aSections() As String = {"Assets", "Liab", "Equity"}
        Dim aNames() As String = {"Assets", "Liabilities", "Equity"}
        For Each sec In ReportSections(src)
            ' One pass over the journal gives every account's balance, from the fiscal start
            ' through dEnd, for the section.
            Dim bal As Dictionary(Of String, Decimal) = AccountBalances(src, dFiscal, dEnd, True, sec.Value)
            Dim cEarnings As Decimal = 0, cLiabEquity As Decimal = 0
            For Each k As String In bal.Keys
                ' Income and expense balances are negated into current earnings. For example,
                ' income at -5000 (a credit) and expense at 3000 give 5000 - 3000 = 2000.
                If InRange(k, ck.Fields("Income_Low").Value, ck.Fields("Expense_High").Value) Then cEarnings -= bal(k)
            Next
            ' i chooses the part: 0 for assets, 1 for liabilities and 2 for equity. The CheckBook
            ' field names are built from aSections, such as "Liab_Low". The chart is read once per
            ' part.
            For i As Integer = 0 To 2
                Dim cTotal As Decimal = 0
                Dim gl As DAO.Recordset = Chart(src, sec.Value)
                Do While Not gl.EOF
                    Dim sAcct As String = gl.Fields("Account").Value.ToString.Trim
                    If Not IsCaption(gl) And InRange(sAcct, ck.Fields(aSections(i) & "_Low").Value, ck.Fields(aSections(i) & "_High").Value) Then
                        ' Assets show debit balances, liabilities and equity credit balances.
                        Dim cAmt As Decimal = IIf(i = 0, Amt(bal, sAcct), -Amt(bal, sAcct))
                        cTotal += cAmt
                        ' Non-zero amounts always print, and zero ones only under "All Accounts".
                        ' When cmbOpt2 starts with "Without", the account column is left blank.
                        If cAmt <> 0 Or cmbopt3.Text = "All Accounts" Then AddBalanceLine(rsOut, sec.Key, aNames(i), "A", IIf(cmbOpt2.Text.StartsWith("Without"), "", sAcct), gl.Fields("Description").Value, cAmt)
                    End If
                    gl.MoveNext()
                Loop
                gl.Close()
                ' Current earnings appear only under equity, as an extra "A" line, and go into the
                ' equity total.
                If i = 2 Then
                    AddBalanceLine(rsOut, sec.Key, aNames(i), "A", "", "Current Earnings", cEarnings)
                    cTotal += cEarnings
                End If
                AddBalanceLine(rsOut, sec.Key, aNames(i), "T", "", "Total " & aNames(i), cTotal)
                ' Only liabilities and equity add to the "Z" line. Assets keep their own "T"
                ' total.
                If i > 0 Then cLiabEquity += cTotal
            Next
            AddBalanceLine(rsOut, sec.Key, "Equity", "Z", "", "Total Liabilities and Equity", cLiabEquity)
        Next
        ck.Close()
        rsOut.Close()
        db.Close()
        src.Close()
        Return WorkFile
    End Function

    Private Sub AddBalanceLine(ByVal rsOut As DAO.Recordset, ByVal Section As String, ByVal Part As String, ByVal RecordType As String, ByVal Account As String, ByVal Description As Object, ByVal Amount As Decimal)
        rsOut.AddNew()
        rsOut.Fields("RecID").Value = rsOut.RecordCount
        rsOut.Fields("PropertyName").Value = Section
        rsOut.Fields("Section").Value = Part
        rsOut.Fields("RecordType").Value = RecordType
        rsOut.Fields("Account").Value = Account
        rsOut.Fields("Description").Value = Description
        rsOut.Fields("Amount").Value = Amount
        rsOut.Update()
    End Sub

    ''' <summary>The owner links that the owner layouts of the content routines open.</summary>
    Private Const OwnerSql As String = "Select * from Owner_Property"

    ''' <summary>The "Working" and "Property" tables that OperatingContent and BudgetingContent fill.</summary>
    Private Function StatementDb(ByVal ReportBase As String, ByRef WorkFile As String) As DAO.Database
        ' Columns follow what BudgetingContent writes. PropertyID at 50 characters holds the
        ' "{guid {...}}" form: 7 + 36 + 2 = 45 characters.
        Return CreateReportDb(ReportBase, WorkFile, _
            NewTable("Working", "RecID", dbLong, 0, "PropertyID", dbText, 50, "PropertyName", dbText, 120, "RecordType", dbText, 2, "Account", dbText, 20, _
                "Description", dbText, 90, "Level", dbLong, 0, "Total_1", dbCurrency, 0, "Total_2", dbCurrency, 0, "Budget_1", dbCurrency, 0, "Budget_2", dbCurrency, 0, _
                "percent_1", dbDouble, 0, "percent_2", dbDouble, 0, "Variance_1", dbCurrency, 0, "Variance_2", dbCurrency, 0), _
            NewTable("Property", "PropertyID", dbText, 50, "Property_Name", dbText, 120, "Address_1", dbText, 50, "Address_2", dbText, 50, "City", dbText, 30, _
                "State", dbText, 2, "Zip_Code", dbText, 12, "Bldg_Sq_Ft", dbDouble, 0, "Heading", dbText, 50, "Footing", dbText, 50, "Owner_ID", dbText, 50, _
                "Owner_Name", dbText, 30, "Owner_Address1", dbText, 30, "Owner_Address2", dbText, 30, "Owner_City", dbText, 30, "Owner_State", dbText, 2, _
                "Owner_Zip", dbText, 10, "Col1", dbText, 40, "Col2", dbText, 40, "Col3", dbText, 40, "Col4", dbText, 40))
    End Function

    ''' <summary>
    ''' Runs a statement's content routine once per section (its properties last); tblProperties is
    ''' positioned on the section's property, or holds them all for a consolidated section.
    ''' </summary>
    Private Function BuildStatement(ByVal ReportBase As String, ByVal Content As Action(Of DAO.Recordset, DAO.Recordset, DAO.Recordset, DAO.Database, DAO.Recordset, DAO.Recordset, List(Of Guid))) As String
        Dim WorkFile As String = ""
        Dim src As DAO.Database = OpenBRIDEVIKDatabase()
        Dim db As DAO.Database = StatementDb(ReportBase, WorkFile)
        ' rsOut, rsProp and ck stay open across all sections, so each section's rows are appended
        ' after the previous section's in one table.
        Dim rsOut As DAO.Recordset = db.OpenRecordset("Working")
        Dim rsProp As DAO.Recordset = db.OpenRecordset("Property")
        Dim ck As DAO.Recordset = CheckBookRow(src)
        For Each sec In ReportSections(src)
            Dim gl As DAO.Recordset = Chart(src, sec.Value)
            Dim props As DAO.Recordset = PropertyRows(src, sec.Value)
            ' The content routine runs only when the section has both chart rows and property
            ' rows. Otherwise the section writes nothing.
            If gl.RecordCount > 0 And props.RecordCount > 0 Then Content(rsOut, ck, gl, src, rsProp, props, sec.Value)
            gl.Close()
            props.Close()
        Next
        ck.Close()
        rsOut.Close()
        rsProp.Close()
        db.Close()
        src.Close()
        Return WorkFile
    End Function

    ''' <summary>
    ''' Operating statement: month-to-date beside dtStart to dtEnd, through OperatingContent (or
    ''' OperatingContentWithOwner for the owner layout).
    ''' </summary>
    Public Function BuildOperating(ByVal ReportBase As String) As String
        ' d1 opens the month-to-date column at the first of dtEnd's month. d2 opens the
        ' year-to-date column at dtStart. Both columns end at dtEnd.
        Dim d1 As Date = StartOfMonth(dtEnd.Value), d2 As Date = dtStart.Value, dEnd As Date = dtEnd.Value
        Dim bSqFt As Boolean = cmbOpt1.Text.Contains("Sq Ft")
        Dim bPct As Boolean = cmbOpt1.Text.Contains("Percentages") And Not cmbOpt1.Text.StartsWith("No")
        ' Square feet take precedence and give "$SF". Otherwise "%" applies when the text mentions
        ' percentages and does not start with "No". For example "No Percentages" gives "".
        Dim sPct As String = IIf(bSqFt, "$SF", IIf(bPct, "%", ""))
        ' The lambda ignores ids. The routine reads its property from props.
        Return BuildStatement(ReportBase, Sub(w, ck, gl, src, op, props, ids)
                                              If cmbopt3.Text.Contains("With Owner") Then
                                                  OperatingContentWithOwner(w, ck, gl, src, op, props, d1, d2, dEnd, dEnd, "Month-to-Date", sPct, "Year-to-Date", sPct, bSqFt, bPct, OwnerSql)
                                              Else
                                                  OperatingContent(w, ck, gl, src, op, props, d1, d2, dEnd, dEnd, "Month-to-Date", sPct, "Year-to-Date", sPct, bSqFt, bPct, OwnerSql)
                                              End If
                                          End Sub)
    End Function

    ''' <summary>Comparative operating statement: dtStart to dtEnd beside the same dates a year earlier.</summary>
    Public Function BuildCompOperating(ByVal ReportBase As String) As String
        Dim d1 As Date = dtStart.Value, e1 As Date = dtEnd.Value
        ' Both periods shift back exactly one year. For example, an end in year N gives the column
        ' headings "Year N" and "Year N-1", with percentages on and square-foot figures off.
        Return BuildStatement(ReportBase, Sub(w, ck, gl, src, op, props, ids) OperatingContent(w, ck, gl, src, op, props, d1, d1.AddYears(-1), e1, e1.AddYears(-1), _
            "Year " & e1.Year.ToString, "%", "Year " & (e1.Year - 1).ToString, "%", False, True, OwnerSql))
    End Function

    ''' <summary>Budget against actuals from dtStart (the fiscal year's start for year-to-date) to dtEnd, through BudgetingContent.</summary>
    Public Function BuildBudgeting(ByVal ReportBase As String) As String
        Dim d1 As Date = dtStart.Value, e1 As Date = dtEnd.Value
        ' BudgetingContent uses d1 for its first column and, for this option, Fiscal_Begin for its
        ' second, so both then open at the fiscal start.
        If cmbOpt1.Text = "Current and Year-to-Date" Then d1 = FiscalBegin()
        Return BuildStatement(ReportBase, Sub(w, ck, gl, src, op, props, ids) BudgetingContent(w, ck, gl, src, op, props, d1, e1))
    End Function

    ''' <summary>The month columns (Budg_Jan, Proj_Budg_Jan, Prev_Hist_Jan, ...) of a family that StartDate to EndDate covers.</summary>
    Private Shared Function MonthColumns(ByVal Prefix As String, ByVal StartDate As Date, ByVal EndDate As Date) As List(Of String)
        MonthColumns = New List(Of String)
        Dim d As Date = StartOfMonth(StartDate)
        ' One column per calendar month from StartDate's month through EndDate, capped at twelve
        ' so no month repeats. Columns carry no year, so November to February gives Nov, Dec, Jan,
        ' Feb.
        Do While d <= EndDate And MonthColumns.Count < 12
            ' month * 3 - 3 is the start of the three-letter name. For example March gives index
            ' 6, which is "Mar".
            MonthColumns.Add(Prefix & "JanFebMarAprMayJunJulAugSepOctNovDec".Substring(d.Month * 3 - 3, 3))
            d = d.AddMonths(1)
        Loop
    End Function

    ''' <summary>Sum of an account's month columns over the period, for one property or (PropertyID empty) every property.</summary>
    Private Function SumMonths(ByVal Prefix As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal Account As Object, ByVal GroupID As Guid, ByVal PropertyID As Guid) As Decimal
        ' Opens and closes its own connection on each call, once per account and figure,
        ' independent of the caller's srcdb.
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Dim rs As DAO.Recordset
        SumMonths = 0
        ' An empty PropertyID sums the account over every property of the group. BudgetingContent
        ' passes Guid.Empty when consolidating, and that gives the consolidated budget.
        If PropertyID = Guid.Empty Then
            rs = OpenQuery(db, "Select * from GLAccts where Group_ID = [p0] and Account = [p1]", GroupID.ToString, Account.ToString.Trim)
        Else
            rs = OpenQuery(db, "Select * from GLAccts where Group_ID = [p0] and Account = [p1] and Property_ID = [p2]", GroupID.ToString, Account.ToString.Trim, PropertyID.ToString)
        End If
        Do While Not rs.EOF
            For Each s As String In MonthColumns(Prefix, StartDate, EndDate)
                ' Dec turns blank month cells into 0, so a missing budget month adds nothing.
                SumMonths += Dec(rs.Fields(s).Value)
            Next
            rs.MoveNext()
        Loop
        rs.Close()
        db.Close()
    End Function

    ''' <summary>An account's budget (the projected budget when bProjected) for the months of the period.</summary>
    Public Function GetBudgetTotal(ByVal StartDate As Date, ByVal EndDate As Date, ByVal Account As Object, ByVal GroupID As Guid, ByVal PropertyID As Guid, ByVal bProjected As Boolean) As Decimal
        ' Takes StartDate first and Account third, unlike GetPreviousTTl, which takes Account
        ' first.
        Return SumMonths(IIf(bProjected, "Proj_Budg_", "Budg_"), StartDate, EndDate, Account, GroupID, PropertyID)
    End Function

    ''' <summary>The previous year's figure of an account for the months of the period: its budget ("Budget") or its history.</summary>
    Public Function GetPreviousTTl(ByVal Account As Object, ByVal StartDate As Date, ByVal EndDate As Date, ByVal GroupID As Guid, ByVal PropertyID As Guid, ByVal Kind As String) As Decimal
        ' Any Kind other than exactly "Budget" reads the history columns.
        Return SumMonths(IIf(Kind = "Budget", "Prev_Budg_", "Prev_Hist_"), StartDate, EndDate, Account, GroupID, PropertyID)
    End Function
#End Region

End Class
