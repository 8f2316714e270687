''' <summary>
''' Closes and re-opens fiscal years for the checkbook row that frmMain.CheckBookBindingSource
''' currently points at, and shows progress in TextBox1 and the status strip. ClosePreviousYear can
''' back up the database and roll budgets forward, then walks every property in the group and its GL
''' accounts, posting opening entries dated one year after Fiscal_Begin through CreateStartingJE,
''' with the balancing amount going to the retained earnings account. If no error occurred, it then
''' moves the row's fiscal dates forward a year and saves them with CheckBookTableAdapter.
''' OpenPreviousYear only moves those dates back a year. When SplitContainer1.Panel1 is collapsed,
''' the form runs the close by itself once shown and skips the backup, the budget rollover and the
''' date change.
''' </summary>
Public Class frmAnnualClose

    ''' <summary>
    ''' Runs entirely on the UI thread, calling Refresh so progress text repaints. Any exception in
    ''' the main Try stops the remaining properties and sets bError, which leaves the fiscal dates
    ''' unchanged; entries already created for earlier properties are not undone here.
    ''' </summary>
    Public Sub ClosePreviousYear()
        'This is a routine for Closing the Books At the end of the Year
        'It is to complement the EndYearProc for Assets
        'Purpose: Express Close (Balance) Retained Earnings as of Beginning of next year
        'Procedure:
        '       -restype(RE) Acct is posted on the first day of each fiscal year with a JE
        '       for the previous years net profit
        '       -revenue and Expense accounts Start  with 0 balance on the first day of each
        '       fiscal year
        '       -All Assets and Liabilities Accts post the last years ending balance as the First JE of the next fiscal Year
        Dim rs As DAO.Recordset, rsAccts As DAO.Recordset, dbs As DAO.Database, dbEngine As DAO.DBEngine, dStartDate As Date
        Dim dEndDate As Date, sAcct As String, dBalance As Decimal, rsTempAccts As DAO.Recordset
        Dim strAssetHigh As String, strAssetLow As String, bError As Boolean
        Dim bErr As Boolean
        Dim strIncomeLow As String, strIncomeHigh As String, strExpenseHigh As String, strExpenseLow As String
        Dim decEquity As Decimal, decAsset As Decimal
        Dim strLiabilityLow As String, strLiabilityHigh As String, strEquityLow As String, strEquityHigh As String, decLiab As Decimal
        Dim strRetEarnings As String
        Dim curPeriod As String, dtStartNewYear As DateTime, strBackup As String, oBackupPath As Object
        Dim iCurFiscalYear As Integer

        'update interface
        My.Application.DoEvents()
        ToolStripProgressBar1.ProgressBar.Value = 0
        TextBox1.Text = "Preparing to backup the database..."
        ToolStripStatusLabel1.Text = "Initializing... "
        Me.Refresh()

        ' The backup runs only when the box is checked and the options panel is visible. A failed
        ' backup is reported but does not stop the close, because bError is reset afterwards.
        If ckBackup.Checked And Not Me.SplitContainer1.Panel1Collapsed Then
            ToolStripStatusLabel1.Text = "Backup..."
            ' The file name uses one less than the row's current Fiscal_Year.
            iCurFiscalYear = frmMain.CheckBookBindingSource.Current("Fiscal_Year") - 1
            oBackupPath = System.IO.Path.Combine(GetParentPath(My.Application.Info.DirectoryPath), "Backups")
            ' The name is "EOY", that year, "-", today as yyMMdd, "-", the database file name
            ' without extension, then ".bku".
            strBackup = "EOY" & iCurFiscalYear.ToString & "-" & _
                        Format(Now.Date, "yyMMdd") & "-" & System.IO.Path.GetFileNameWithoutExtension(gBRIDEVIKDatabase) & ".bku"
            If modBackup.BackupFile(gBRIDEVIKDatabase, oBackupPath, strBackup, ToolStripProgressBar1, False) Then
                'success message
                ToolStripProgressBar1.ProgressBar.Value = 100
                ToolStripStatusLabel1.Text = "Backup of '" & gBRIDEVIKDatabase.ToString & "' Complete."
                Me.TextBox1.AppendText(vbNewLine & "Backup Complete.")
                Me.Refresh()
            Else
                'fail message
                ToolStripStatusLabel1.Text = "Backup of '" & gBRIDEVIKDatabase.ToString & "' Failed. Contact Technical Support."
                Me.TextBox1.AppendText(vbNewLine & "Backup Failed. Contact Technical Support.")
                Me.Refresh()
            End If
        End If

        ' bError is cleared here, so only the calculation, budget and posting steps below can
        ' block the date change.
        bError = False
        ToolStripStatusLabel1.Text = "Calculating..."
        Me.Refresh()
        dbEngine = New DAO.DBEngine
        dbEngine.SystemDB = "System.mdw"
        decAsset = 0
        decLiab = 0
        decEquity = 0

        ' The range bounds are strings, so every later range test compares account codes character
        ' by character rather than numerically; for example "150" falls between "1000" and "1999".
        strAssetHigh = frmMain.CheckBookBindingSource.Current("Assets_High")
        strAssetLow = frmMain.CheckBookBindingSource.Current("Assets_Low")
        strLiabilityLow = frmMain.CheckBookBindingSource.Current("Liab_Low")
        strLiabilityHigh = frmMain.CheckBookBindingSource.Current("Liab_High")
        strEquityHigh = frmMain.CheckBookBindingSource.Current("Equity_high")
        strEquityLow = frmMain.CheckBookBindingSource.Current("Equity_low")
        strIncomeLow = frmMain.CheckBookBindingSource.Current("Income_Low")
        strIncomeHigh = frmMain.CheckBookBindingSource.Current("Income_High")
        strExpenseHigh = frmMain.CheckBookBindingSource.Current("Expense_high")
        strExpenseLow = frmMain.CheckBookBindingSource.Current("Expense_low")
        dStartDate = frmMain.CheckBookBindingSource.Current("Fiscal_Begin")
        dEndDate = frmMain.CheckBookBindingSource.Current("Fiscal_end")

        ' The global group id is filled from the current checkbook row only when it has not been
        ' set yet; every query and posting below uses it.
        If modGeneral.guGroupID = Nothing Then
            modGeneral.guGroupID = frmMain.CheckBookBindingSource.Current("id")
        End If

        Dim sCOAGroupID As Guid
        Dim dbsMain As DAO.Database = Nothing
        Try


            ' This first connection is kept as dbsMain and stays open for the property and
            ' OtherAccts recordsets, while each property pass opens its own connection for its
            ' accounts.
            dbs = dbEngine.OpenDatabase(gBRIDEVIKDatabase)  'Open the database
            dbsMain = dbs
            ' Each property returned drives one pass of the loop below and one retained earnings
            ' entry.
            rs = dbs.OpenRecordset("select * from property where Group_ID = '" & guGroupID.ToString & "' order by Property_Name ASC")  'Open the list of units
            ' Every opening entry is dated one year after the closing year's Fiscal_Begin, which
            ' is the first day of the next fiscal year.
            dtStartNewYear = DateAdd(DateInterval.Year, 1, frmMain.CheckBookBindingSource.Current("Fiscal_Begin"))
            ' The OtherAccts rows are read once for the whole group and matched by account number
            ' alone, so a listed account is treated the same way under every property.
            rsTempAccts = dbs.OpenRecordset("Select * from OtherAccts where Group_ID = '" & guGroupID.ToString & "' and Balance")
            'For each Property
            '   -get net profit for the year
            '   -post it to Retained Earnings on the first day of the next Year
            Do Until rs.EOF
                'open up and reset variables
                decAsset = 0
                decLiab = 0
                decEquity = 0

                TextBox1.AppendText(vbNewLine & "Calculating EOY Totals for " & rs.Fields("Property_Name").Value)
                TextBox1.AppendText(vbNewLine & "Creating Fiscal Start Totals:")

                ' Takes 36 characters starting at index 7 of the property ID text and parses them
                ' as a Guid; text that is too short or badly formed throws into the outer Catch,
                ' and the close fails.
                sCOAGroupID = New Guid(rs.Fields("ID").Value.ToString.Substring(7, 36))

                ' On the first pass dbs is still dbsMain and stays open; on later passes the
                ' previous pass's connection is closed before a new one is opened.
                If Not dbs Is dbsMain Then dbs.Close()
                dbs = dbEngine.OpenDatabase(gBRIDEVIKDatabase)  'Open the database
                'rsAccts contains the accounts of the property
                rsAccts = dbs.OpenRecordset("Select * from GLAccts where Property_Id = '" & sCOAGroupID.ToString & "' order by Account ASC")

                'Find the Default RetainedEarnings Acct
                strRetEarnings = GetDefaultAccount(guGroupID, AcctType.RetainedEarnings)
                curPeriod = GetDefaultAccount(guGroupID, AcctType.CurrentEarnings)

                Debug.Print(rs.Fields("Property_Name").Value)

                'For each Account
                '   -if it is an ASSET OR A LIABILITY then get balance for last fiscal year
                '   -if it is INCOME or EXPENSE then start Year at Zero
                '   -compute amount for the year ending Retained Earnings
                '   -Post the beginning balances (if any)
                If rsAccts.RecordCount > 0 Then
                    rsAccts.MoveFirst()
                    Do Until rsAccts.EOF 'Until last account
                        sAcct = rsAccts.Fields("Account").Value

                        dBalance = 0
                        ' Budget rollover runs only when ckSkip is checked and the panel is
                        ' visible. For each month the current budget moves to the previous budget,
                        ' the projected budget becomes the current budget, and the projected
                        ' budget is cleared to 0. An exception skips the remaining months of that
                        ' account, but the close goes on and bError later blocks the date change.
                        If ckSkip.Checked And Not Me.SplitContainer1.Panel1Collapsed Then
                            'budget changes can no longer be undone. don't see them as a necessary option.

                            Try
                                Dim StartString As String
                                For X As Integer = 1 To 12
                                    ' The field names come from the first three letters of
                                    ' GetMonth(X); for a month name beginning "Jan" they are
                                    ' Budg_Jan, Prev_Budg_Jan and Proj_Budg_Jan.
                                    StartString = GetMonth(X).Substring(0, 3)
                                    Dim statBudget As String = "Budg_" & StartString
                                    Dim statPreviousBudget As String = "Prev_Budg_" & StartString
                                    Dim statProjBudget As String = "Proj_Budg_" & StartString
                                    rsAccts.Edit()
                                    'copy current budget to prev budget
                                    If Not rsAccts.Fields(statBudget).Value Is Nothing Then
                                        rsAccts.Fields(statPreviousBudget).Value = rsAccts.Fields(statBudget).Value
                                    Else
                                        rsAccts.Fields(statPreviousBudget).Value = 0
                                    End If
                                    'copy projected budget to current budget
                                    If Not rsAccts.Fields(statProjBudget).Value Is Nothing Then
                                        rsAccts.Fields(statBudget).Value = rsAccts.Fields(statProjBudget).Value
                                    Else
                                        rsAccts.Fields(statBudget).Value = 0
                                    End If
                                    'clear proj budget
                                    rsAccts.Fields(statProjBudget).Value = 0
                                    rsAccts.Update(1)
                                Next
                            Catch ex As Exception
                                bError = True
                            End Try
                        End If

                        'This is the temporary fix. anyone that needs their EOY JE duplicated needs to be listed here with their other account number.
                        bErr = False
                        ' Only asset, liability and equity accounts are checked against the
                        ' OtherAccts list, and bErr marks a match.
                        If ((sAcct >= strAssetLow) And (sAcct <= strAssetHigh)) Or ((sAcct >= strLiabilityLow) And (sAcct <= strLiabilityHigh)) Or ((sAcct >= strEquityLow) And (sAcct <= strEquityHigh)) Then 'ASSETS OR LIABILITIES
                            If rsTempAccts.RecordCount > 0 Then
                                rsTempAccts.MoveFirst()
                                Do Until rsTempAccts.EOF
                                    If rsTempAccts.Fields("Account").Value = sAcct Then
                                        bErr = True
                                        Exit Do
                                    End If
                                    rsTempAccts.MoveNext()
                                Loop
                            End If
                        End If
                        If sAcct = "2100" Then Debug.Print(sCOAGroupID.ToString)

                        ' Flagged accounts, income, expense and the current earnings account all
                        ' open the new year at 0. This test runs before the range tests below, so
                        ' an account caught here is never carried forward even if it also lies in
                        ' the asset range.
                        If bErr Or ((sAcct >= strIncomeLow) And (sAcct <= strIncomeHigh)) Or ((sAcct >= strExpenseLow) And (sAcct <= strExpenseHigh)) Or sAcct = curPeriod Then 'INCOME, EXPENSE, EQUITY
                            CreateStartingJE(guGroupID, sCOAGroupID, sAcct, 0, dtStartNewYear)
                        Else

                            ' The carried amount is the account's balance over the closing year,
                            ' from Fiscal_Begin to Fiscal_end as they stood before the dates
                            ' change.
                            dBalance = GetBalance(dStartDate, dEndDate, True, sAcct, guGroupID, sCOAGroupID, False) 'get the starting amount for next year

                            ' Assets are posted as returned and added to decAsset, liabilities are
                            ' negated and then posted and added to decLiab, and equity other than
                            ' retained earnings is posted unchanged and also added to decLiab. The
                            ' retained earnings account is skipped here because it is posted once
                            ' per property after the loop. An account outside all ranges opens at
                            ' 0.
                            If (sAcct >= strAssetLow) And (sAcct <= strAssetHigh) Then 'Track the change in A for the year
                                CreateStartingJE(guGroupID, sCOAGroupID, sAcct, dBalance, dtStartNewYear)
                                decAsset = decAsset + dBalance
                            ElseIf (sAcct >= strLiabilityLow) And (sAcct <= strLiabilityHigh) Then
                                dBalance = -dBalance                                        'Reverse the balance of the Liability Acct
                                CreateStartingJE(guGroupID, sCOAGroupID, sAcct, dBalance, dtStartNewYear)
                                Debug.Print(dBalance.ToString)
                                decLiab = decLiab + dBalance
                            ElseIf (sAcct >= strEquityLow) And (sAcct <= strEquityHigh) Then
                                If sAcct <> strRetEarnings Then
                                    decLiab = decLiab + dBalance
                                    CreateStartingJE(guGroupID, sCOAGroupID, sAcct, dBalance, dtStartNewYear)
                                End If
                            Else
                                CreateStartingJE(guGroupID, sCOAGroupID, sAcct, 0, dtStartNewYear)
                            End If

                            ' Rounding happens after posting and after the totals are updated, so
                            ' it affects only the logged figure; zero balances are not logged.
                            If dBalance <> 0 Then
                                dBalance = Math.Round(dBalance, 2)
                                TextBox1.AppendText(vbNewLine & "       " & sAcct & ": " & dBalance.ToString)
                            End If
                        End If

                        rsAccts.MoveNext()
                    Loop
                End If
                ' The accounts recordset is closed on every pass before the next property's
                ' connection replaces dbs.
                rsAccts.Close()

                Dim decRetEarnings As Decimal = 0
                ' Retained earnings receive assets minus the liability and equity total. For
                ' example, assets of 5000, a liability balance of -3000 (negated to 3000) and an
                ' equity balance of 500 give decLiab 3500, so 1500 is posted.
                CreateStartingJE(guGroupID, sCOAGroupID, strRetEarnings, decAsset - decLiab, dtStartNewYear)         'RETAINED EARNINGS

                TextBox1.AppendText(vbNewLine & "       Calculating Retained Earnings: " & (decAsset - decLiab).ToString & vbNewLine)

                ' Moves the caret to the end so the log stays scrolled to the newest line.
                TextBox1.SelectionLength = 0
                TextBox1.SelectionStart = TextBox1.Text.Length
                TextBox1.ScrollToCaret()

                rs.MoveNext()
            Loop


            ' Each Close sits in its own Try so that a recordset already closed, such as rsAccts
            ' at the end of the loop, does not stop the remaining cleanup.
            Try
                rsAccts.Close()
            Catch ex As Exception

            End Try
            Try
                rs.Close()
            Catch ex As Exception

            End Try
            Try
                rsTempAccts.Close()
            Catch ex As Exception

            End Try
            Try
                rs.Close()
            Catch ex As Exception

            End Try
        Catch ex As Exception
            ' The error message replaces the whole log instead of being appended to it.
            bError = True
            TextBox1.Text = "Error during Close. Please contact Technical Support'"
            Me.Refresh()
        End Try
        Try
            ' The per-property connection is closed only when it is not dbsMain, and dbsMain is
            ' closed separately after it.
            If Not dbs Is dbsMain Then dbs.Close()
        Catch ex As Exception

        End Try
        Try
            dbsMain.Close()
        Catch ex As Exception

        End Try

        rsTempAccts = Nothing
        rsAccts = Nothing
        rs = Nothing
        dbs = Nothing
        dbEngine = Nothing

        ' In collapsed mode only the JEs are posted. The fiscal dates are never advanced, and the
        ' success message is shown when no error occurred.
        If Not Me.SplitContainer1.Panel1Collapsed Then
            ' Any error, including one in the budget rollover, leaves the row's fiscal dates where
            ' they were.
            If Not bError Then
                'the actual date change part of this
                ToolStripStatusLabel1.Text = "Changing Dates..."
                TextBox1.AppendText(vbNewLine & "Changing dates.")
                Me.Refresh()
                ' Passing the dates through ToShortDateString before storing them as Date drops
                ' any time-of-day part.
                Dim convertedFiscalBegin As Date = DateAdd(DateInterval.Year, 1, frmMain.CheckBookBindingSource.Current("Fiscal_Begin")).ToShortDateString

                Dim convertedFiscalEnd As Date = DateAdd(DateInterval.Year, 1, frmMain.CheckBookBindingSource.Current("Fiscal_End")).ToShortDateString

                ' PostAfterDate becomes the day before the new Fiscal_Begin, which is the last day
                ' of the year just closed; updateButtons takes the re-open year from it.
                Dim convertedPostDate As Date = DateAdd(DateInterval.Day, -1, convertedFiscalBegin).ToShortDateString

                Dim fiscalYearNew As Integer = frmMain.CheckBookBindingSource.Current("Fiscal_Year") + 1

                frmMain.CheckBookBindingSource.Current("Fiscal_Year") = fiscalYearNew
                frmMain.CheckBookBindingSource.Current("Fiscal_Begin") = convertedFiscalBegin
                frmMain.CheckBookBindingSource.Current("Fiscal_End") = convertedFiscalEnd
                frmMain.CheckBookBindingSource.Current("PostAfterDate") = convertedPostDate

                ' EndEdit commits the edits to the bound row, and the table adapter then writes
                ' the CheckBook table back to the database.
                frmMain.CheckBookBindingSource.EndEdit()
                frmMain.CheckBookTableAdapter.Update(frmMain._2008dataDataSet.CheckBook)
                TextBox1.AppendText(vbNewLine & "Previous year closed. Happy Fiscal New Year!")


            Else
                TextBox1.AppendText(vbNewLine & "Close Failed.")
            End If
        ElseIf Not bError Then
            TextBox1.AppendText(vbNewLine & "Previous year closed. Happy Fiscal New Year!")
        Else
            TextBox1.AppendText(vbNewLine & "Close Failed.")
        End If

        ToolStripStatusLabel1.Text = "Done."
        Me.Refresh()
        ' The dates are refreshed in both modes, but button captions only change when the panel is
        ' visible.
        UpdateDates()
        If Not Me.SplitContainer1.Panel1Collapsed Then
            updateButtons()
        End If
    End Sub

    ''' <summary>
    ''' Handles btnClose. The button is disabled after one run so the same form cannot post a second
    ''' set of opening entries; BtnOpen stays as it was.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ClosePreviousYear()
        btnClose.Enabled = False
    End Sub


    ''' <summary>
    ''' Re-enables frmMain's menus however this form is closed.
    ''' </summary>
    Private Sub frmAnnualClose_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmMain.EnableMenus()
    End Sub

    ''' <summary>
    ''' Shows what closing and re-opening mean, then fills in the captions and dates from the
    ''' current checkbook row.
    ''' </summary>
    Private Sub frmAnnualClose_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        TextBox1.Text = "Closing the previous fiscal year prevents changes to that year and creates a special backup."
        TextBox1.Text += vbNewLine & vbNewLine & "    -Before the year is closed, you can make changes or additions." & vbNewLine & vbNewLine & _
                         "    -Once it is closed, you can still report and view its data."
        TextBox1.Text += vbNewLine & vbNewLine & "    -The close can be reversed." & vbNewLine & vbNewLine & _
                         "    -Be sure that all transactions for the previous year have been recorded before closing."
        TextBox1.Text += vbNewLine & vbNewLine & "    -Re-Opening will allow new changes, but may destroy information for the year before that, if that data was imported."

        updateButtons()
        UpdateDates()
    End Sub

    ''' <summary>
    ''' The form is disposed right after closing, so it cannot be shown again.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Reads the current checkbook row into the display boxes; CDate throws if a date field holds
    ''' no value.
    ''' </summary>
    Public Sub UpdateDates()
        txtPostAfter.Text = CDate(frmMain.CheckBookBindingSource.Current("PostAfterDate")).ToShortDateString
        txtFiscalBegin.Text = CDate(frmMain.CheckBookBindingSource.Current("Fiscal_Begin")).ToShortDateString
        txtFiscalEnd.Text = CDate(frmMain.CheckBookBindingSource.Current("Fiscal_end")).ToShortDateString
        txtName.Text = frmMain.CheckBookBindingSource.Current("CheckBook_Name")
    End Sub

    Private Sub BtnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOpen.Click
        OpenPreviousYear()
    End Sub

    ''' <summary>
    ''' Reverses a close only in the checkbook row's dates. Opening entries already posted and
    ''' budgets already rolled over are left as they are. Both buttons are disabled here and nothing
    ''' in this method enables them again or updates their captions.
    ''' </summary>
    Public Sub OpenPreviousYear()
        'This should reverse the closing of the year. It returns the dates to be relevint to the year before. Only changes those dates
        btnClose.Enabled = False
        BtnOpen.Enabled = False
        TextBox1.Text = "Initializing..."
        ToolStripProgressBar1.ProgressBar.Value = 0
        ToolStripStatusLabel1.Text = "Initializing... "

        Dim dtCurFiscalBegin As Date = frmMain.CheckBookBindingSource.Current("Fiscal_Begin")
        Dim iCurFiscalYear As Integer = frmMain.CheckBookBindingSource.Current("Fiscal_Year")
        TextBox1.Text += vbNewLine & "Changing Minimum Posting Date and Fiscal Year"

        frmMain.CheckBookBindingSource.Current("Fiscal_Year") = iCurFiscalYear - 1
        frmMain.CheckBookBindingSource.Current("Fiscal_Begin") = DateAdd(DateInterval.Year, -1, frmMain.CheckBookBindingSource.Current("Fiscal_Begin"))
        frmMain.CheckBookBindingSource.Current("Fiscal_End") = DateAdd(DateInterval.Year, -1, frmMain.CheckBookBindingSource.Current("Fiscal_End"))
        ' This line reads Fiscal_Begin after the line above has moved it back a year, so
        ' PostAfterDate becomes the day before the re-opened year starts; swapping the two lines
        ' would shift it by a year.
        frmMain.CheckBookBindingSource.Current("PostAfterDate") = DateAdd(DateInterval.Day, -1, frmMain.CheckBookBindingSource.Current("Fiscal_Begin"))
        frmMain.CheckBookBindingSource.EndEdit()
        frmMain.CheckBookTableAdapter.Update(frmMain._2008dataDataSet.CheckBook)
        TextBox1.Text += vbNewLine & "Previous year Re-opened. No changes to budgets have been done."
        UpdateDates()
        ToolStripStatusLabel1.Text = "Done... "

    End Sub

    ''' <summary>
    ''' Captions come from the current row: a single year when Fiscal_Begin and Fiscal_end fall in
    ''' the same calendar year, otherwise "begin - end". The re-open caption uses the year of
    ''' PostAfterDate, which after a close is the closed year's last day.
    ''' </summary>
    Public sub updateButtons()
        Dim sTitle As String
        Dim dBegin, dEnd As Date

        dBegin = frmMain.CheckBookBindingSource.Current("Fiscal_Begin")
        dEnd = frmMain.CheckBookBindingSource.Current("Fiscal_end")

        If dBegin.Year = dEnd.Year Then
            sTitle = dBegin.Year.ToString()
        Else
            sTitle = dBegin.Year.ToString & " - " & dEnd.Year.ToString
        End If

        Dim dCloseYear As Object = CDate(frmMain.CheckBookBindingSource.Current("PostAfterDate")).Year.ToString()

        Me.Text = "Annual Close for " & sTitle
        btnClose.Text = "&Close " & sTitle
        BtnOpen.Text = "&Re-Open " & dCloseYear
    End Sub

    ''' <summary>
    ''' In collapsed mode the close starts from Shown rather than Load, so the form is already on
    ''' screen while the log fills.
    ''' </summary>
    Private sub frmAnnualClose_Shown(sender as Object, e As System.EventArgs) Handles MyBase.Shown
        If Me.SplitContainer1.Panel1Collapsed =  True Then
            ClosePreviousYear()
        End If
    End Sub
End Class
