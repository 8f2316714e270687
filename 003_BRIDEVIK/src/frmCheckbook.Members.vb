Imports System.IO

''' <summary>
''' The checkbook form's check preview, fiscal year, register views, chart-of-accounts creation,
''' user fields and C.A.M. fields.
''' </summary>
Partial Public Class frmCheckbook

    ''' <summary>The row the form opens on (frmMain's current checkbook).</summary>
    Public Property Position() As Integer
        Get
            Return DefaultPosition
        End Get
        Set(ByVal Value As Integer)
            DefaultPosition = Value
        End Set
    End Property

#Region " Check preview "
    Private Sub SetText(ByVal lbl As Control, ByVal Text As String)
        If lbl IsNot Nothing Then lbl.Text = Text
    End Sub

    ''' <summary>
    ''' Copies the check settings being entered onto the sample check: the account holder and bank
    ''' lines, the date in the chosen format, the check number (zero filled or not, printed at the
    ''' top or on the MICR line) and the MICR line in the chosen MICR font.
    ''' </summary>
    Public Sub UpdateCheck()
        ' Controls raise their change events while the designer code still builds the form.
        If txtMicrSample Is Nothing OrElse lblChkNmbr Is Nothing OrElse cmbNum Is Nothing OrElse cmbPos Is Nothing Then Exit Sub
        SetText(lblacctname, txtName.Text)
        SetText(lblTitle, txtTitle.Text)
        SetText(lblAdd1, txtAdd1.Text)
        SetText(lblAdd2, txtAdd2.Text)
        SetText(lblMisc, txtMisc.Text)
        SetText(lblBank, txtBankName.Text)
        SetText(lblbankadd1, txtBankAdd1.Text)
        SetText(lblBankAdd2, txtBankadd2.Text)
        SetText(lblABA, Bank_ABA_NumberTextBox.Text)
        SetText(lblonus, On_Us_NumberTextBox.Text)

        Dim sNumber As String = IIf(cmbNum.SelectedIndex = 0, "001245", "1245")
        ' Place_Check_Number 1 (Bottom) prints the number on the MICR line, any other place at the top.
        SetText(lblChkNmbr, sNumber)
        lblChkNmbr.Visible = Print_Check_NumberCheckBox.Checked And cmbPos.SelectedIndex <> 1

        Dim sFormat As String = "MM/dd/yyyy"
        If CheckBookBindingSource.Current IsNot Nothing AndAlso Not IsDBNull(CheckBookBindingSource.Current("DateFormat")) Then
            If CheckBookBindingSource.Current("DateFormat").ToString > "" Then sFormat = CheckBookBindingSource.Current("DateFormat").ToString
        End If
        SetText(lblChkDate, Format(Now, sFormat))

        ' MICR E-13B: "C" is the on-us symbol and "A" the transit symbol of the MICR fonts.
        Dim sMicr As String = ""
        If cmbPos.SelectedIndex = 1 Then sMicr = "C" & sNumber & "C "
        sMicr &= "A" & Transit_NumberTextBox.Text.Trim & "A " & On_Us_NumberTextBox.Text.Trim & "C"
        txtMicrSample.Text = sMicr
        If cmbFont.Text > "" Then
            Try
                txtMicrSample.Font = New Font(cmbFont.Text, CSng(Math.Max(udFont.Value, 6)))
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Shows the parts of the check settings that go with the chosen check style: the MICR page
    ''' and MICR line for the [MICR] styles, the custom layout file for "Custom".
    ''' </summary>
    Public Sub ChangeCheckDisplay()
        If cmbCheckStyle Is Nothing OrElse TabControl2 Is Nothing Then Exit Sub
        Dim bMicr As Boolean = cmbCheckStyle.Text.Contains("[MICR]")
        If micrp IsNot Nothing Then
            If bMicr And Not TabControl2.TabPages.Contains(micrp) Then
                TabControl2.TabPages.Add(micrp)
            ElseIf Not bMicr And TabControl2.TabPages.Contains(micrp) Then
                TabControl2.TabPages.Remove(micrp)
            End If
        End If
        txtMicrSample.Visible = bMicr
        Dim bCustom As Boolean = cmbCheckStyle.Text = "Custom"
        btnBrowse.Enabled = bCustom
        CustomCheckTextBox.Enabled = bCustom
        UpdateCheck()
    End Sub
#End Region

#Region " Fiscal year "
    ''' <summary>
    ''' Sets the checkbook's fiscal year from its start month and year: e.g. start month 7 of 2020
    ''' runs from 7/1/2020 to 6/30/2021.
    ''' </summary>
    Public Sub ChangeFY()
        If bChanging OrElse CheckBookBindingSource.Current Is Nothing Then Exit Sub
        Dim row As Object = CheckBookBindingSource.Current
        Dim iMonth As Integer = Fiscal_Yr_Start_MoComboBox.SelectedIndex + 1
        If iMonth < 1 Then iMonth = 1
        Dim iYear As Integer = gPostingDate.Year
        If NumericUpDown1.Value >= 1900 Then
            iYear = CInt(NumericUpDown1.Value)
        ElseIf Not IsDBNull(row("Fiscal_Year")) Then
            iYear = CInt(row("Fiscal_Year"))
        End If
        ' A checkbook that names its fiscal year after the year it ends in keeps doing so.
        Dim iOffset As Integer = 0
        If Not IsDBNull(row("Fiscal_Year")) AndAlso Not IsDBNull(row("Fiscal_Begin")) Then iOffset = CDate(row("Fiscal_Begin")).Year - CInt(row("Fiscal_Year"))
        Dim dBegin As New Date(iYear + iOffset, iMonth, 1)
        Dim dEnd As Date = dBegin.AddYears(1).AddDays(-1)
        If IsDBNull(row("Fiscal_Year")) OrElse CInt(row("Fiscal_Year")) <> iYear Then row("Fiscal_Year") = iYear
        If IsDBNull(row("Fiscal_Begin")) OrElse CDate(row("Fiscal_Begin")) <> dBegin Then row("Fiscal_Begin") = dBegin
        If IsDBNull(row("Fiscal_End")) OrElse CDate(row("Fiscal_End")) <> dEnd Then row("Fiscal_End") = dEnd
        Fiscal_BeginTextBox.Text = dBegin.ToShortDateString
        Fiscal_EndTextBox.Text = dEnd.ToShortDateString
    End Sub
#End Region

#Region " Register "
    ''' <summary>A date-range filter clause for the period chosen in a register's list; "" for all.</summary>
    Private Function PeriodFilter(ByVal Column As String, ByVal Period As String) As String
        If CheckBookBindingSource.Current Is Nothing Then Return ""
        Dim dStart, dEnd As Date
        Select Case Period
            Case "Current Fiscal Year", "Previous Fiscal Year"
                If IsDBNull(CheckBookBindingSource.Current("Fiscal_Begin")) Then Return ""
                dStart = CDate(CheckBookBindingSource.Current("Fiscal_Begin"))
                If Period = "Previous Fiscal Year" Then dStart = dStart.AddYears(-1)
                dEnd = dStart.AddYears(1).AddDays(-1)
            Case "Current Month"
                dStart = StartOfMonth(gPostingDate)
                dEnd = EndOfMonth(gPostingDate)
            Case "Previous Calendar Year"
                dStart = New Date(gPostingDate.Year - 1, 1, 1)
                dEnd = New Date(gPostingDate.Year - 1, 12, 31)
            Case Else
                Return ""
        End Select
        Return " and " & Column & " >= #" & dStart.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & _
               "# and " & Column & " < #" & dEnd.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
    End Function

    ''' <summary>Lists the checkbook's posted receipts of the period chosen.</summary>
    Public Sub displayreceipts()
        If CheckBookBindingSource.Current Is Nothing Then Exit Sub
        ReceiptsBindingSource.Filter = "Group_ID = '" & CheckBookBindingSource.Current("ID").ToString & "' and PostStatus > 0" & _
                                       PeriodFilter("PostDate", ToolStripComboBox1.Text)
    End Sub

    ''' <summary>Lists the checkbook's posted checks of the period chosen.</summary>
    Public Sub displayChecks()
        If CheckBookBindingSource.Current Is Nothing Then Exit Sub
        FKCheckBookChecksBindingSource.Filter = "PostStatus > 0" & PeriodFilter("Post_date", ToolStripComboBox2.Text)
    End Sub

    Public Sub GetReceipt(ByVal ID As Object)
        If ID Is Nothing OrElse IsDBNull(ID) Then Exit Sub
        frmMain.DisplayReceipt("All", False, ToGuid(ID))
    End Sub

    Public Sub GetDisbursements(ByVal ID As Object)
        If ID Is Nothing OrElse IsDBNull(ID) Then Exit Sub
        frmMain.DisplayCheck("All", False, ToGuid(ID))
    End Sub
#End Region

#Region " New checkbook and its chart of accounts "
    ' The GLAccts columns that make up a chart of accounts (the columns of a .ca template).
    Private Shared ReadOnly ChartColumns() As String = {"Account", "Description", "ParentAccount", "Level", "Header", "Subtotal", "Total", "Operating", "Net", "Potential", "DefaultCash"}
    Private Shared ReadOnly StructureColumns() As String = {"Num_Digits", "Assets_Low", "Assets_High", "Liab_Low", "Liab_High", "Equity_Low", "Equity_High", _
        "Income_Low", "Income_High", "Expense_Low", "Expense_High", "Acct_Dep_Cash", "Acct_Cash", "Acct_Rent_Income", "Acct_Other_Fees", "Acct_Prepaid", _
        "Acct_Late_Fees", "Acct_Last_Mo_Deposit", "Acct_Pet_Cln_Deposit", "Acct_Security_Deposit", "Acct_Curr_Earnings", "Acct_Payable", _
        "Acct_Receivable", "Acct_Mgmt_Fee", "Acct_Owner_Withdraw", "Acct_Retained_Deposits", "Acct_SalesTax", "Acct_Retained"}

    ' The checkbook the last Create wrote (or saved from the navigator), which the window moves onto
    ' after the list is refilled.
    Private CreatedID As Guid

    ''' <summary>
    ''' The checkbook that gets the new chart: the row just added on the navigator (saved here), or
    ''' else a new checkbook for the fiscal year of the posting date.
    ''' </summary>
    Private Function NewCheckbook(ByVal db As DAO.Database) As Guid
        Dim rv As DataRowView = CType(CheckBookBindingSource.Current, DataRowView)
        If rv IsNot Nothing AndAlso (rv.IsNew OrElse rv.Row.RowState = DataRowState.Added) Then
            If IsDBNull(rv("ID")) Then rv("ID") = Guid.NewGuid
            rv("Updated_by") = gUser.Name
            rv("Date_Update") = Now
            CheckBookBindingSource.EndEdit()
            CheckBookTableAdapter.Update(_2008dataDataSet.CheckBook)
            CreatedID = ToGuid(rv("ID"))
            Return CreatedID
        End If
        Dim ID As Guid = Guid.NewGuid
        CreatedID = ID
        Dim dBegin As New Date(gPostingDate.Year, 1, 1)
        Dim rs As DAO.Recordset = OpenQuery(db, "Select * from CheckBook where ID = [p0]", ID.ToString)
        rs.AddNew()
        rs.Fields("ID").Value = ID.ToString
        rs.Fields("CheckBook_Name").Value = "New Checkbook"
        rs.Fields("Accounting_Method").Value = 0
        rs.Fields("Business").Value = CInt(uBusType.Residential)
        rs.Fields("Fiscal_Yr_Start_Mo").Value = 1
        rs.Fields("Fiscal_Year").Value = dBegin.Year
        rs.Fields("Fiscal_Begin").Value = dBegin
        rs.Fields("Fiscal_End").Value = dBegin.AddYears(1).AddDays(-1)
        rs.Fields("PostAfterDate").Value = dBegin.AddDays(-1)
        rs.Fields("Next_Journal_Nbr").Value = 1
        rs.Fields("Next_WO_Nbr").Value = 1
        rs.Fields("Next_Dep_Nbr").Value = 1
        rs.Fields("DateFormat").Value = "MM/dd/yyyy"
        rs.Fields("Date_Update").Value = Now
        rs.Fields("Updated_by").Value = gUser.Name
        rs.Update()
        rs.Close()
        Return ID
    End Function

    ''' <summary>Adds one checkbook-wide account (Property_ID empty) from a chart row.</summary>
    Private Sub AddChartAccount(ByVal rs As DAO.Recordset, ByVal GroupID As Guid, ByVal Values As Dictionary(Of String, Object))
        rs.AddNew()
        For Each kv As KeyValuePair(Of String, Object) In Values
            rs.Fields(kv.Key).Value = kv.Value
        Next
        rs.Fields("Group_ID").Value = GroupID.ToString
        rs.Fields("Property_ID").Value = Guid.Empty.ToString
        rs.Fields("Date_Update").Value = Now
        rs.Fields("Updated_by").Value = gUser.Name
        rs.Update()
    End Sub

    ''' <summary>
    ''' Creates a checkbook whose chart of accounts is read from a template (.ca): comma-separated
    ''' text, a header line of GLAccts column names, then one account a line, True/False for the
    ''' Yes/No columns, and a Default column naming the checkbook's default account (such as
    ''' Acct_Rent_Income) that the line's account becomes. The chart's top accounts (no parent)
    ''' take level 0 and each account one level below its parent, as the chart tree and new
    ''' accounts of frmGL read them. Where
    ''' the checkbook has no structure yet, the account ranges follow the template's top headers in
    ''' order (assets, liabilities, equity, income, expenses), each up to its total account; default
    ''' cash accounts get their check settings and the first is the checkbook's cash account.
    ''' </summary>
    Public Sub NewDefaultChartofAccounts(ByVal sPath As String)
        If Not File.Exists(sPath) Then
            MsgBox("The chart of accounts template '" & sPath & "' was not found.", MsgBoxStyle.OkOnly, "Create New Checkbook")
            Exit Sub
        End If
        Dim rows As New List(Of Dictionary(Of String, Object))
        Dim defaults As New Dictionary(Of String, Object)
        Using parser As New FileIO.TextFieldParser(sPath)
            parser.TextFieldType = FileIO.FieldType.Delimited
            parser.SetDelimiters(",")
            Dim names() As String = parser.ReadFields()
            Do While Not parser.EndOfData
                Dim fields() As String = parser.ReadFields()
                If fields Is Nothing OrElse fields.Length = 0 OrElse fields(0).Trim = "" Then Continue Do
                Dim row As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                For i As Integer = 0 To Math.Min(names.Length, fields.Length) - 1
                    Dim s As String = fields(i).Trim
                    Select Case names(i).Trim.ToUpper
                        Case "LEVEL"
                            row("Level") = CInt(Val(s))
                        Case "ACCOUNT", "DESCRIPTION", "PARENTACCOUNT"
                            row(names(i).Trim) = s
                        Case "DEFAULT"
                            If s <> "" Then defaults(s) = row("Account")
                        Case Else
                            row(names(i).Trim) = (s.ToUpper = "TRUE" Or s.ToUpper = "YES" Or s = "1" Or s = "-1")
                    End Select
                Next
                rows.Add(row)
            Loop
        End Using
        If rows.Count = 0 Then Exit Sub
        Dim iTop As Integer = Integer.MaxValue
        For Each row As Dictionary(Of String, Object) In rows
            If row.ContainsKey("Level") Then iTop = Math.Min(iTop, CInt(row("Level")))
        Next
        Dim levels As New Dictionary(Of String, Integer)
        For Each row As Dictionary(Of String, Object) In rows
            If Not row.ContainsKey("ParentAccount") OrElse row("ParentAccount").ToString = "" Then row("ParentAccount") = "0"
            If levels.ContainsKey(row("ParentAccount").ToString) Then
                row("Level") = levels(row("ParentAccount").ToString) + 1
            ElseIf row("ParentAccount").ToString = "0" Then
                row("Level") = 0
            ElseIf row.ContainsKey("Level") Then
                row("Level") = CInt(row("Level")) - iTop
            End If
            If row.ContainsKey("Level") Then levels(row("Account").ToString) = CInt(row("Level"))
        Next

        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim gID As Guid = NewCheckbook(db)
            Dim rs As DAO.Recordset = OpenQuery(db, "Select * from GLAccts where Group_ID = [p0]", gID.ToString)
            Dim cash As New List(Of String)
            Dim headers As New List(Of String)
            For Each row As Dictionary(Of String, Object) In rows
                AddChartAccount(rs, gID, row)
                If row.ContainsKey("DefaultCash") AndAlso CBool(row("DefaultCash")) Then cash.Add(row("Account").ToString)
                If row.ContainsKey("Header") AndAlso CBool(row("Header")) AndAlso CInt(row("Level")) = 0 Then headers.Add(row("Account").ToString)
            Next
            rs.Close()

            Dim ck As DAO.Recordset = OpenQuery(db, "Select * from CheckBook where ID = [p0]", gID.ToString)
            If ck.RecordCount > 0 Then
                ck.Edit()
                Dim ranges() As String = {"Assets", "Liab", "Equity", "Income", "Expense"}
                For i As Integer = 0 To Math.Min(ranges.Length, headers.Count) - 1
                    If IsDBNull(ck.Fields(ranges(i) & "_Low").Value) OrElse ck.Fields(ranges(i) & "_Low").Value.ToString = "" Then
                        Dim sHigh As String = headers(i)
                        For Each row As Dictionary(Of String, Object) In rows
                            If row("ParentAccount").ToString = headers(i) AndAlso row("Account").ToString > sHigh Then sHigh = row("Account").ToString
                        Next
                        ck.Fields(ranges(i) & "_Low").Value = headers(i)
                        ck.Fields(ranges(i) & "_High").Value = sHigh
                    End If
                Next
                For Each kv As KeyValuePair(Of String, Object) In defaults
                    ck.Fields(kv.Key).Value = kv.Value
                Next
                If IsDBNull(ck.Fields("Num_Digits").Value) Then ck.Fields("Num_Digits").Value = rows(0)("Account").ToString.Length
                If cash.Count > 0 AndAlso (IsDBNull(ck.Fields("Acct_Cash").Value) OrElse ck.Fields("Acct_Cash").Value.ToString = "") Then
                    ck.Fields("Acct_Cash").Value = cash(0)
                End If
                ck.Update()
            End If
            ck.Close()
            db.Close()
            db = Nothing
            For Each sAcct As String In cash
                AddMICR(gID, sAcct)
            Next
        Finally
            If db IsNot Nothing Then db.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Creates a checkbook with the chart of accounts (and its structure and default accounts) of
    ''' the checkbook named CheckbookName, in this database or, when sPath is given, in that one.
    ''' </summary>
    Public Sub CopyChartOfAccounts(ByVal CheckbookName As String, ByVal sPath As String)
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Dim srcdb As DAO.Database = db
        Try
            If sPath > "" Then srcdb = OpenBRIDEVIKDatabase(sPath)
            Dim src As DAO.Recordset = OpenQuery(srcdb, "Select * from CheckBook where CheckBook_Name = [p0]", CheckbookName)
            If src.RecordCount = 0 Then
                src.Close()
                MsgBox("The checkbook '" & CheckbookName & "' was not found.", MsgBoxStyle.OkOnly, "Create New Checkbook")
                Exit Sub
            End If
            Dim srcID As Guid = ToGuid(src.Fields("ID").Value)
            Dim struct As New Dictionary(Of String, Object)
            For Each s As String In StructureColumns
                struct(s) = src.Fields(s).Value
            Next
            src.Close()

            Dim accts As New List(Of Dictionary(Of String, Object))
            Dim rs As DAO.Recordset = OpenQuery(srcdb, "Select * from GLAccts where Group_ID = [p0] and Property_ID = [p1]", srcID.ToString, Guid.Empty.ToString)
            Do While Not rs.EOF
                Dim row As New Dictionary(Of String, Object)
                For Each s As String In ChartColumns
                    row(s) = rs.Fields(s).Value
                Next
                accts.Add(row)
                rs.MoveNext()
            Loop
            rs.Close()

            Dim gID As Guid = NewCheckbook(db)
            Dim ck As DAO.Recordset = OpenQuery(db, "Select * from CheckBook where ID = [p0]", gID.ToString)
            If ck.RecordCount > 0 Then
                ck.Edit()
                For Each kv As KeyValuePair(Of String, Object) In struct
                    ck.Fields(kv.Key).Value = kv.Value
                Next
                ck.Update()
            End If
            ck.Close()
            Dim cash As New List(Of String)
            rs = OpenQuery(db, "Select * from GLAccts where Group_ID = [p0]", gID.ToString)
            For Each row As Dictionary(Of String, Object) In accts
                AddChartAccount(rs, gID, row)
                If Not IsDBNull(row("DefaultCash")) AndAlso CBool(row("DefaultCash")) Then cash.Add(row("Account").ToString)
            Next
            rs.Close()
            If srcdb IsNot db Then srcdb.Close()
            srcdb = Nothing
            db.Close()
            db = Nothing
            For Each sAcct As String In cash
                AddMICR(gID, sAcct)
            Next
        Finally
            If srcdb IsNot Nothing AndAlso srcdb IsNot db Then srcdb.Close()
            If db IsNot Nothing Then db.Close()
        End Try
    End Sub
#End Region

#Region " User fields "
    ''' <summary>The kind of record the user fields chosen are for: Tenant, Property, Unit, Vendor or Owner.</summary>
    Public Function GetTable() As String
        Select Case ToolStripComboBox3.Text
            Case "Property User Fields" : Return "Property"
            Case "Unit User Fields" : Return "Unit"
            Case "Vendor User Fields" : Return "Vendor"
            Case "Owner User Fields" : Return "Owner"
            Case Else : Return "Tenant"
        End Select
    End Function

    ''' <summary>Lists the checkbook's user field definitions of the kind chosen.</summary>
    Public Sub UpdateUserFields()
        If CheckBookBindingSource.Current Is Nothing Then Exit Sub
        Dim sID As String = CheckBookBindingSource.Current("ID").ToString
        UserFieldsBindingSource.Filter = "Group_ID = '" & sID & "' and Property_ID = '" & sID & "' and " & GetTable() & " = true"
        PanelCaption.Text = ToolStripComboBox3.Text
    End Sub

    ''' <summary>
    ''' Gives every record's copy of user field FieldNum the title, format, description and length
    ''' of its definition as just saved.
    ''' </summary>
    Public Sub EditUserFields(ByVal GroupID As Object, ByVal Definition As Object, ByVal sTable As String, ByVal FieldNum As Integer)
        Dim gID As Guid = ToGuid(GroupID)
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim rs As DAO.Recordset = OpenQuery(db, "Select * from UserFields where Group_ID = [p0] and FieldNum = [p1]", gID.ToString, FieldNum)
            Dim def As New Dictionary(Of String, Object)
            Do While Not rs.EOF
                If ToGuid(rs.Fields("Property_ID").Value) = gID AndAlso Not IsDBNull(rs.Fields(sTable).Value) AndAlso CBool(rs.Fields(sTable).Value) Then
                    For Each s As String In New String() {"User_Title", "User_Format", "Description", "User_Length"}
                        def(s) = rs.Fields(s).Value
                    Next
                End If
                rs.MoveNext()
            Loop
            If def.Count > 0 And rs.RecordCount > 0 Then
                rs.MoveFirst()
                Do While Not rs.EOF
                    If Not IsDBNull(rs.Fields(sTable).Value) AndAlso CBool(rs.Fields(sTable).Value) AndAlso ToGuid(rs.Fields("Property_ID").Value) <> gID Then
                        rs.Edit()
                        For Each kv As KeyValuePair(Of String, Object) In def
                            rs.Fields(kv.Key).Value = kv.Value
                        Next
                        rs.Fields("Date_Update").Value = Now
                        rs.Fields("Updated_by").Value = gUser.Name
                        rs.Update()
                    End If
                    rs.MoveNext()
                Loop
            End If
            rs.Close()
        Finally
            db.Close()
        End Try
    End Sub
#End Region

#Region " C.A.M. fields "
    ' The columns a tenant's or property's copy of a C.A.M. field shares with its master.
    Private Shared ReadOnly CamColumns() As String = {"CAM_TITLE", "Description", "Formula", "CAM_FORMAT", "Account", "PrepaidAccount", "CAM", "Management", "Statements", "Balance"}

    Private Function ReadCamMaster(ByVal db As DAO.Database, ByVal ID As Guid) As Dictionary(Of String, Object)
        Dim rs As DAO.Recordset = OpenQuery(db, "Select * from OtherAccts where ID = [p0]", ID.ToString)
        Dim m As Dictionary(Of String, Object) = Nothing
        If rs.RecordCount > 0 Then
            m = New Dictionary(Of String, Object)
            For Each s As String In CamColumns
                m(s) = rs.Fields(s).Value
            Next
            m("Group_Id") = rs.Fields("Group_Id").Value
            m("MasterID") = rs.Fields("MasterID").Value
        End If
        rs.Close()
        Return m
    End Function

    ''' <summary>Gives every property and tenant of the checkbook its copy of the C.A.M. field just added.</summary>
    Public Sub AddCAMFields(ByVal ID As Guid)
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim m As Dictionary(Of String, Object) = ReadCamMaster(db, ID)
            If m Is Nothing Then Exit Sub
            Dim gID As Guid = ToGuid(m("Group_Id"))
            Dim rs As DAO.Recordset = OpenQuery(db, "Select * from OtherAccts where Group_Id = [p0] and MasterID = [p1]", gID.ToString, CInt(m("MasterID")))
            Dim have As New List(Of String)
            Do While Not rs.EOF
                have.Add(ToGuid(rs.Fields("Property_Id").Value).ToString & ToGuid(rs.Fields("Tenant_ID").Value).ToString)
                rs.MoveNext()
            Loop
            Dim owners As New List(Of Guid())
            Dim p As DAO.Recordset = OpenQuery(db, "Select * from Property where Group_Id = [p0]", gID.ToString)
            Do While Not p.EOF
                owners.Add(New Guid() {ToGuid(p.Fields("ID").Value), Guid.Empty, Guid.Empty})
                p.MoveNext()
            Loop
            p.Close()
            Dim names As New Dictionary(Of Guid, String)
            Dim t As DAO.Recordset = OpenQuery(db, "Select * from Tenant where Group_Id = [p0]", gID.ToString)
            Do While Not t.EOF
                Dim tID As Guid = ToGuid(t.Fields("ID").Value)
                owners.Add(New Guid() {ToGuid(t.Fields("Property_Id").Value), ToGuid(t.Fields("Unit_Id").Value), tID})
                names(tID) = t.Fields("DisplayName").Value.ToString
                t.MoveNext()
            Loop
            t.Close()
            For Each o As Guid() In owners
                If have.Contains(o(0).ToString & o(2).ToString) Then Continue For
                rs.AddNew()
                For Each kv As KeyValuePair(Of String, Object) In m
                    rs.Fields(kv.Key).Value = kv.Value
                Next
                rs.Fields("ID").Value = Guid.NewGuid.ToString
                rs.Fields("Group_Id").Value = gID.ToString
                rs.Fields("Property_Id").Value = o(0).ToString
                rs.Fields("Unit_ID").Value = o(1).ToString
                rs.Fields("Tenant_ID").Value = o(2).ToString
                If names.ContainsKey(o(2)) Then rs.Fields("TenantName").Value = names(o(2))
                rs.Fields("Date_Update").Value = Now
                rs.Fields("Updated_by").Value = gUser.Name
                rs.Update()
            Next
            rs.Close()
        Finally
            db.Close()
        End Try
    End Sub

    ''' <summary>Gives every copy of a C.A.M. field the settings of its master as just saved.</summary>
    Public Sub UpdateCAMFields(ByVal ID As Guid)
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim m As Dictionary(Of String, Object) = ReadCamMaster(db, ID)
            If m Is Nothing Then Exit Sub
            Dim rs As DAO.Recordset = OpenQuery(db, "Select * from OtherAccts where Group_Id = [p0] and MasterID = [p1]", ToGuid(m("Group_Id")).ToString, CInt(m("MasterID")))
            Do While Not rs.EOF
                If ToGuid(rs.Fields("ID").Value) <> ID AndAlso Not IsDBNull(rs.Fields("CAM").Value) AndAlso CBool(rs.Fields("CAM").Value) Then
                    rs.Edit()
                    For Each s As String In CamColumns
                        rs.Fields(s).Value = m(s)
                    Next
                    rs.Fields("Date_Update").Value = Now
                    rs.Fields("Updated_by").Value = gUser.Name
                    rs.Update()
                End If
                rs.MoveNext()
            Loop
            rs.Close()
        Finally
            db.Close()
        End Try
    End Sub

    ''' <summary>Deletes a C.A.M. field of the checkbook: its master and every copy.</summary>
    Public Sub DeleteCAMFields(ByVal GroupID As Object, ByVal MasterID As Integer)
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            DeleteRows(db, "Select * from OtherAccts where Group_Id = [p0] and MasterID = [p1] and CAM = True", ToGuid(GroupID).ToString, MasterID)
        Finally
            db.Close()
        End Try
    End Sub
#End Region

End Class
