''' <summary>
''' A property's copy of the checkbook's accounts, and the counts behind a condominium's
''' commercial, rental and delinquent percentages.
''' </summary>
Partial Public Class frmProperties

    ' The GLAccts columns that make up an account in the chart.
    Private Shared ReadOnly ChartColumns() As String = {"Account", "Description", "ParentAccount", "Level", "Header", "Subtotal", "Total", "Operating", "Net", "Potential", "DefaultCash"}

    ''' <summary>
    ''' Gives a property each of the checkbook's accounts (GLAccts rows of the checkbook with an
    ''' empty Property_ID) that it lacks; returns how many were added.
    ''' </summary>
    Friend Shared Function AddMissingGLAccounts(ByVal db As DAO.Database, ByVal GroupID As Guid, ByVal PropertyID As Guid) As Integer
        Dim rs As DAO.Recordset = OpenQuery(db, "Select * from GLAccts where Group_ID = [p0]", GroupID.ToString)
        Dim chart As New List(Of Dictionary(Of String, Object))
        Dim have As New List(Of String)
        Do While Not rs.EOF
            Dim pID As Guid = ToGuid(rs.Fields("Property_ID").Value)
            If pID = Guid.Empty Then
                Dim row As New Dictionary(Of String, Object)
                For Each s As String In ChartColumns
                    row(s) = rs.Fields(s).Value
                Next
                chart.Add(row)
            ElseIf pID = PropertyID Then
                have.Add(rs.Fields("Account").Value.ToString.Trim.ToUpper)
            End If
            rs.MoveNext()
        Loop
        For Each row As Dictionary(Of String, Object) In chart
            If have.Contains(row("Account").ToString.Trim.ToUpper) Then Continue For
            rs.AddNew()
            For Each kv As KeyValuePair(Of String, Object) In row
                rs.Fields(kv.Key).Value = kv.Value
            Next
            rs.Fields("Group_ID").Value = GroupID.ToString
            rs.Fields("Property_ID").Value = PropertyID.ToString
            rs.Fields("Date_Update").Value = Now
            rs.Fields("Updated_by").Value = gUser.Name
            rs.Update()
            AddMissingGLAccounts += 1
        Next
        rs.Close()
    End Function

    ''' <summary>Gives a new property its copy of the checkbook's chart of accounts.</summary>
    Public Sub CopyGLaccounts(ByVal GroupID As Guid, ByVal PropertyID As Guid, ByVal ds As _2008dataDataSet)
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            AddMissingGLAccounts(db, GroupID, PropertyID)
        Finally
            db.Close()
        End Try
    End Sub

    ''' <summary>The square feet of the property's commercial units.</summary>
    Public Function CountCommercial(ByVal PropertyID As Object) As Decimal
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim rs As DAO.Recordset = OpenQuery(db, "Select * from Unit where Property_Id = [p0]", ToGuid(PropertyID).ToString)
            Do While Not rs.EOF
                If Not IsDBNull(rs.Fields("Commercial").Value) AndAlso CBool(rs.Fields("Commercial").Value) _
                   AndAlso Not IsDBNull(rs.Fields("Size_Sq_Ft").Value) Then
                    CountCommercial += CDec(rs.Fields("Size_Sq_Ft").Value)
                End If
                rs.MoveNext()
            Loop
            rs.Close()
        Finally
            db.Close()
        End Try
    End Function

    ''' <summary>Counts the property's active members (Status 0) for whom Test holds.</summary>
    Private Function CountMembers(ByVal PropertyID As Object, ByVal Test As Func(Of DAO.Recordset, Boolean)) As Integer
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim rs As DAO.Recordset = OpenQuery(db, "Select * from Tenant where Property_Id = [p0] and Status = 0", ToGuid(PropertyID).ToString)
            Do While Not rs.EOF
                If Test(rs) Then CountMembers += 1
                rs.MoveNext()
            Loop
            rs.Close()
        Finally
            db.Close()
        End Try
    End Function

    ''' <summary>The property's units that are rented out: active members whose unit is not owner occupied.</summary>
    Public Function CountRentals(ByVal PropertyID As Object) As Decimal
        Return CountMembers(PropertyID, Function(rs) IsDBNull(rs.Fields("Tenant_Occupied").Value) OrElse Not CBool(rs.Fields("Tenant_Occupied").Value))
    End Function

    ''' <summary>The property's active members with an amount past due.</summary>
    Public Function CountDelinquent(ByVal PropertyID As Object) As Decimal
        Return CountMembers(PropertyID, Function(rs) Not IsDBNull(rs.Fields("TotalPastDue").Value) AndAlso CDec(rs.Fields("TotalPastDue").Value) > 0)
    End Function

End Class
