''' <summary>The vendor form's toolbar style and a new vendor's user fields.</summary>
Partial Public Class frmVendor

    ' Whether the toolbars show their labels (frmMain's Show Labels menu), as last applied.
    Private bMenuAreLabeled As Boolean

    ''' <summary>
    ''' Gives a new record of a kind that every checkbook shares (a vendor) its copy of each
    ''' checkbook's user fields of that kind.
    ''' </summary>
    Public Sub AddAllUserFields(ByVal Record As Object, ByVal sTable As String)
        If Record Is Nothing Then Exit Sub
        Dim rID As Guid = ToGuid(Record("ID"))
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim uf As DAO.Recordset = db.OpenRecordset("Select * from UserFields")
            Dim defs As New List(Of Dictionary(Of String, Object))
            Dim have As New List(Of String)
            Do While Not uf.EOF
                If Not IsDBNull(uf.Fields(sTable).Value) AndAlso CBool(uf.Fields(sTable).Value) Then
                    Dim gID As Guid = ToGuid(uf.Fields("Group_ID").Value)
                    If ToGuid(uf.Fields("Property_ID").Value) = gID Then
                        Dim def As New Dictionary(Of String, Object)
                        For Each s As String In New String() {"Group_ID", "User_Title", "User_Format", "Description", "User_Length", "FieldNum"}
                            def(s) = uf.Fields(s).Value
                        Next
                        defs.Add(def)
                    ElseIf ToGuid(uf.Fields(sTable & "_ID").Value) = rID Then
                        have.Add(gID.ToString & "/" & uf.Fields("FieldNum").Value.ToString)
                    End If
                End If
                uf.MoveNext()
            Loop
            For Each def As Dictionary(Of String, Object) In defs
                If have.Contains(ToGuid(def("Group_ID")).ToString & "/" & def("FieldNum").ToString) Then Continue For
                uf.AddNew()
                For Each kv As KeyValuePair(Of String, Object) In def
                    uf.Fields(kv.Key).Value = kv.Value
                Next
                uf.Fields("Value").Value = ""
                For Each s As String In New String() {"Tenant", "Property", "Unit", "Vendor", "Owner"}
                    uf.Fields(s).Value = (s = sTable)
                    uf.Fields(s & "_ID").Value = Guid.Empty.ToString
                Next
                uf.Fields(sTable & "_ID").Value = rID.ToString
                uf.Fields("Date_Update").Value = Today
                uf.Fields("Updated_by").Value = gUser.Name
                uf.Update()
            Next
            uf.Close()
        Finally
            db.Close()
        End Try
    End Sub

End Class
