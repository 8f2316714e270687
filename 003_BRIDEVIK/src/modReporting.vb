' Builds an operating statement as rows in a temporary Access database that a report then reads.
' OperatingStatement recreates Temp.mdb with a Property table and a Details table.
' LoadOperatingTable fills the shared OperatingTable array with one entry per income, expense or
' statement account, and the statement adds each plain account's balances for two date ranges into
' it. TakeTotals then works out subtotals, totals, net figures and percentages over the array and
' calls FormatFINA for each entry, which writes the account row and its separator rows into
' Details through the Create... helpers. The report options are read straight from frmReports
' controls at every step, so that form must stay loaded during a run.
Option Explicit Off

Imports System.IO
Imports DAO
Imports BRIDEVIK.BRIDEVIKData
Imports GNWizard.clsGNValues
Imports GNWizard.clsGNDates
Imports BRIDEVIK.My.Resources

Module modReporting

    Public Structure OperatingFormat
        Dim RecordType As String
        Dim GrpProp As System.Guid
        Dim Level As Integer
        Dim Acct As String
        Dim AcctDesc As String
        Dim OpType As String
        Dim Total_1 As Decimal
        Dim Total_2 As Decimal
        Dim Budget_1 As String
        Dim Budget_2 As String
        Dim Percent_1 As Decimal
        Dim Percent_2 As Decimal
        Dim Var1 As String
        Dim Var2 As String
    End Structure

    ''' <summary>
    ''' Shared by every routine here, with 501 slots numbered 0 to 500. LoadOperatingTable fills
    ''' from index 1 upward, so slot 0 is never loaded. Slots past the last index it returns can
    ''' keep values from an earlier load.
    ''' </summary>
    Public OperatingTable(500) As OperatingFormat

    ''' <summary>
    ''' Writes the Details rows for entry i, choosing separator rows by RecordType and filtering
    ''' plain accounts by cmbOpt2. Every branch sets acctnumber before it is used, so the value
    ''' passed in is never printed. Total-type rows pass an empty account number, so no number shows
    ''' beside them even when account numbers are on.
    ''' </summary>
    Public Sub FormatFINA(ByVal i As Integer, ByRef dbTemp As Recordset, ByVal EndDate As Date, ByRef Count As Integer, ByVal acctnumber As String, ByRef OperatingTable() As OperatingFormat)

        ' Row patterns from top to bottom: H is the line then a blank; S is dashes, line, dashes;
        ' T and F are an underline, line, blank; D is equals signs, line, blank; Z is an
        ' underline, line, equals signs, blank.
        Select Case OperatingTable(i).RecordType
            Case "H"
                acctnumber = ""
                ' Headers print with zero amounts and percents, whatever TakeTotals left in them.
                OperatingTable(i).Total_1 = 0
                OperatingTable(i).Total_2 = 0
                OperatingTable(i).Percent_1 = 0
                OperatingTable(i).Percent_2 = 0
                CreateAccountLine(i, dbTemp, EndDate, Count, acctnumber)
                CreateBlankline(dbTemp, EndDate, Count)
            Case "S"
                acctnumber = ""
                CreateDashline(dbTemp, EndDate, Count)
                CreateAccountLine(i, dbTemp, EndDate, Count, acctnumber)
                CreateDashline(dbTemp, EndDate, Count)
            Case "T"
                acctnumber = ""
                CreateSolidLine(dbTemp, EndDate, Count)
                CreateAccountLine(i, dbTemp, EndDate, Count, acctnumber)
                CreateBlankline(dbTemp, EndDate, Count)

            Case "F"
                acctnumber = ""
                CreateSolidLine(dbTemp, EndDate, Count)
                CreateAccountLine(i, dbTemp, EndDate, Count, acctnumber)
                CreateBlankline(dbTemp, EndDate, Count)

            Case "D"
                acctnumber = ""
                CreateEqualLine(dbTemp, EndDate, Count)
                CreateAccountLine(i, dbTemp, EndDate, Count, acctnumber)
                CreateBlankline(dbTemp, EndDate, Count)
            Case "Z"
                acctnumber = ""
                CreateSolidLine(dbTemp, EndDate, Count)
                CreateAccountLine(i, dbTemp, EndDate, Count, acctnumber)
                CreateEqualLine(dbTemp, EndDate, Count)
                CreateBlankline(dbTemp, EndDate, Count)
            Case "X"
                acctnumber = OperatingTable(i).Acct
                ' X rows always show zero in the percent columns, because these are cleared after
                ' TakeTotals computed them and before the row is written.
                OperatingTable(i).Percent_1 = 0
                OperatingTable(i).Percent_2 = 0
                ' "All Accounts" writes the entry. "Only Accounts with Activity" writes it when
                ' either column is nonzero, so 0 and -25.00 is written. "Only Totals", or any
                ' other text, writes nothing for it, while the total-type rows above are still
                ' written.
                Select Case frmReports.cmbOpt2.Text
                    Case "All Accounts"
                        CreateAccountLine(i, dbTemp, EndDate, Count, acctnumber)
                    Case "Only Accounts with Activity"
                        If OperatingTable(i).Total_1 <> 0 Or OperatingTable(i).Total_2 <> 0 Then
                            CreateAccountLine(i, dbTemp, EndDate, Count, acctnumber)
                        End If
                    Case "Only Totals"
                End Select
            Case Else
                ' Covers A and R entries and anything else without a listed type, with the same
                ' cmbOpt2 filter as X but keeping the computed percents.
                acctnumber = OperatingTable(i).Acct
                Select Case frmReports.cmbOpt2.Text
                    Case "All Accounts"
                        CreateAccountLine(i, dbTemp, EndDate, Count, acctnumber)
                    Case "Only Accounts with Activity"
                        If OperatingTable(i).Total_1 <> 0 Or OperatingTable(i).Total_2 <> 0 Then
                            CreateAccountLine(i, dbTemp, EndDate, Count, acctnumber)
                        End If
                    Case "Only Totals"
                End Select
        End Select

    End Sub

    ''' <summary>
    ''' Finishes the table and writes it out. One pass from 0 to NetIndex turns running sums into
    ''' totals, a second pass sets the percent columns, and then FormatFINA writes entries 1 to
    ''' AcctLimit into dbtemp. Each written row advances count by one.
    ''' </summary>
    Public Sub TakeTotals(ByVal NetIndex As Integer, ByVal SqFt As Double, ByVal AcctLimit As Integer, ByRef dbtemp As Recordset, ByRef count As Integer, ByVal acctnumber As String, ByVal enddate As Date)
        Dim ctr As Integer
        Dim NetTotal_1 As Decimal
        Dim NetTotal_2 As Decimal
        Dim ProTotal_1 As Decimal
        Dim ProTotal_2 As Decimal
        Dim ExpTotal_1 As Decimal
        Dim ExpTotal_2 As Decimal
        Dim IncomeTotal_1 As Decimal
        Dim IncomeTotal_2 As Decimal
        Dim NetI As Integer
        Dim J As Integer
        Dim K As Integer
        Dim n As Integer
        Dim AcctVar As String
        Dim I As Integer
        Dim k1 As Integer

        If frmReports.ckConsolidate.Checked = False Then
        End If

        ' NetTotal runs since the last T, ProTotal since the last S or T, and the income and
        ' expense sums run from the top and are never reset.
        NetTotal_1 = 0
        NetTotal_2 = 0
        ProTotal_1 = 0
        ProTotal_2 = 0
        IncomeTotal_1 = 0
        IncomeTotal_2 = 0
        ExpTotal_1 = 0
        ExpTotal_2 = 0

        ' Worked example in table order: A 500 (I), A 40 (E), S, A 60 (E), T, F. S gets 540, T
        ' gets 600, F gets 500 - 100 = 400. Amounts are added as stored, with whatever signs the
        ' balances carried.
        For NetI = 0 To NetIndex
            Select Case OperatingTable(NetI).RecordType
                Case "H"
                    OperatingTable(NetI).Total_1 = 0
                    OperatingTable(NetI).Total_2 = 0
                    OperatingTable(NetI).Percent_1 = 0
                    OperatingTable(NetI).Percent_2 = 0
                Case "S"
                    ' S takes the sum since the previous S or T and restarts it. NetTotal keeps
                    ' running, so a later T still includes the rows above this S.
                    OperatingTable(NetI).Total_1 = ProTotal_1
                    OperatingTable(NetI).Total_2 = ProTotal_2
                    ProTotal_1 = 0
                    ProTotal_2 = 0
                Case "T"
                    ' T closes a section, so both the subtotal and the total sums start again from
                    ' zero.
                    OperatingTable(NetI).Total_1 = NetTotal_1
                    OperatingTable(NetI).Total_2 = NetTotal_2
                    ProTotal_1 = 0
                    ProTotal_2 = 0
                    NetTotal_1 = 0
                    NetTotal_2 = 0

                Case "D"
                    ' D shows the running total so far without resetting it, so rows below still
                    ' add onto it.
                    OperatingTable(NetI).Total_1 = NetTotal_1
                    OperatingTable(NetI).Total_2 = NetTotal_2

                Case "F", "Z"
                    ' F and Z show income minus expense over every row above them, not just the
                    ' current section. An F placed between income and expense rows therefore shows
                    ' income less only the expenses seen so far.
                    OperatingTable(NetI).Total_1 = IncomeTotal_1 - ExpTotal_1
                    OperatingTable(NetI).Total_2 = IncomeTotal_2 - ExpTotal_2

                Case Else
                    ' Reached by A, R and X entries and by the unloaded slot 0. Any OpType other
                    ' than "I" is counted as expense.
                    NetTotal_1 = NetTotal_1 + OperatingTable(NetI).Total_1
                    NetTotal_2 = NetTotal_2 + OperatingTable(NetI).Total_2
                    ProTotal_1 = ProTotal_1 + OperatingTable(NetI).Total_1
                    ProTotal_2 = ProTotal_2 + OperatingTable(NetI).Total_2
                    If OperatingTable(NetI).OpType = "I" Then
                        IncomeTotal_1 = IncomeTotal_1 + OperatingTable(NetI).Total_1
                        IncomeTotal_2 = IncomeTotal_2 + OperatingTable(NetI).Total_2
                    Else
                        ExpTotal_1 = ExpTotal_1 + OperatingTable(NetI).Total_1
                        ExpTotal_2 = ExpTotal_2 + OperatingTable(NetI).Total_2
                    End If

            End Select
        Next NetI

        'Calculate Percent
        For J = 0 To NetIndex
            ' Any entry whose account text contains "H" is skipped and keeps whatever percents it
            ' already had.
            If InStr(OperatingTable(J).Acct, "H") <> 0 Then
                GoTo ContinueJLoop
            End If

            ' IncomeTotal here is the income sum of the whole table after the first pass. A value
            ' is set only when both the amount and the divisor are nonzero; otherwise it keeps its
            ' earlier value, which is zero after a fresh load. Example: 40 against income 500
            ' gives 8.
            Select Case frmReports.cmbOpt1.Text
                Case "No Percentages/No Account Numbers"

                Case "Account Numbers Only"
                Case "Account Numbers and Percentages"
                    If OperatingTable(J).Total_1 <> 0 And IncomeTotal_1 <> 0 Then OperatingTable(J).Percent_1 = (OperatingTable(J).Total_1 / IncomeTotal_1) * 100
                    If OperatingTable(J).Total_2 <> 0 And IncomeTotal_2 <> 0 Then OperatingTable(J).Percent_2 = (OperatingTable(J).Total_2 / IncomeTotal_2) * 100
                Case "Account Numbers and Per Sq Ft"
                    ' Amount per square foot: 12000 over 4000 square feet gives 3. When SqFt is
                    ' zero nothing is set, so the column stays at its earlier value.
                    If SqFt <> 0 And OperatingTable(J).Total_1 <> 0 Then OperatingTable(J).Percent_1 = OperatingTable(J).Total_1 / SqFt
                    If SqFt <> 0 And OperatingTable(J).Total_2 <> 0 Then OperatingTable(J).Percent_2 = OperatingTable(J).Total_2 / SqFt
                Case "Per Sq Ft/No Account Numbers"
                    If SqFt <> 0 And OperatingTable(J).Total_1 <> 0 Then OperatingTable(J).Percent_1 = OperatingTable(J).Total_1 / SqFt
                    If SqFt <> 0 And OperatingTable(J).Total_2 <> 0 Then OperatingTable(J).Percent_2 = OperatingTable(J).Total_2 / SqFt
                Case "Percentages/No Account Numbers"
                    If IncomeTotal_1 <> 0 And OperatingTable(J).Total_1 <> 0 Then OperatingTable(J).Percent_1 = (OperatingTable(J).Total_1 / IncomeTotal_1) * 100
                    If IncomeTotal_2 <> 0 And OperatingTable(J).Total_2 <> 0 Then OperatingTable(J).Percent_2 = (OperatingTable(J).Total_2 / IncomeTotal_2) * 100
            End Select
ContinueJLoop:
        Next J
        n = 0
        ' Starts at 1 because slot 0 is never loaded.
        For k1 = 1 To AcctLimit
            FormatFINA(k1, dbtemp, enddate, count, acctnumber, OperatingTable)
        Next

    End Sub

    Public Sub OperatingStatement(ByVal ReportBase As String, ByVal ReportPath As String, ByVal GroupID As System.Guid, ByVal PropertyID As System.Guid)

        Dim dbtemp As Database
        Dim me1_rs As Recordset

        Dim testspace As String
        Dim TotalPercent_1 As String
        Dim TotalPercent_2 As String
        Dim setpath As String

        Dim Accumulator As Integer
        Dim ctr As Integer
        Dim TotalBal_1 As Decimal
        Dim TotalBal_2 As Decimal
        Dim StartDate As Date
        Dim StartDate2 As Date
        Dim EndDate As Date
        Dim RangeHdg As String
        Dim Opt1 As String
        Dim Opt2 As String

        Dim ctr2 As Integer
        Dim x As Integer
        Dim i1 As Integer

        Dim howmanyprop As Integer

        Dim dbengine1 As DBEngine
        Dim Crit As String

        Dim US As Integer
        Dim DS As Integer

        Dim TempAccount As Decimal
        Dim ctr1 As Integer
        Dim rstsearch As Recordset
        Dim TempDate As Date
        Dim mainds As Recordset
        Dim PrevProp As System.Guid
        Dim NetIndex As Integer
        Dim SelectDate As Date
        Dim tempprop As Decimal
        Dim j As Integer
        Dim k As Integer
        Dim AcctVar As String
        Dim StartBal As Decimal
        Dim CollectBalance As Boolean
        Dim endrstnamecheck As Date
        Dim Index As Index
        Dim SqFt As Double
        Dim ownerprop As Recordset
        Dim ownprop As Recordset
        Dim check As Recordset
        Dim acctnumber As String
        Dim tabledefp1 As TableDef
        Dim tabledefp2 As TableDef
        Dim strSource As String
        Dim dbSource As Database
        Dim ownerproprs As Recordset
        Dim totalbalance As Decimal
        Dim GrpProp As System.Guid
        Dim dbtemp1 As Recordset
        Dim dbtemp0 As Recordset
        Dim Prop As Recordset
        Dim Gr As Recordset
        Dim IncClause As String
        Dim ExpClause As String
        Dim Statement As String
        Dim Parent As Boolean

        Dim Child As Boolean
        Dim Wc As Recordset
        Dim GRec As Recordset
        Dim PRec As Recordset
        Dim Title1 As String
        Dim Title2 As String
        Dim Text2 As String
        Dim Text1 As String
        Dim myWatch As Integer

        ' Temp.mdb is rebuilt on every run at this fixed place under ReportBase.
        strSource = System.IO.Path.Combine(ReportBase, "Temp\Temp.mdb")

        ' Both the main database and the temp database are opened through this one engine, which
        ' uses the System.mdw workgroup file.
        dbengine1 = New DBEngine
        dbengine1.SystemDB = "System.mdw"

        dbSource = dbengine1.OpenDatabase(gBRIDEVIKDatabase)

        Dim Pw As Recordset
        ' Looks for the highest account Level in the group. If the group has no accounts, or none
        ' with a Level above zero, the routine returns before Temp.mdb is touched, so any file
        ' from an earlier run stays as it was.
        Pw = dbSource.OpenRecordset("Select * from GLAccts Where  Group_ID ='" & GroupID.ToString & "'")
        Dim MaxLevel As Integer = 0

        Do While Not Pw.EOF
            If Pw.Fields("Level").Value > MaxLevel Then MaxLevel = Pw.Fields("Level").Value
            Pw.MoveNext()
        Loop

        If MaxLevel = 0 Then Exit Sub

        ' Table layouts for the temp database: Details gets one row per printed line, and Property
        ' gets one row per property heading.
        Dim tempd As TableDef = New TableDef
        Dim tempp As TableDef = New TableDef
        Index = New DAO.Index

        tempp.Name = "Property"
        AddDAOField(tempp, "ID", DataTypeEnum.dbGuid, 0)

        AddDAOField(tempp, "Property_Name", DataTypeEnum.dbText, 120)
        AddDAOField(tempp, "Address_1", DataTypeEnum.dbText, 120)
        AddDAOField(tempp, "Address_2", DataTypeEnum.dbText, 120)
        AddDAOField(tempp, "City", DataTypeEnum.dbText, 120)
        AddDAOField(tempp, "State", DataTypeEnum.dbText, 120)

        AddDAOField(tempp, "Zip_Code", DataTypeEnum.dbText, 120)

        AddDAOField(tempp, "Bldg_Sq_Ft", DataTypeEnum.dbDouble, 0)


        AddDAOField(tempp, "Cash", DataTypeEnum.dbCurrency, 0)
        AddDAOField(tempp, "Heading", DataTypeEnum.dbText, 80)
        AddDAOField(tempp, "Footing", DataTypeEnum.dbText, 80)
        AddDAOField(tempp, "Opt1", DataTypeEnum.dbText, 20)
        AddDAOField(tempp, "Opt2", DataTypeEnum.dbText, 20)
        AddDAOField(tempp, "Pct1", DataTypeEnum.dbText, 20)
        AddDAOField(tempp, "Pct2", DataTypeEnum.dbText, 20)
        AddDAOField(tempp, "AcctHdg", DataTypeEnum.dbText, 10)
        AddDAOField(tempp, "DisplayCash", DataTypeEnum.dbBoolean, 0)
        AddDAOField(tempp, "DisplayStartCash", DataTypeEnum.dbBoolean, 0)
        AddDAOField(tempp, "DisplayMonthCash", DataTypeEnum.dbBoolean, 0)
        AddDAOField(tempp, "Range", DataTypeEnum.dbText, 120)

        AddDAOField(tempp, "Owner_Name", DataTypeEnum.dbText, 120)
        AddDAOField(tempp, "Owner_Address1", DataTypeEnum.dbText, 120)
        AddDAOField(tempp, "Owner_Address2", DataTypeEnum.dbText, 120)
        AddDAOField(tempp, "Owner_City", DataTypeEnum.dbText, 120)
        AddDAOField(tempp, "Owner_State", DataTypeEnum.dbText, 120)
        AddDAOField(tempp, "Owner_Zip", DataTypeEnum.dbText, 120)

        tempd.Name = "Details"
        AddDAOField(tempd, "ID", DataTypeEnum.dbGuid, 0)
        AddDAOField(tempd, "Code", DataTypeEnum.dbLong, 0)
        AddDAOField(tempd, "Select_Date", DataTypeEnum.dbDate, 0)
        AddDAOField(tempd, "From_Date", DataTypeEnum.dbDate, 0)
        AddDAOField(tempd, "Account", DataTypeEnum.dbText, 20)
        AddDAOField(tempd, "Description", DataTypeEnum.dbText, 80)

        AddDAOField(tempd, "Order", DataTypeEnum.dbInteger, 0)

        ' Amounts and percents are stored as text that is already formatted, so the report prints
        ' them as they are rather than computing with them.
        AddDAOField(tempd, "Total_1", DataTypeEnum.dbText, 20)
        AddDAOField(tempd, "Total_2", DataTypeEnum.dbText, 20)
        AddDAOField(tempd, "Percent_1", DataTypeEnum.dbText, 20)
        AddDAOField(tempd, "Percent_2", DataTypeEnum.dbText, 20)

        Dim dbtemp2 As Recordset
        Dim dbtemp3 As Recordset
        Dim count As Integer

        Dim Fld As Field = Nothing

        ' The old file is deleted first because DAO's CreateDatabase will not overwrite an
        ' existing file.
        If System.IO.File.Exists(strSource) Then
            Kill(strSource)
        End If

        dbtemp = dbengine1.CreateDatabase(strSource, ";LANGID=0x0409;CP=1252;COUNTRY=0", False)
        If dbtemp Is Nothing Then
            MsgBox("This Report may be in use. Please try again later.")
            Exit Sub
        End If
        ' The tables are appended and the database is closed. It is reopened below to get
        ' recordsets on the new tables.
        dbtemp.TableDefs.Append(tempd)
        dbtemp.TableDefs.Append(tempp)
        dbtemp.Close()

        ' Both column start dates default to the dtStart picker. The cmbOpt4 cases below override
        ' one or both of them.
        SelectDate = frmReports.dtStart.Value
        StartDate = frmReports.dtStart.Value
        StartDate2 = frmReports.dtStart.Value

        EndDate = frmReports.dtEnd.Value

        ' This default heading stays unless "Date Range" is chosen.
        RangeHdg = "Totals up to " & EndDate

        Select Case frmReports.cmbOpt4.Text

            ' StartDate2 is left at dtStart here, so both columns cover the same period.
            Case "Date Range"

                Opt1 = "Date Range"
                Opt2 = "Year-to-Date"
                RangeHdg = "Date Range from " & StartDate.ToShortDateString & " to " & EndDate.ToShortDateString

            Case "Month-to-Date & Year-to-Date"

                ' The first column starts at StartOfMonth of the end date, and the second keeps
                ' dtStart.
                Opt1 = "Month-to-Date"
                Opt2 = "Year-to-Date"
                StartDate = StartOfMonth(frmReports.dtEnd.Value)

            Case "Month-to-Date & Quarter-to-Date"

                Opt1 = "Month-to-Date"
                Opt2 = "Quarter-to-Date"
                StartDate = StartOfMonth(frmReports.dtEnd.Value)
                StartDate2 = StartOfQuarter(frmReports.dtEnd.Value)

            Case "Quarter-to-Date & Year-to-Date"

                Opt1 = "Quarter-to-Date"
                Opt2 = "Year-to-Date"
                StartDate = StartOfQuarter(frmReports.dtEnd.Value)

            ' StartDate becomes one year before the current checkbook's fiscal begin date. In this
            ' mode, though, balances come from the stored previous-history fields in the main
            ' loop, not from these dates.
            Case "Previous Fiscal Year"
                Opt1 = ""
                Opt2 = "Last YTD"
                StartDate = DateAdd(DateInterval.Year, -1, CDate(frmMain.CheckBookBindingSource.Current("fISCAL_BEGIN")))
                StartDate2 = StartDate

        End Select

        ' Sets the heading texts: "%" or "$SF" above the percent columns, and "Account" above the
        ' account column when numbers are shown. An option not listed here leaves all three unset.
        Select Case frmReports.cmbOpt1.Text
            Case "No Percentages/No Account Numbers"
                TotalPercent_1 = ""
                TotalPercent_2 = ""
                testspace = ""
            Case "Account Numbers Only"
                TotalPercent_1 = ""
                TotalPercent_2 = ""
                testspace = "Account"
            Case "Account Numbers and Percentages"
                TotalPercent_1 = "%"
                TotalPercent_2 = "%"
                testspace = "Account"
            Case "Account Numbers and Per Sq Ft"
                TotalPercent_1 = "$SF"
                TotalPercent_2 = "$SF"
                testspace = "Account"
            Case "Per Sq Ft/No Account Numbers"
                TotalPercent_1 = "$SF"
                TotalPercent_2 = "$SF"
                testspace = ""
            Case "Percentages/No Account Numbers"
                TotalPercent_1 = "%"
                TotalPercent_2 = "%"
                testspace = ""
        End Select


        dbtemp = dbengine1.OpenDatabase(strSource)

        ' mainds receives the Details rows through TakeTotals, and dbtemprop receives the Property
        ' rows.
        mainds = dbtemp.OpenRecordset("Details")
        Dim dbtemprop As Recordset
        dbtemprop = dbtemp.OpenRecordset("Property")


        me1_rs = dbSource.OpenTable("GLAccts")
        Prop = dbSource.OpenTable("Property")
        ownerprop = dbSource.OpenTable("Owner")

        StartBal = 0
        SqFt = 0
        If frmReports.ckConsolidate.Checked = True Then
        End If

        ' From here on the group comes from the property selector and replaces the argument. The
        ' Level scan above still used the argument.
        GroupID = frmReports.UsrPropSelect1.Group

        ' Default cash account of the group, whose starting total becomes each property's Cash
        ' value.
        Dim GAccount As Long = GetDefaultAccount(GroupID, modglfunctions.AcctType.Cash)

        If frmReports.ckConsolidate.Checked = True Then
            ' When consolidating, one Property row is written per selected property. SqFt is
            ' overwritten by each property that has an area, so the last one wins. When not
            ' consolidating, no Property rows are written and SqFt stays zero, so per-square-foot
            ' figures stay zero.
            For Each GotProp As String In frmReports.UsrPropSelect1.Props

                StartBal = modglfunctions.GetStartTotal(EndDate, GAccount, GroupID.ToString, GotProp)
                ' The property ID is passed to OpenQuery as a separate argument instead of being
                ' joined into the SQL text.
                Prop = OpenQuery(dbSource, "Select * from Property where ID = [p0]", GotProp)

                dbtemprop.AddNew()
                dbtemprop.Fields("ID").Value = Prop.Fields("ID").Value
                dbtemprop.Fields("Property_Name").Value = Prop.Fields("Property_Name").Value
                dbtemprop.Fields("Address_1").Value = Prop.Fields("Address_1").Value
                dbtemprop.Fields("Address_2").Value = Prop.Fields("Address_2").Value
                dbtemprop.Fields("City").Value = Prop.Fields("City").Value
                dbtemprop.Fields("State").Value = Prop.Fields("State").Value
                ' A missing zip code is stored as a single space.
                If IsDBNull(Prop.Fields("Zip_Code").Value) Then
                    dbtemprop.Fields("Zip_Code").Value = " "
                Else
                    dbtemprop.Fields("Zip_Code").Value = Prop.Fields("Zip_Code").Value
                End If

                dbtemprop.Fields("Bldg_Sq_Ft").Value = Prop.Fields("Bldg_Sq_Ft").Value
                If Not IsDBNull(Prop.Fields("Bldg_Sq_Ft").Value) Then SqFt = Prop.Fields("Bldg_Sq_Ft").Value

                dbtemprop.Fields("Cash").Value = StartBal
                dbtemprop.Fields("Heading").Value = Prop.Fields("Report_Heading").Value
                dbtemprop.Fields("Footing").Value = Prop.Fields("Report_Footing").Value
                dbtemprop.Fields("Opt1").Value = Opt1
                dbtemprop.Fields("Opt2").Value = Opt2
                dbtemprop.Fields("Pct1").Value = TotalPercent_1
                dbtemprop.Fields("Pct2").Value = TotalPercent_2
                dbtemprop.Fields("AcctHdg").Value = testspace
                dbtemprop.Fields("Range").Value = RangeHdg

                dbtemprop.Update(DAO.UpdateCriteriaEnum.dbUpdateRegular, False)

            Next GotProp

        End If

        ' All accounts of the group across its properties, sorted by property first, so each
        ' property's rows come together. The property-change test in the loop depends on this
        ' order.
        Crit = "Select * from GLAccts where  Group_ID = '" & GroupID.ToString & "'"

        Crit = Crit & " ORDER by  Property_ID, Account"

        me1_rs = dbSource.OpenRecordset(Crit)

        If me1_rs.NoMatch Then
            MsgBox("No Accounts were found for this selection")
            Exit Sub
        End If
        Dim dstrans As Recordset
        dstrans = dbSource.OpenRecordset("Trans")

        dstrans.Index = "ID"

        ' PrevProp starts empty, so the first row never counts as a property change.
        PrevProp = System.Guid.Empty


        NetIndex = 0
        ctr2 = 0
        Dim FirstTime As Boolean = True
        ' NetIndex keeps the count from this first load, and the reload at each property change
        ' reuses it.
        NetIndex = LoadOperatingTable(GroupID, PropertyID)
        Do While Not me1_rs.EOF
            ' ctr2 counts account rows and is also the row counter that TakeTotals advances, so
            ' Code values keep rising across properties.
            ctr2 = ctr2 + 1

            ' When not consolidating, a change of property writes out the finished table and then
            ' reloads it, which zeroes the totals. When consolidating, totals keep accumulating
            ' and are written once after the loop.
            If ToGuid(me1_rs.Fields("Property_ID").Value) <> PrevProp And PrevProp <> Guid.Empty Then
                If frmReports.ckConsolidate.Checked = False Then
                    ' The account passed here is never printed, since FormatFINA sets acctnumber
                    ' itself.
                    TakeTotals(NetIndex, SqFt, NetIndex, mainds, ctr2, me1_rs.Fields("Account").Value, EndDate)
                    LoadOperatingTable(GroupID, PropertyID)
                End If
            End If

            'Loop thru account arrays and accumalate total in net index

            FirstTime = False
            PrevProp = ToGuid(me1_rs.Fields("Property_ID").Value)

            ' Scans every entry for matching account text. Only A entries take balances; the S, T,
            ' D, F and Z rows get theirs in TakeTotals, and R rows stay at zero.
            For i As Integer = 0 To NetIndex
                If OperatingTable(i).Acct = me1_rs.Fields("Account").Value.ToString Then
                    If OperatingTable(i).RecordType = "A" Then
                        ' Adds the twelve Prev_Hist months and Prev_YTD, skipping nulls. With Jan
                        ' 100, Prev_YTD 50 and all the rest null, the result is 150. The first
                        ' column is forced to zero.
                        If frmReports.cmbOpt4.Text = "Previous Fiscal Year" Then
                            totalbalance = 0
                            If Not IsDBNull(me1_rs.Fields("Prev_Hist_Jan").Value) Then totalbalance = totalbalance + me1_rs.Fields("Prev_Hist_Jan").Value
                            If Not IsDBNull(me1_rs.Fields("Prev_Hist_Feb").Value) Then totalbalance = totalbalance + me1_rs.Fields("Prev_Hist_Feb").Value
                            If Not IsDBNull(me1_rs.Fields("Prev_Hist_Mar").Value) Then totalbalance = totalbalance + me1_rs.Fields("Prev_Hist_Mar").Value
                            If Not IsDBNull(me1_rs.Fields("Prev_Hist_Apr").Value) Then totalbalance = totalbalance + me1_rs.Fields("Prev_Hist_Apr").Value
                            If Not IsDBNull(me1_rs.Fields("Prev_Hist_May").Value) Then totalbalance = totalbalance + me1_rs.Fields("Prev_Hist_May").Value
                            If Not IsDBNull(me1_rs.Fields("Prev_Hist_Jun").Value) Then totalbalance = totalbalance + me1_rs.Fields("Prev_Hist_Jun").Value
                            If Not IsDBNull(me1_rs.Fields("Prev_Hist_Jul").Value) Then totalbalance = totalbalance + me1_rs.Fields("Prev_Hist_Jul").Value
                            If Not IsDBNull(me1_rs.Fields("Prev_Hist_Aug").Value) Then totalbalance = totalbalance + me1_rs.Fields("Prev_Hist_Aug").Value
                            If Not IsDBNull(me1_rs.Fields("Prev_Hist_Sep").Value) Then totalbalance = totalbalance + me1_rs.Fields("Prev_Hist_Sep").Value
                            If Not IsDBNull(me1_rs.Fields("Prev_Hist_Oct").Value) Then totalbalance = totalbalance + me1_rs.Fields("Prev_Hist_Oct").Value
                            If Not IsDBNull(me1_rs.Fields("Prev_Hist_Nov").Value) Then totalbalance = totalbalance + me1_rs.Fields("Prev_Hist_Nov").Value
                            If Not IsDBNull(me1_rs.Fields("Prev_Hist_Dec").Value) Then totalbalance = totalbalance + me1_rs.Fields("Prev_Hist_Dec").Value
                            If Not IsDBNull(me1_rs.Fields("Prev_YTD").Value) Then totalbalance = totalbalance + me1_rs.Fields("Prev_YTD").Value

                            OperatingTable(i).Total_1 = 0

                            ' When consolidating, matching rows from each property add up;
                            ' otherwise the value is replaced.
                            If frmReports.ckConsolidate.Checked Then
                                OperatingTable(i).Total_2 = OperatingTable(i).Total_2 + totalbalance
                            Else
                                OperatingTable(i).Total_2 = totalbalance
                            End If
                        Else

                            ' Balances are fetched for the PropertyID argument, with the first
                            ' column from StartDate and the second from StartDate2, both up to
                            ' EndDate. Each is then added onto the entry.
                            TotalBal_1 = GetBalance(StartDate, EndDate, True, me1_rs.Fields("Account").Value, GroupID, PropertyID, False)
                            TotalBal_2 = GetBalance(StartDate2, EndDate, True, me1_rs.Fields("Account").Value, GroupID, PropertyID, False)
                            OperatingTable(i).Total_1 = OperatingTable(i).Total_1 + TotalBal_1
                            OperatingTable(i).Total_2 = OperatingTable(i).Total_2 + TotalBal_2

                        End If
                    End If

                End If

            Next i

            me1_rs.MoveNext()

        Loop
        ' Final write: this covers the last property when not consolidating, or the whole group
        ' when consolidating.
        TakeTotals(NetIndex, SqFt, NetIndex, mainds, ctr2, "", EndDate)

        If frmReports.ckConsolidate.Checked = True Then

        End If

        ' Closes the recordsets and the databases opened above.
        ownerprop.Close()
        dstrans.Close()
        Prop.Close()
        me1_rs.Close()
        dbSource.Close()
        dbtemp.Close()

        ownerprop = Nothing
        dstrans = Nothing
        me1_rs = Nothing
        dbSource = Nothing
        dbtemp = Nothing

    End Sub

    ''' <summary>
    ''' Writes one Details row for entry I. ID is Guid.Empty when consolidating, otherwise the
    ''' entry's GrpProp. Code is Count after it is advanced, so it rises with every row written in
    ''' the run.
    ''' </summary>
    Public Sub CreateAccountLine(ByVal I As Integer, ByRef dbTemp As Recordset, ByVal EndDate As Date, ByRef Count As Integer, ByVal acctnumber As String)
        Dim testspace As String
        Dim TotalPercent_1 As String
        Dim TotalPercent_2 As String
        dbTemp.AddNew()
        Count = Count + 1

        ' The report date is stored from its short-date text.
        dbTemp.Fields("Select_Date").Value = EndDate.ToShortDateString
        If frmReports.ckConsolidate.Checked = True Then
            dbTemp.Fields("ID").Value = Guid.Empty
        Else
            dbTemp.Fields("ID").Value = OperatingTable(I).GrpProp
        End If
        dbTemp.Fields("Code").Value = Count
        dbTemp.Fields("Description").Value = OperatingTable(I).AcctDesc
        ' An option text not listed here leaves the account and both percent values unset.
        Select Case frmReports.cmbOpt1.Text
            Case "No Percentages/No Account Numbers"
                testspace = ""
                TotalPercent_1 = ""
                TotalPercent_2 = ""
            Case "Account Numbers Only"
                testspace = acctnumber
                TotalPercent_1 = ""
                TotalPercent_2 = ""
            Case "Account Numbers and Percentages"
                testspace = acctnumber
                ' "p" is the .NET percent format string, which multiplies by 100 itself, so the
                ' percent (25 for a quarter) is divided by 100 first. "c2" is currency with two
                ' decimals in the current culture, for amounts and amounts per square foot.
                TotalPercent_1 = (OperatingTable(I).Percent_1 / 100).ToString("p")
                TotalPercent_2 = (OperatingTable(I).Percent_2 / 100).ToString("p")
            Case "Account Numbers and Per Sq Ft"
                testspace = acctnumber
                TotalPercent_1 = OperatingTable(I).Percent_1.ToString("c2")
                TotalPercent_2 = OperatingTable(I).Percent_2.ToString("c2")
            Case "Per Sq Ft/No Account Numbers"
                testspace = ""
                TotalPercent_1 = OperatingTable(I).Percent_1.ToString("c2")
                TotalPercent_2 = OperatingTable(I).Percent_2.ToString("c2")
            Case "Percentages/No Account Numbers"
                testspace = ""
                TotalPercent_1 = (OperatingTable(I).Percent_1 / 100).ToString("p")
                TotalPercent_2 = (OperatingTable(I).Percent_2 / 100).ToString("p")
        End Select
        dbTemp.Fields("Account").Value = testspace
        dbTemp.Fields("Percent_1").Value = TotalPercent_1
        dbTemp.Fields("Percent_2").Value = TotalPercent_2
        ' Amounts are written as currency text in the current culture; 1234.5 becomes "$1,234.50"
        ' under US settings.
        dbTemp.Fields("Total_1").Value = OperatingTable(I).Total_1.ToString("c2")
        dbTemp.Fields("Total_2").Value = OperatingTable(I).Total_2.ToString("c2")

        dbTemp.Update(UpdateCriteriaEnum.dbUpdateRegular, False)

    End Sub

    ''' <summary>
    ''' Writes an underline row under both amount columns. As in the other separator rows, ID is set
    ''' only when consolidating and is otherwise left unassigned, unlike account rows.
    ''' </summary>
    Public Sub CreateSolidLine(ByRef dbTemp As Recordset, ByVal EndDate As Date, ByRef Count As Integer)

        dbTemp.AddNew()
        Count = Count + 1

        dbTemp.Fields("Select_Date").Value = EndDate.ToShortDateString
        If frmReports.ckConsolidate.Checked = True Then
            dbTemp.Fields("ID").Value = Guid.Empty
        Else
        End If
        dbTemp.Fields("Code").Value = Count
        dbTemp.Fields("Account").Value = ""
        dbTemp.Fields("Description").Value = ""
        dbTemp.Fields("Total_1").Value = "_____________"
        dbTemp.Fields("Total_2").Value = "_____________"
        dbTemp.Fields("Percent_1").Value = ""
        dbTemp.Fields("Percent_2").Value = ""

        dbTemp.Update(UpdateCriteriaEnum.dbUpdateRegular, False)

    End Sub

    ''' <summary>
    ''' Writes a double-rule row, used under net rows and above default cash rows.
    ''' </summary>
    Public Sub CreateEqualLine(ByRef dbTemp As Recordset, ByVal EndDate As Date, ByRef Count As Integer)

        dbTemp.AddNew()
        Count = Count + 1

        dbTemp.Fields("Select_Date").Value = EndDate.ToShortDateString
        If frmReports.ckConsolidate.Checked = True Then
            dbTemp.Fields("ID").Value = Guid.Empty
        Else
        End If

        dbTemp.Fields("Code").Value = Count
        dbTemp.Fields("Account").Value = ""
        dbTemp.Fields("Description").Value = ""
        dbTemp.Fields("Total_1").Value = "============="
        dbTemp.Fields("Total_2").Value = "============="
        dbTemp.Fields("Percent_1").Value = ""
        dbTemp.Fields("Percent_2").Value = ""

        dbTemp.Update(UpdateCriteriaEnum.dbUpdateRegular, False)

    End Sub

    ''' <summary>
    ''' Writes an empty spacer row. It still uses a Code value, so the rows around it keep their
    ''' order.
    ''' </summary>
    Public Sub CreateBlankline(ByRef dbTemp As Recordset, ByVal EndDate As Date, ByRef Count As Integer)

        dbTemp.AddNew()
        Count = Count + 1

        dbTemp.Fields("Select_Date").Value = EndDate.ToShortDateString
        If frmReports.ckConsolidate.Checked = True Then
            dbTemp.Fields("ID").Value = Guid.Empty
        Else
        End If

        dbTemp.Fields("Code").Value = Count
        dbTemp.Fields("Account").Value = ""
        dbTemp.Fields("Description").Value = ""
        dbTemp.Fields("Total_1").Value = ""
        dbTemp.Fields("Total_2").Value = ""
        dbTemp.Fields("Percent_1").Value = ""
        dbTemp.Fields("Percent_2").Value = ""

        dbTemp.Update(UpdateCriteriaEnum.dbUpdateRegular, False)

    End Sub

    ''' <summary>
    ''' Writes a dashed rule row, placed above and below subtotal rows.
    ''' </summary>
    Public Sub CreateDashline(ByRef dbTemp As Recordset, ByVal EndDate As Date, ByRef Count As Integer)
        dbTemp.AddNew()
        Count = Count + 1

        dbTemp.Fields("Select_Date").Value = EndDate.ToShortDateString
        If frmReports.ckConsolidate.Checked = True Then
            dbTemp.Fields("ID").Value = Guid.Empty
        Else
        End If

        dbTemp.Fields("Code").Value = Count
        dbTemp.Fields("Account").Value = ""
        dbTemp.Fields("Description").Value = ""
        dbTemp.Fields("Total_1").Value = " - - - - - - - - -"
        dbTemp.Fields("Total_2").Value = " - - - - - - - - -"
        dbTemp.Fields("Percent_2").Value = ""
        dbTemp.Fields("Percent_1").Value = ""

        dbTemp.Update(UpdateCriteriaEnum.dbUpdateRegular, False)


    End Sub

    ''' <summary>
    ''' Fills OperatingTable for the property and returns the last index filled (0 if nothing was
    ''' loaded). Accounts in the income or expense range come first, in account order. Other
    ''' accounts flagged for statements follow as type X.
    ''' </summary>
    Public Function LoadOperatingTable(ByVal GroupID As System.Guid, ByVal PropertyId As System.Guid) As Integer
        ' Opens its own engine and connection to the main database, separate from the caller's.
        Dim dbengine As New DBEngine
        dbengine.SystemDB = "System.mdw"
        Dim Account As Long
        Dim ExpenseLow As Long
        Dim ExpenseHigh As Long
        Dim ctr As Integer
        Dim IncLow As Long
        Dim IncHigh As Long
        Dim db As Database
        Dim Gr As Recordset
        Dim rsAccounts As Recordset
        Dim Crit As String
        Dim RS As Recordset


        db = dbengine.OpenDatabase(gBRIDEVIKDatabase)

        Crit = "Select * from Checkbook where ID = '" & GroupID.ToString & "'"
        Gr = db.OpenRecordset(Crit)

        ' With more than one Checkbook row for the group, the function ends returning 0, so the
        ' callers' loops cover only slot 0.
        If Gr.RecordCount > 1 Then
            Exit Function
        End If

        ' Accounts of this group and property in account order, which sets the order of the
        ' printed lines.
        Crit = "Select * from GLAccts where GLAccts.Group_ID = '" & GroupID.ToString & "' and GLAccts.Property_ID = '" & PropertyId.ToString & "' "
        Crit = Crit & " ORDER by GLAccts.GRoup_id, Glaccts.Property_ID, Glaccts.Account"

        rsAccounts = db.OpenRecordset(Crit)
        ctr = 0

        ' The ranges are inclusive. With income 4000 to 4999 and expense 5000 to 6999, account
        ' 4500 is loaded as I, 5500 as E, and 3000 is skipped.
        IncHigh = CType(Gr.Fields("Income_High").Value, Long)
        IncLow = CType(Gr.Fields("Income_Low").Value, Long)
        ExpenseHigh = CType(Gr.Fields("Expense_High").Value, Long)
        ExpenseLow = CType(Gr.Fields("Expense_Low").Value, Long)

        rsAccounts.MoveFirst()

        Do Until rsAccounts.EOF
            Account = CLng(rsAccounts.Fields("Account").Value)
            If (Account >= IncLow And Account <= IncHigh) Or (Account >= ExpenseLow And Account <= ExpenseHigh) Then
                ctr = ctr + 1
                ' Loading stops once the table is full, after 500 entries.
                If ctr > UBound(OperatingTable) Then
                    Return ctr
                End If
                ' Looks the same account up again; if no row comes back, loading ends early.
                RS = db.OpenRecordset("Select * from GLACCts  where GLAccts.Group_ID = '" & GroupID.ToString & "' and GLAccts.Property_ID = '" & PropertyId.ToString & "' and  GLAccts.Account  ='" & Account.ToString & "'")
                If RS.RecordCount() = 0 Then
                    Return ctr
                End If

                ' The first flag that is set decides the type, in this order: header, subtotal,
                ' total, potential, operating, net, default cash, and otherwise a plain account.
                If rsAccounts.Fields("Header").Value = True Then
                    OperatingTable(ctr).RecordType = "H"
                ElseIf rsAccounts.Fields("SubTotal").Value = True Then
                    OperatingTable(ctr).RecordType = "S"
                ElseIf rsAccounts.Fields("Total").Value = True Then
                    OperatingTable(ctr).RecordType = "T"
                ElseIf rsAccounts.Fields("Potential").Value = True Then
                    OperatingTable(ctr).RecordType = "R"
                ElseIf rsAccounts.Fields("Operating").Value = True Then
                    OperatingTable(ctr).RecordType = "F"
                ElseIf rsAccounts.Fields("Net").Value = True Then
                    OperatingTable(ctr).RecordType = "Z"
                ElseIf rsAccounts.Fields("DefaultCash").Value = True Then
                    OperatingTable(ctr).RecordType = "D"

                Else
                    OperatingTable(ctr).RecordType = "A"
                End If
                ' The Long account number is stored as text, which the main loop compares with the
                ' account field's text.
                OperatingTable(ctr).Acct = Account
                OperatingTable(ctr).Level = rsAccounts.Fields("Level").Value
                OperatingTable(ctr).AcctDesc = rsAccounts.Fields("Description").Value
                OperatingTable(ctr).Total_1 = 0
                OperatingTable(ctr).Percent_1 = 0
                OperatingTable(ctr).Total_2 = 0
                OperatingTable(ctr).Percent_2 = 0
                ' An account that lies in both ranges counts as income, because the income range
                ' is tested first.
                If Account >= IncLow And Account <= IncHigh Then
                    OperatingTable(ctr).OpType = "I"
                Else
                    OperatingTable(ctr).OpType = "E"
                End If

            End If
            rsAccounts.MoveNext()

        Loop

        rsAccounts.Close()
        Dim NetIndex As Long = ctr

        ' Accounts from OtherAccts flagged for statements, for the whole group, are added after
        ' the range accounts as X entries. Their Level and OpType are not set here.
        Crit = "Select * from OtherAccts where Group_Id ='" & GroupID.ToString & "' and Statements = true"

        RS = db.OpenRecordset(Crit)
        If RS.RecordCount > 0 Then
            RS.MoveFirst()

            Do Until RS.EOF

                ctr = ctr + 1
                ' Stops adding when the table is full.
                If ctr > UBound(OperatingTable) Then
                    Exit Do
                End If

                ' These entries carry the group ID, which CreateAccountLine writes to the ID
                ' column when not consolidating.
                OperatingTable(ctr).GrpProp = GroupID
                OperatingTable(ctr).Acct = RS.Fields("Account").Value.ToString
                OperatingTable(ctr).AcctDesc = RS.Fields("Description").Value
                OperatingTable(ctr).Total_1 = 0
                OperatingTable(ctr).Total_2 = 0
                OperatingTable(ctr).Percent_1 = 0
                OperatingTable(ctr).Percent_2 = 0
                OperatingTable(ctr).RecordType = "X"

                RS.MoveNext()

            Loop

        End If

        rsAccounts = Nothing
        dbengine = Nothing

        ' Returns the last slot filled, counting the X entries.
        Return ctr

    End Function

    Public Structure CustRep
        Dim Table As String
        Dim pCurrent As String
        Dim pSelect As String
        Dim pAll As String
        Dim pReport As String
    End Structure

End Module
