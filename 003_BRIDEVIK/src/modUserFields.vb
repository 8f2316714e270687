''' <summary>
''' A checkbook's user-defined fields and C.A.M. fields, and its cash accounts' check settings.
''' A field's definition is the UserFields row whose Property_ID is the checkbook's ID, flagged with
''' its kind (Tenant, Property, Unit, Vendor or Owner); each record of that kind gets a copy that
''' holds its value. C.A.M. fields work the same way in OtherAccts (CAM, with the MasterID).
''' </summary>
Public Module modUserFields

    Private Function Flag(ByVal Value As Object) As Boolean
        Return Not IsDBNull(Value) AndAlso CBool(Value)
    End Function

    ''' <summary>Marks a cash account of the checkbook as a default cash account, or clears it.</summary>
    Public Sub SetDefaultCash(ByVal GroupID As Guid, ByVal Account As String, ByVal IsDefault As Boolean)
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim rs As DAO.Recordset = OpenQuery(db, "Select * from GLAccts where Group_ID = [p0] and Account = [p1]", GroupID.ToString, Account)
            Do While Not rs.EOF
                rs.Edit()
                rs.Fields("DefaultCash").Value = IsDefault
                rs.Update()
                rs.MoveNext()
            Loop
            rs.Close()
        Finally
            db.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Gives the checkbook its check settings row (MICR, one a checkbook: its key is Group_ID), for the
    ''' cash account, starting at check 1000, unless it has one.
    ''' </summary>
    Public Sub AddMICR(ByVal GroupID As Guid, ByVal Account As String)
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim rs As DAO.Recordset = OpenQuery(db, "Select * from MICR where Group_ID = [p0]", GroupID.ToString)
            If rs.RecordCount = 0 Then
                rs.AddNew()
                rs.Fields("Group_ID").Value = GroupID.ToString
                rs.Fields("Account").Value = Account
                rs.Fields("NextCheckNbr").Value = 1000
                rs.Fields("Check_Style").Value = 0
                rs.Fields("Date_Update").Value = Today
                rs.Fields("Updated_by").Value = gUser.Name
                rs.Update()
            End If
            rs.Close()
        Finally
            db.Close()
        End Try
    End Sub

    Public Sub DeleteMICR(ByVal GroupID As Guid, ByVal Account As String)
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            DeleteRows(db, "Select * from MICR where Group_ID = [p0] and Account = [p1]", GroupID.ToString, Account)
        Finally
            db.Close()
        End Try
    End Sub

    ''' <summary>Deletes a user field: its definition and every record's copy of it.</summary>
    Public Sub DeleteUserFields(ByVal Definition As DataRowView, ByVal sTable As String)
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim rs As DAO.Recordset = OpenQuery(db, "Select * from UserFields where Group_ID = [p0] and FieldNum = [p1]", _
                                                ToGuid(Definition("Group_ID")).ToString, CInt(Definition("FieldNum")))
            Do While Not rs.EOF
                If Flag(rs.Fields(sTable).Value) Then rs.Delete()
                rs.MoveNext()
            Loop
            rs.Close()
        Finally
            db.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Gives every record of that kind in the checkbook its copy of user field FieldNum (just
    ''' defined), unless it has one.
    ''' </summary>
    Public Sub AddUserFields(ByVal GroupID As Object, ByVal sTable As String, ByVal FieldNum As Integer)
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim gID As Guid = ToGuid(GroupID)
            Dim uf As DAO.Recordset = OpenQuery(db, "Select * from UserFields where Group_ID = [p0] and FieldNum = [p1]", gID.ToString, FieldNum)
            Dim def As Dictionary(Of String, Object) = Nothing
            Dim have As New List(Of Guid)
            Do While Not uf.EOF
                If Flag(uf.Fields(sTable).Value) Then
                    If ToGuid(uf.Fields("Property_ID").Value) = gID Then
                        def = FieldDefinition(uf)
                    Else
                        have.Add(ToGuid(uf.Fields(sTable & "_ID").Value))
                    End If
                End If
                uf.MoveNext()
            Loop
            If def IsNot Nothing Then
                Dim rs As DAO.Recordset = OpenQuery(db, "Select * from " & sTable & " where Group_Id = [p0]", gID.ToString)
                Do While Not rs.EOF
                    If Not have.Contains(ToGuid(rs.Fields("ID").Value)) Then AddFieldCopy(uf, def, sTable, gID, rs)
                    rs.MoveNext()
                Loop
                rs.Close()
            End If
            uf.Close()
        Finally
            db.Close()
        End Try
    End Sub

    ''' <summary>Gives a new record (a Tenant or Property row) its copy of each of the checkbook's user fields of that kind.</summary>
    Public Sub AddNewRecordUserFields(ByVal Record As DataRowView, ByVal sTable As String)
        Dim gID As Guid = ToGuid(Record("Group_Id"))
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim uf As DAO.Recordset = OpenQuery(db, "Select * from UserFields where Group_ID = [p0] and Property_ID = [p1]", gID.ToString, gID.ToString)
            Dim defs As New List(Of Dictionary(Of String, Object))
            Do While Not uf.EOF
                If Flag(uf.Fields(sTable).Value) Then defs.Add(FieldDefinition(uf))
                uf.MoveNext()
            Loop
            For Each def As Dictionary(Of String, Object) In defs
                AddFieldCopy(uf, def, sTable, gID, Record)
            Next
            uf.Close()
        Finally
            db.Close()
        End Try
    End Sub

    Private Function FieldDefinition(ByVal uf As DAO.Recordset) As Dictionary(Of String, Object)
        Dim def As New Dictionary(Of String, Object)
        For Each s As String In New String() {"User_Title", "User_Format", "Description", "User_Length", "FieldNum"}
            def(s) = uf.Fields(s).Value
        Next
        Return def
    End Function

    ''' <summary>Adds to UserFields a record's copy of a field definition; Record is a Recordset or a DataRowView of the record.</summary>
    Private Sub AddFieldCopy(ByVal uf As DAO.Recordset, ByVal def As Dictionary(Of String, Object), ByVal sTable As String, ByVal GroupID As Guid, ByVal Record As Object)
        uf.AddNew()
        For Each kv As KeyValuePair(Of String, Object) In def
            uf.Fields(kv.Key).Value = kv.Value
        Next
        uf.Fields("Value").Value = ""
        uf.Fields("Group_ID").Value = GroupID.ToString
        For Each s As String In New String() {"Tenant", "Property", "Unit", "Vendor", "Owner"}
            uf.Fields(s).Value = (s = sTable)
            uf.Fields(s & "_ID").Value = Guid.Empty.ToString
        Next
        uf.Fields(sTable & "_ID").Value = RecordGuid(Record, "ID").ToString
        If sTable = "Tenant" Or sTable = "Unit" Then uf.Fields("Property_ID").Value = RecordGuid(Record, "Property_Id").ToString
        If sTable = "Tenant" Then uf.Fields("Unit_ID").Value = RecordGuid(Record, "Unit_Id").ToString
        uf.Fields("Date_Update").Value = Today
        uf.Fields("Updated_by").Value = gUser.Name
        uf.Update()
    End Sub

    Private Function RecordGuid(ByVal Record As Object, ByVal Column As String) As Guid
        If TypeOf Record Is DAO.Recordset Then Return ToGuid(CType(Record, DAO.Recordset).Fields(Column).Value)
        Return ToGuid(Record(Column))
    End Function

    ''' <summary>Gives a new Tenant or Property its copy of each of the checkbook's C.A.M. fields.</summary>
    Public Sub AddNewRecordCamFields(ByVal Record As DataRowView, ByVal sTable As String)
        Dim gID As Guid = ToGuid(Record("Group_Id"))
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim rs As DAO.Recordset = OpenQuery(db, "Select * from OtherAccts where Group_Id = [p0]", gID.ToString)
            Dim masters As New List(Of Dictionary(Of String, Object))
            Do While Not rs.EOF
                If Flag(rs.Fields("CAM").Value) And ToGuid(rs.Fields("Property_Id").Value) = gID Then
                    Dim m As New Dictionary(Of String, Object)
                    For Each fld As DAO.Field In rs.Fields
                        m(fld.Name) = fld.Value
                    Next
                    masters.Add(m)
                End If
                rs.MoveNext()
            Loop
            For Each m As Dictionary(Of String, Object) In masters
                rs.AddNew()
                For Each kv As KeyValuePair(Of String, Object) In m
                    Select Case kv.Key.ToUpper
                        Case "ID", "DATE_UPDATE", "UPDATED_BY"
                        Case Else
                            rs.Fields(kv.Key).Value = kv.Value
                    End Select
                Next
                rs.Fields("ID").Value = Guid.NewGuid.ToString
                If sTable = "Tenant" Then
                    rs.Fields("Property_Id").Value = ToGuid(Record("Property_Id")).ToString
                    rs.Fields("Unit_ID").Value = ToGuid(Record("Unit_Id")).ToString
                    rs.Fields("Tenant_ID").Value = ToGuid(Record("ID")).ToString
                    rs.Fields("TenantName").Value = Record("DisplayName").ToString
                Else
                    rs.Fields("Property_Id").Value = ToGuid(Record("ID")).ToString
                End If
                rs.Fields("Date_Update").Value = Today
                rs.Fields("Updated_by").Value = gUser.Name
                rs.Update()
            Next
            rs.Close()
        Finally
            db.Close()
        End Try
    End Sub

End Module
