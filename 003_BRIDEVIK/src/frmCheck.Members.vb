''' <summary>
''' The check form's toolbar style, unposted cash, new item lines and the amount in words.
''' </summary>
Partial Public Class frmCheck

    ' Whether the toolbar shows labels (frmMain's Show Labels menu), as last applied.
    Private m_MainButtonSyle As Boolean

    ''' <summary>
    ''' The unposted effect on a cash account from StartDate to EndDate: unposted receipts
    ''' deposited to it less unposted checks drawn on it (receipts of one property unless
    ''' PropertyID is empty). IncludeStart takes in items dated before StartDate too.
    ''' </summary>
    Public Function GetUnposted(ByVal StartDate As Object, ByVal EndDate As Date, ByVal IncludeStart As Boolean, ByVal Account As String, _
                                ByVal GroupID As Guid, ByVal PropertyID As Object) As Decimal
        Dim dStart As Date = IIf(IncludeStart Or IsDBNull(StartDate), New Date(1900, 1, 1), StartDate)
        Dim dEnd As Date = EndDate.Date.AddDays(1)
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim rs As DAO.Recordset = OpenQuery(db, "Select * from Receipts where Group_Id = [p0] and Cash_Account = [p1] and PostStatus = 0 and Entry_Date >= [p2] and Entry_Date < [p3]", _
                                                GroupID.ToString, Account, dStart, dEnd)
            Do While Not rs.EOF
                If ToGuid(PropertyID) = Guid.Empty OrElse ToGuid(rs.Fields("Property_Id").Value) = ToGuid(PropertyID) Then
                    If Not IsDBNull(rs.Fields("Check_Amt").Value) Then GetUnposted += CDec(rs.Fields("Check_Amt").Value)
                End If
                rs.MoveNext()
            Loop
            rs.Close()
            rs = OpenQuery(db, "Select * from Checks where Group_Id = [p0] and Cash_Account = [p1] and PostStatus = 0 and Entry_Date >= [p2] and Entry_Date < [p3]", _
                           GroupID.ToString, Account, dStart, dEnd)
            Do While Not rs.EOF
                If Not IsDBNull(rs.Fields("Check_Amt").Value) Then GetUnposted -= CDec(rs.Fields("Check_Amt").Value)
                rs.MoveNext()
            Loop
            rs.Close()
        Finally
            db.Close()
        End Try
    End Function

    ''' <summary>
    ''' A new line copies the account, description, property and unit from the last line. If the
    ''' grid is empty, it uses the vendor's VendorYTD defaults instead.
    ''' </summary>
    Public Sub Additem()
        Dim GLAcct As String = "", Description As String = "", Term As String = "", PropUnit As String = ""
        Dim last As usrRowItems = UsrCheckItems2.Item(UsrCheckItems2.RowCount)
        If last IsNot Nothing Then
            GLAcct = last.UsrAcct1.Account
            Description = last.txtDescription.Text
            Term = last.cmbProperty.Text
            PropUnit = last.cmbUnit.Text
        ElseIf VendorYTDBindingSource.Current IsNot Nothing Then
            If Not IsDBNull(VendorYTDBindingSource.Current("GLAccount")) Then GLAcct = VendorYTDBindingSource.Current("GLAccount")
            If Not IsDBNull(VendorYTDBindingSource.Current("Description")) Then Description = VendorYTDBindingSource.Current("Description")
        End If
        UsrCheckItems2.Add(GLAcct, Description, 0, Term, PropUnit)
        EnableDelete()
    End Sub

    ''' <summary>The words of 1 to 999 from frmMain's WrittenNumber table, e.g. 342 gives "Three Hundred Forty-Two".</summary>
    Private Shared Function HundredsToWords(ByVal n As Integer) As String
        Dim s As String = ""
        If n >= 100 Then s = frmMain.WrittenNumber(n \ 100) & " Hundred" : n = n Mod 100
        If n > 0 Then s = (s & " " & frmMain.WrittenNumber(n)).Trim
        Return s
    End Function

    ''' <summary>
    ''' The amount as a check spells it: 1234.5 gives "One Thousand Two Hundred Thirty-Four and
    ''' 50/100"; below a dollar, "Zero and 50/100".
    ''' </summary>
    Public Function ConvertNumberToWords(ByVal Amount As Double) As String
        Dim dAmt As Decimal = Math.Round(CDec(Math.Abs(Amount)), 2)
        Dim lDollars As Long = CLng(Math.Floor(dAmt))
        Dim iCents As Integer = CInt((dAmt - lDollars) * 100)
        Dim scales() As String = {"", " Thousand", " Million", " Billion"}
        Dim s As String = ""
        Dim i As Integer = 0
        Do While lDollars > 0 And i < scales.Length
            Dim part As Integer = CInt(lDollars Mod 1000)
            If part > 0 Then s = (HundredsToWords(part) & scales(i) & " " & s).Trim
            lDollars \= 1000
            i += 1
        Loop
        If s = "" Then s = "Zero"
        Return s & " and " & iCents.ToString("00") & "/100"
    End Function

End Class
