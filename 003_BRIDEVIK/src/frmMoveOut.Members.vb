''' <summary>The move-out wizard's list of tenants.</summary>
Partial Public Class frmMoveOut

    ''' <summary>
    ''' Lists the checkbook's properties, each with its tenants who have not yet moved out
    ''' (status other than Inactive) by unit; a tenant node's key is the tenant's ID.
    ''' </summary>
    Public Sub FillTree()
        TreeView1.BeginUpdate()
        TreeView1.Nodes.Clear()
        Dim sGroup As String = frmMain.CheckBookBindingSource.Current("ID").ToString
        For Each p As DataRow In _2008dataDataSet._Property.Select("Group_ID = '" & sGroup & "'", "Property_Name ASC")
            TreeView1.Nodes.Add(p("ID").ToString, p("Property_Name").ToString)
        Next
        For Each t As DataRow In _2008dataDataSet.Tenant.Select("Group_ID = '" & sGroup & "' and (Status is null or Status <> 4)", "Unit_Nbr ASC")
            Dim pNode As TreeNode = TreeView1.Nodes(t("Property_Id").ToString)
            If pNode Is Nothing Then Continue For
            pNode.Nodes.Add(t("ID").ToString, (t("Unit_Nbr").ToString & " - " & t("DisplayName").ToString).Trim(" "c, "-"c))
            pNode.Expand()
        Next
        TreeView1.EndUpdate()
    End Sub

End Class
