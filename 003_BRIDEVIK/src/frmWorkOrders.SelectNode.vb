Option Explicit On
Imports System.Data.OleDb
Partial Public Class frmWorkOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the clicked tree node on the form. A top-level node is a property: it fills only the
    ''' property box and clears the unit. Any other node is a unit, whose ID comes from Tag, or from
    ''' Name when Tag is empty. The unit then drives the property lookup, the active-tenant list and
    ''' the current work order's unit fields.
    ''' </summary>
    Public Sub SelectNode(ByVal SelNode As TreeNode)
        Dim ID As String
        Dim num As String
        Dim ind As Integer


        If Not SelNode Is Nothing Then
            If Not SelNode.Tag Is Nothing Then
                ID = SelNode.Tag.ToString
            Else
                ID = SelNode.Name.ToString
            End If
            If SelNode.Parent Is Nothing Then
                txtProperty.Text = SelNode.Text
                Unit_nbrTextBox.Text = ""
                ' Ties the tenant list to the empty Guid instead of a unit, so the list no longer
                ' shows a unit's tenants.
                TenantBindingSource.Filter = "id='" & System.Guid.Empty.ToString & "'"
            Else
                ' Only text holding " - " is handled as a unit. For "12 - Smith", ind is 4 and num
                ' is "12". Text without the separator leaves the form as it is.
                ind = InStr(SelNode.Text, " - ")
                If ind > 0 Then
                    num = Microsoft.VisualBasic.Left(SelNode.Text, ind - 1)

                    ' The unit filter must come first, because every Current read below takes the
                    ' one filtered unit row.
                    UnitBindingSource.Filter = "ID ='" & ID & "'"
                    Unit_nbrTextBox.Text = UnitBindingSource.Current("Unit_nbr")

                    PropertyBindingSource.Filter = "ID ='" & UnitBindingSource.Current("Property_id").ToString & "'"

                    txtProperty.Text = PropertyBindingSource.Current("Property_Name")


                    ' Status 0 limits the list to the unit's active tenants.
                    TenantBindingSource.Filter = "Unit_ID = '" & UnitBindingSource.Current("ID").ToString & "' and status =0"
                    NEWPROP = UnitBindingSource.Current("Property_id")
                    NewUnit = UnitBindingSource.Current("ID")

                    ' Writes the chosen unit into the work order being edited, so a current work
                    ' order row must exist.
                    WorkOrderBindingSource.Current("Unit_Nbr") = UnitBindingSource.Current("Unit_nbr")
                    WorkOrderBindingSource.Current("Unit_ID") = UnitBindingSource.Current("ID")
                    WorkOrderBindingSource.Current("Property_ID") = UnitBindingSource.Current("Property_ID")

                End If
            End If
        End If
    End Sub



    Private Sub TreeView1_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs)
        SelectNode(e.Node)
    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Setfilter()
    End Sub

    Private Sub btnPrintWO_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Cursor = Cursors.WaitCursor
        frmReports.PrintWorkOrder(WorkOrderBindingSource.Current("ID").ToString)

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btnReports_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        frmMain.DisplayReports("Work Orders", "", "", False, -1, -1, -1, False)

    End Sub

    Private Sub TitleTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        updateFormat()
    End Sub

    Private Sub Act_CostTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Act_CostTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Bill is enabled only when there is a business name and a numeric, nonzero cost. For
        ' example, "0.00" disables it, and CDec runs only after IsNumeric passes.
        btnBill.Enabled = Business_NameTextBox.Text.Trim() > "" And IsNumeric(Act_CostTextBox.Text) AndAlso CDec(Act_CostTextBox.Text) <> 0
    End Sub

    Private Sub btnBill_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Charges the current tenant the actual cost, described as "WO:105-Leak" for work order
        ' 105 titled "Leak".
        frmMain.DisplayCharges("NEW", TenantBindingSource.Current("ID").ToString, CDec(Act_CostTextBox.Text), "WO:" & WO_NbrTextBox.Text & "-" & TitleTextBox.Text)
    End Sub

    Private Sub TreeView1_AfterSelect_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        SelectNode(e.Node)

    End Sub

    Private Sub TreeView1_MouseClick1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub
End Class
