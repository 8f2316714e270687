''' <summary>
''' The chart of accounts form's account routines: an account's monthly actuals, adding, finding
''' and deleting accounts, and checking that every property has the checkbook's accounts.
''' </summary>
Partial Public Class frmGL

    ' Whether the toolbars show their labels (frmMain's Show Labels menu), as last applied.
    Private m As Boolean

    Private Shared ReadOnly MonthNames() As String = {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec"}

    ''' <summary>The GLAccts column of month inMon (1 to 12) for a group of columns, e.g. ("Budg", 3) gives "Budg_Mar"; "" for no month.</summary>
    Private Function GetMonthField(ByVal Field As String, ByVal inMon As Integer) As String
        If inMon < 1 Or inMon > 12 Or Field = "" Then Return ""
        Return Field & "_" & MonthNames(inMon - 1)
    End Function

    Private Sub DecimalToCurrencyString(ByVal sender As Object, ByVal cevent As ConvertEventArgs)
        If cevent.DesiredType IsNot GetType(String) Then Return
        On Error Resume Next
        cevent.Value = CDec(cevent.Value).ToString("c")
    End Sub

    Private Sub CurrencyStringToDecimal(ByVal sender As Object, ByVal cevent As ConvertEventArgs)
        If cevent.DesiredType IsNot GetType(Decimal) Then Return
        cevent.Value = Decimal.Parse(cevent.Value.ToString, Globalization.NumberStyles.Currency, Nothing)
    End Sub

    ''' <summary>
    ''' Whether an account's balance is a debit balance (assets and expenses, by the checkbook's
    ''' account ranges) or a credit balance (liabilities, equity and income).
    ''' </summary>
    Private Shared Function DebitAccount(ByVal Account As String, ByVal CheckBook As Object) As Boolean
        For Each r As String In New String() {"Liab", "Equity", "Income"}
            Dim sLow As String = CheckBook(r & "_Low").ToString, sHigh As String = CheckBook(r & "_High").ToString
            If sLow > "" AndAlso Account >= sLow AndAlso Account <= sHigh Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' Works out an account's actuals from the ledger (Trans): each month of the current fiscal
    ''' year (Hist_*) and of the previous one (Prev_Hist_*), the year to date, the previous year's
    ''' total and the posting month, as the account's natural balance. They are written to Row;
    ''' True when any of them changed.
    ''' </summary>
    Public Function GetAnnualValues(ByVal FiscalYear As Object, ByVal GroupID As Object, ByVal PropertyID As Object, ByVal Account As Object, _
                                    ByVal Row As DataRowView, ByVal CheckBook As BindingSource) As Boolean
        If Row Is Nothing OrElse CheckBook.Current Is Nothing OrElse Account Is Nothing OrElse IsDBNull(Account) Then Return False
        Dim sAcct As String = Account.ToString.Trim
        Dim dBegin As Date
        If Not IsDBNull(CheckBook.Current("Fiscal_Begin")) Then
            dBegin = CDate(CheckBook.Current("Fiscal_Begin")).Date
        Else
            dBegin = New Date(CInt(FiscalYear), Math.Max(1, CInt(Val(CheckBook.Current("Fiscal_Yr_Start_Mo").ToString))), 1)
        End If
        Dim dPrev As Date = dBegin.AddYears(-1)
        Dim dEnd As Date = dBegin.AddYears(1)
        Dim iSign As Integer = IIf(DebitAccount(sAcct, CheckBook.Current), 1, -1)

        Dim cur(11), prev(11), mtd As Decimal
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim SQL As String = "Select * from Trans where Group_ID = [p0] and Account = [p1] and Trans_Date >= [p2] and Trans_Date < [p3]"
            Dim rs As DAO.Recordset
            If ToGuid(PropertyID) = Guid.Empty Then
                rs = OpenQuery(db, SQL, ToGuid(GroupID).ToString, sAcct, dPrev, dEnd)
            Else
                rs = OpenQuery(db, SQL & " and Property_ID = [p4]", ToGuid(GroupID).ToString, sAcct, dPrev, dEnd, ToGuid(PropertyID).ToString)
            End If
            Do While Not rs.EOF
                If rs.Fields("Source_Cd").Value.ToString <> "BF" Then
                    Dim d As Date = CDate(rs.Fields("Trans_Date").Value)
                    Dim amt As Decimal = iSign * (CDec(IIf(IsDBNull(rs.Fields("Debit").Value), 0, rs.Fields("Debit").Value)) - _
                                                  CDec(IIf(IsDBNull(rs.Fields("Credit").Value), 0, rs.Fields("Credit").Value)))
                    If d >= dBegin Then
                        cur(d.Month - 1) += amt
                        If d.Year = gPostingDate.Year And d.Month = gPostingDate.Month Then mtd += amt
                    Else
                        prev(d.Month - 1) += amt
                    End If
                End If
                rs.MoveNext()
            Loop
            rs.Close()
        Finally
            db.Close()
        End Try

        Dim values As New Dictionary(Of String, Decimal)
        Dim ytd, prevytd As Decimal
        For i As Integer = 1 To 12
            values(GetMonthField("Hist", i)) = cur(i - 1)
            values(GetMonthField("Prev_Hist", i)) = prev(i - 1)
            ytd += cur(i - 1)
            prevytd += prev(i - 1)
        Next
        values("YTD_Total") = ytd
        values("Prev_YTD") = prevytd
        values("MTD_Total") = mtd
        For Each kv As KeyValuePair(Of String, Decimal) In values
            If IsDBNull(Row(kv.Key)) OrElse CDec(Row(kv.Key)) <> kv.Value Then
                Row(kv.Key) = kv.Value
                GetAnnualValues = True
            End If
        Next
        If GetAnnualValues Then Row("Last_Update_Genl") = Now
    End Function

    ''' <summary>
    ''' Adds an account to GLAccts through rs (a recordset on the table) for one property, or for the
    ''' checkbook as a whole when PropertyID is empty; returns its ID.
    ''' </summary>
    Public Function CreateGLAccount(ByVal Account As String, ByVal Description As String, ByVal DefaultCash As Boolean, ByVal Header As Boolean, _
                                    ByVal Subtotal As Boolean, ByVal Total As Boolean, ByVal Net As Boolean, ByVal Potential As Boolean, _
                                    ByVal Operating As Boolean, ByVal Level As Integer, ByVal ParentAccount As Object, ByVal GroupID As Guid, _
                                    ByVal PropertyID As Guid, ByVal rs As DAO.Recordset) As Long
        rs.AddNew()
        rs.Fields("Account").Value = Account
        rs.Fields("Description").Value = Description
        rs.Fields("DefaultCash").Value = DefaultCash
        rs.Fields("Header").Value = Header
        rs.Fields("Subtotal").Value = Subtotal
        rs.Fields("Total").Value = Total
        rs.Fields("Net").Value = Net
        rs.Fields("Potential").Value = Potential
        rs.Fields("Operating").Value = Operating
        rs.Fields("Level").Value = Level
        rs.Fields("ParentAccount").Value = ParentAccount.ToString
        rs.Fields("Group_ID").Value = GroupID.ToString
        rs.Fields("Property_ID").Value = PropertyID.ToString
        rs.Fields("Date_Update").Value = Now
        rs.Fields("Updated_by").Value = gUser.Name
        CreateGLAccount = CLng(rs.Fields("ID").Value)
        rs.Update()
    End Function

    ''' <summary>The description of an account of the checkbook (and property); "" when there is none.</summary>
    Public Function GetDescription(ByVal Account As String, ByVal GroupID As Object, ByVal PropertyID As Guid) As String
        GetDescription = ""
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim rs As DAO.Recordset = OpenQuery(db, "Select * from GLAccts where Group_ID = [p0] and Property_ID = [p1] and Account = [p2]", _
                                                ToGuid(GroupID).ToString, PropertyID.ToString, Account.Trim)
            If rs.RecordCount > 0 Then GetDescription = rs.Fields("Description").Value.ToString
            rs.Close()
        Finally
            db.Close()
        End Try
    End Function

    ''' <summary>
    ''' Deletes an account from the checkbook and from every property in it. A property where the
    ''' account has a balance is named and the user asked again before its copy goes.
    ''' </summary>
    Public Sub DeleteAccount(ByVal GroupID As Guid, ByVal Account As Object, ByVal ds As _2008dataDataSet, ByVal Table As DataTable, _
                             ByVal Accounts As BindingSource, ByVal Adapter As _2008dataDataSetTableAdapters.GLAcctsTableAdapter)
        Dim sAcct As String = Account.ToString.Trim
        Cursor.Current = Cursors.WaitCursor
        For Each r As DataRow In Table.Select("Group_ID = '" & GroupID.ToString & "' and Account = '" & sAcct.Replace("'", "''") & "'")
            Dim pID As Guid = ToGuid(r("Property_ID"))
            If pID <> Guid.Empty Then
                Dim bal As Decimal = GetBalance(New Date(1900, 1, 1), New Date(2099, 12, 31), True, sAcct, GroupID, pID, False)
                If bal <> 0 Then
                    Dim sName As String = FindPropertyname(pID.ToString)
                    If MsgBox("Property '" & sName & "' has a balance of " & bal.ToString("c2") & " in account '" & sAcct & "'." & vbCrLf & _
                              "Delete the account there anyway?", MsgBoxStyle.YesNo, "Delete Account") = MsgBoxResult.No Then Continue For
                End If
            End If
            r.Delete()
        Next
        Accounts.EndEdit()
        Adapter.Update(ds.GLAccts)
        Adapter.Fill(ds.GLAccts)
    End Sub

    ''' <summary>
    ''' Checks that every property of the checkbook has each of the checkbook's accounts, adds the
    ''' missing ones and says how many were added.
    ''' </summary>
    Public Sub ValidatePropertiesGL(ByVal GroupID As Guid, ByVal ds As _2008dataDataSet)
        Cursor.Current = Cursors.WaitCursor
        Dim iAdded As Integer = 0, iProps As Integer = 0
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim props As New List(Of Guid)
            Dim rs As DAO.Recordset = OpenQuery(db, "Select * from Property where Group_ID = [p0]", GroupID.ToString)
            Do While Not rs.EOF
                props.Add(ToGuid(rs.Fields("ID").Value))
                rs.MoveNext()
            Loop
            rs.Close()
            For Each pID As Guid In props
                Dim n As Integer = frmProperties.AddMissingGLAccounts(db, GroupID, pID)
                iAdded += n
                If n > 0 Then iProps += 1
            Next
        Finally
            db.Close()
        End Try
        If iAdded > 0 Then
            If ds.GLAccts.Rows.Count > 0 Then
                Dim ta As New _2008dataDataSetTableAdapters.GLAcctsTableAdapter
                ta.Connection.ConnectionString = DataConnection
                ta.Fill(ds.GLAccts)
            End If
            GLAcctsTableAdapter.Fill(_2008dataDataSet.GLAccts)
        End If
        Cursor.Current = Cursors.Default
        MsgBox(IIf(iAdded = 0, "Every property has all of this checkbook's accounts.", _
                   iAdded.ToString & " " & Pluralize("account", iAdded) & " added to " & iProps.ToString & IIf(iProps = 1, " property.", " properties.")), _
               MsgBoxStyle.OkOnly, "Validate Properties")
    End Sub

End Class
