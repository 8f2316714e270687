' Builds a temporary DAO database for a bank reconciliation report and returns its path. A single
' table named Working is defined, created in a new file at the temp path, and then filled from the
' main database. Checks are loaded first and then receipts, each filtered by the current group,
' the end date picked on the form, the selected cash account and the reconciled-status option. The
' work file must be created, closed and reopened before rows are added.
Imports DAO
Imports Microsoft.VisualBasic.Compatibility

Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the work file path in every case, including when the database could not be created
    ''' and no rows were written.
    ''' </summary>
    Public Function BuildBankRec(ByVal ReportBase) As String
        Dim WorkDb As Database
        Dim MainDb As Database
        Dim WorkFile As String
        Dim BRIDEVIKRecordset As Recordset
        Dim WorkRecordset As Recordset
        Dim RCPTDb As Database
        Dim RCPTRecordset As Recordset
        Dim iReports As Integer
        Dim tdfNew As DAO.TableDef
        Dim idxNew As DAO.Index
        Dim intCounter As Integer
        Dim strOrderBy As String
        Dim strSQL As String
        Dim rcptSQL As String
        Dim pos As Integer
        Dim tmp As String
        Dim Datecap As Date

        WorkFile = GetTempPath(ReportBase)
        tdfNew = New TableDef
        idxNew = New Index

        ' Set the name of the TableDef object.
        tdfNew.Name = "Working"

        'Create the required fields and append them to the New TableDefs collection.
        AddDAOField(tdfNew, "Groupid", DataTypeEnum.dbGUID, 0)
        ' The size argument is the text length for text fields; the GUID, date, currency and
        ' boolean fields pass zero.
        AddDAOField(tdfNew, "RecordType", DataTypeEnum.dbText, 1)
        AddDAOField(tdfNew, "SrcCd", DataTypeEnum.dbText, 2)
        AddDAOField(tdfNew, "Checknbr", DataTypeEnum.dbText, 20)
        AddDAOField(tdfNew, "Depositnbr", DataTypeEnum.dbText, 20)
        AddDAOField(tdfNew, "Date", DataTypeEnum.dbDate, 0)
        AddDAOField(tdfNew, "Vendor", DataTypeEnum.dbText, 60)
        AddDAOField(tdfNew, "Amount", DataTypeEnum.dbCurrency, 0)
        AddDAOField(tdfNew, "Reconciled", DataTypeEnum.dbBoolean, 0)

        ' If creation yields Nothing, only the message is shown; no table is appended and nothing
        ' is filled.
        WorkDb = guDBE.CreateDatabase(WorkFile, ";LANGID=0x0409;CP=1252;COUNTRY=0", False)
        If WorkDb Is Nothing Then
            MsgBox("This Report may be in use. Please try again later.")
        Else
            ' The table definition must be appended before the file is closed, so that reopening
            ' the file finds the Working table ready for rows.
            WorkDb.TableDefs.Append(tdfNew)

            WorkDb.Close()
            tdfNew = Nothing
            MainDb = guDBE.OpenDatabase(gBRIDEVIKDatabase)
            WorkDb = guDBE.OpenDatabase(WorkFile)
            Datecap = DateAdd(DateInterval.Year, -1, dtEnd.Value)
            ' Single quotes inside values are doubled so they cannot end the SQL literal. The end
            ' date is written in month/day/year order with the invariant culture, because Jet
            ' reads #...# literals in that order.
            strSQL = "Select * from Checks where Group_ID = '" & Replace(guGroupID.ToString, "'", "''") & "' and Post_Date <= #" & dtEnd.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# And Cash_account = '" & Replace(UsrAcct1.Account.ToString, "'", "''") & "' "
            ' Receipts are taken only when posted (poststatus 1) and carrying a deposit number
            ' above zero.
            rcptSQL = "Select * from Receipts where Group_ID ='" & Replace(guGroupID.ToString, "'", "''") & "' and PostDate <= #" & dtEnd.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and Cash_account ='" & Replace(UsrAcct1.Account.ToString, "'", "''") & "' and poststatus = 1 and DepositNumber >0 "
            WorkRecordset = WorkDb.OpenRecordset("Working")
            intCounter = 0
            With cmbOpt1
                ' "All Items" and any other text add no filter. For "Unreconciled Items", checks
                ' must also have PostStatus 1, which receipts already require.
                Select Case .Text
                    Case "All Items"
                    Case "Unreconciled Items"
                        strSQL = strSQL & " and reconciled = false and PostStatus =1 "
                        rcptSQL = rcptSQL & " and reconciled = false "
                    Case "Reconciled Items"
                        strSQL = strSQL & " and reconciled = True"
                        rcptSQL = rcptSQL & " and reconciled = true"
                End Select
            End With
            ' The ORDER BY clause is added after the optional filters so that it stays at the end
            ' of the statement.
            strSQL = strSQL & " order by Check_nbr ASC"
            rcptSQL = rcptSQL & " order by DepositNumber Asc"

            BRIDEVIKRecordset = MainDb.OpenRecordset(strSQL)
            ' MoveFirst is skipped when the query returns no rows, since moving on an empty
            ' recordset would fail.
            If BRIDEVIKRecordset.RecordCount > 0 Then
                BRIDEVIKRecordset.MoveFirst()
                Do While Not BRIDEVIKRecordset.EOF
                    With WorkRecordset
                        .AddNew()
                        .Fields("Groupid").Value = BRIDEVIKRecordset.Fields("Group_id").Value
                        ' Check rows are tagged "C" and leave Depositnbr empty.
                        .Fields("RecordType").Value = "C"
                        .Fields("Checknbr").Value = BRIDEVIKRecordset.Fields("Check_nbr").Value
                        .Fields("Date").Value = BRIDEVIKRecordset.Fields("Post_Date").Value
                        .Fields("Vendor").Value = BRIDEVIKRecordset.Fields("Vendor_Name").Value
                        .Fields("Amount").Value = BRIDEVIKRecordset.Fields("Check_amt").Value
                        .Fields("Reconciled").Value = BRIDEVIKRecordset.Fields("Reconciled").Value
                        .Update()
                    End With
                    BRIDEVIKRecordset.MoveNext()
                Loop
            End If

            ' The check recordset is closed before the receipt query reuses the main database.
            BRIDEVIKRecordset.Close()

            ' get the receipt info
            RCPTRecordset = MainDb.OpenRecordset(rcptSQL)
            If RCPTRecordset.RecordCount > 0 Then
                RCPTRecordset.MoveFirst()
                Do While Not RCPTRecordset.EOF
                    With WorkRecordset
                        .AddNew()
                        .Fields("Groupid").Value = RCPTRecordset.Fields("Group_id").Value
                        ' Receipt rows are tagged "R" and fill both Depositnbr and Checknbr.
                        ' Tenant_Name goes into the shared Vendor column.
                        .Fields("RecordType").Value = "R"
                        .Fields("Depositnbr").Value = RCPTRecordset.Fields("DepositNumber").Value
                        .Fields("Checknbr").Value = RCPTRecordset.Fields("Check_nbr").Value
                        .Fields("Date").Value = RCPTRecordset.Fields("PostDate").Value
                        .Fields("Vendor").Value = RCPTRecordset.Fields("Tenant_Name").Value
                        .Fields("Amount").Value = RCPTRecordset.Fields("Check_amt").Value
                        .Fields("Reconciled").Value = RCPTRecordset.Fields("Reconciled").Value
                        .Update()
                    End With

                    RCPTRecordset.MoveNext()
                Loop
            End If

            RCPTRecordset.Close()
            ' Both databases are closed before the path is returned, so the report can open the
            ' work file.
            WorkDb.Close()
            MainDb.Close()
        End If
        ' References are cleared after either branch.
        MainDb = Nothing
        RCPTRecordset = Nothing
        BRIDEVIKRecordset = Nothing
        WorkDb = Nothing
        Return WorkFile
    End Function


End Class
