' Fills the receipt form for a tenant picked in the tree, and sets up the panel used to reverse a
' receipt or record it as non-sufficient funds. SelectTenant finds the tenant by the GUID in the
' node's Tag and copies its name, unit and property onto the current receipt. It builds the charge
' grid from the tenant's open posted charges, then adds prepaid rows. It then reads the tenant's
' unposted receipts from the database and lowers both the grid amounts and the suggested check
' amount. btnRev_Click and btnNSF_Click share pnlNSF and btnOk, and record which mode is open in
' bNSF.
Partial Public Class frmReceipts
    Inherits System.Windows.Forms.Form

    Public Sub SelectTenant(ByVal treeviewnode As System.Windows.Forms.TreeNode)
        ' add the values from the found record to the form

        ' get the tenants property record to populate the form  

        pnlSpread.Visible = False
        LblUnposted.Visible = False
        lblAlert.Text = ""

        ' Returns before layout is suspended, so a node with no text or tag leaves the grid panel
        ' and unposted label hidden and the alert cleared.
        If treeviewnode.Text = "" Or treeviewnode.Tag = "" Then Return
        ' Root nodes have no parent and are skipped, so only child nodes are read as tenants.
        If treeviewnode.Parent Is Nothing Then Return

        Dim PrID As Guid

        Me.SuspendLayout()


        Dim sTag = treeviewnode.Tag.ToString

        My.Application.DoEvents()

        Dim txRecord As Integer
        Dim tenantID As Guid

        Dim DB As DAO.Database
        ' This database is used only for the unposted-receipt queries further down, and is closed
        ' there.
        DB = guDBE.OpenDatabase(gBRIDEVIKDatabase)

        ' New Guid throws a FormatException when the Tag text is not in GUID form.
        tenantID = New Guid(sTag)

        ' The filter is removed so Find searches every tenant; Find returns -1 when no row
        ' matches.
        TenantBindingSource.RemoveFilter()

        txRecord = TenantBindingSource.Find("ID", tenantID.ToString)

        Check_NbrTextBox.Text = ""
        Check_AmtTextBox.Text = "$0.00"

        If txRecord > -1 Then
            ' bSelecting stays True while receipt fields are written and is cleared after the
            ' unposted totals are applied.
            bSelecting = True
            TenantBindingSource.Position = txRecord

            If TenantBindingSource.Current Is Nothing Then Return
            PrID = New System.Guid(TenantBindingSource.Current("Property_ID").ToString)

            ' When DisplayName is Nothing or NULL, the business name is shown instead.
            If TenantBindingSource.Current("DisplayName") Is Nothing OrElse IsDBNull(TenantBindingSource.Current("DisplayName")) Then
                Tenant_NameTextBox.Text = TenantBindingSource.Current("Business_name").ToString
            Else
                Tenant_NameTextBox.Text = TenantBindingSource.Current("DisplayName").ToString
            End If


            cmbUnit.Text = TenantBindingSource.Current("Unit_nbr").ToString
            txtProperty.Text = FindPropertyname(PrID.ToString)
            cmbProperty.Text = txtProperty.Text

            txtUnitNbr.Text = TenantBindingSource.Current("Unit_nbr").ToString

            TChargeBindingSource.Filter = "Tenant_ID = '" & TenantBindingSource.Current("ID").ToString & "' and  (amtApplied < charge) and poststatus =1 and type >2"



            With ReceiptsBindingSource
                .Current("Tenant_Name") = Tenant_NameTextBox.Text
                .Current("uNIT_NBR") = TenantBindingSource.Current("Unit_nbr").ToString
                .Current("Unit_ID") = TenantBindingSource.Current("Unit_ID")
                ' Property_name is taken from PropertyBindingSource's current row, while
                ' txtProperty is looked up from PrID.
                .Current("Property_name") = PropertyBindingSource.Current("Property_name").ToString
                .Current("Property_ID") = PrID
                .Current("Tenant_id") = tenantID

                ' A zero or negative balance leaves the "$0.00" set above.
                If TenantBindingSource.Current("current_Balance") > 0 Then Check_AmtTextBox.Text = CDec(TenantBindingSource.Current("current_Balance")).ToString("c2")
            End With
        End If

        Dim rws As New DataGridViewRow
        Tenant_NameTextBox.ReadOnly = True
        txtProperty.ReadOnly = True
        txtUnitNbr.ReadOnly = True

        ' When the tenant was not found, Current is whatever row the binding source already held.
        OtherAcctsBindingSource.Filter = "Tenant_ID='" & TenantBindingSource.Current("ID").ToString & "'"

        ' Keeps only charges that are posted, not fully applied, and have a type above 2, listed
        ' oldest first.
        TChargeBindingSource.Filter = "Tenant_ID = '" & TenantBindingSource.Current("ID").ToString & "' and  (amtApplied < charge) and poststatus =1 and type >2"

        TChargeBindingSource.Sort = "Chg_Date ASC"

        ' The grid is rebuilt from scratch on every selection.
        TChargeDataGridView.Rows.Clear()

        For Each myRow As DataRowView In TChargeBindingSource
            TChargeDataGridView.Rows.Add()
            Dim Description As String = ""
            With TChargeDataGridView.Rows(TChargeDataGridView.Rows.Count - 1)
                Description &= myRow.Item("description").ToString & " " & CDate(myRow.Item("Chg_Date")).ToShortDateString()
                .Cells("Title").Value = Description
                .Cells("Charges").Value = "$0.00"
                ' Defaults to the unapplied remainder capped at the tenant's balance, e.g. charge
                ' 500, applied 200, balance 250 gives 250.
                .Cells("Amount").Value = Min((myRow.Item("Charge") - myRow.Item("amtApplied")), TenantBindingSource.Current("Current_Balance"))
                ' The Charges column depends on the type: rent shows the tenant's Rent_Charge,
                ' assessments show the charge itself, and incidentals come from GetCamCharge by
                ' CAMID.
                If myRow.Item("Type") = RcptType.rRent Then
                    If Not IsDBNull(TenantBindingSource.Current("Rent_Charge")) Then
                        .Cells("Charges").Value = TenantBindingSource.Current("Rent_Charge")
                    Else
                        .Cells("Charges").Value = "$0.00"
                    End If

                ElseIf myRow.Item("Type") = RcptType.rAssess Then
                    .Cells("Charges").Value = myRow.Item("Charge")
                    ' Assessments are not capped by the balance, e.g. charge 300, applied 100
                    ' gives 200 whatever the balance is.
                    .Cells("Amount").Value = Min((myRow.Item("Charge") - myRow.Item("amtApplied")), myRow.Item("Charge"))

                ElseIf myRow.Item("Type") = RcptType.rIncidental Then
                    'get charge from t_charges
                    .Cells("Charges").Value = GetCamCharge(TenantBindingSource.Current("ID"), CInt(myRow.Item("CAMID")))
                End If

                .Cells("Account").Value = myRow.Item("Account")
                .Cells("Post_Date").Value = myRow.Item("Post_date")

                .Cells("Type").Value = myRow.Item("Type")
                .Cells("CHGID").Value = myRow.Item("ID")

            End With
        Next

        Dim d As String = "Rent"
        ' Condo books label the general prepaid row "Prepaid Assess." instead of "Prepaid Rent".
        If frmMain.CheckBookBindingSource.Current("Business") = uBusType.Condo Then d = "Assess."

        ' Index of the first prepaid row, which equals the number of charge rows, e.g. 3 open
        ' charges gives 3.
        FirstPrepaid = TChargeDataGridView.Rows.Count
        TChargeDataGridView.Rows.Add()
        With TChargeDataGridView.Rows(TChargeDataGridView.Rows.Count - 1)
            .Cells("Title").Value = "Prepaid " & d
            .Cells("Charges").Value = "$0.00"
            .Cells("Amount").Value = "$0.00"
            .Cells("Received").Value = "$0.00"
            .Cells("Account").Value = PrepaidAccount
            .Cells("Post_Date").Value = gPostingDate
            ' An empty GUID in CHGID marks this row as having no charge record behind it.
            .Cells("CHGID").Value = System.Guid.Empty

        End With


        If OtherAcctsBindingSource.Count > 0 Then

            For Each myRow As DataRowView In OtherAcctsBindingSource
                TChargeDataGridView.Rows.Add()
                With TChargeDataGridView.Rows(TChargeDataGridView.Rows.Count - 1)

                    .Cells("Title").Value = "Prepaid " & myRow.Item("CAM_TITLE")
                    .Cells("Charges").Value = "$0.00"
                    .Cells("Amount").Value = "$0.00"
                    .Cells("Received").Value = "$0.00"
                    ' A tenant account with no prepaid account of its own falls back to the
                    ' general PrepaidAccount.
                    If Not IsDBNull(myRow.Item("PrepaidAccount")) Then
                        .Cells("Account").Value = myRow.Item("PrepaidAccount")
                    Else
                        .Cells("Account").Value = PrepaidAccount
                    End If

                    .Cells("Post_Date").Value = gPostingDate
                    .Cells("CHGID").Value = myRow.Item("ID")
                End With

            Next
        End If


        If TChargeDataGridView.Visible Then
            ' The grid grows 15 pixels wider when it holds six or more rows.
            If TChargeDataGridView.RowCount >= 6 Then
                TChargeDataGridView.Width = 385
            Else
                TChargeDataGridView.Width = 370
            End If
        End If


        ' get unposted receipts this period
        unposted = 0
        Dim recSource As DAO.Recordset
        Dim items As DAO.Recordset
        ' PostStatus 0 selects the tenant's receipts that are not yet posted.
        recSource = DB.OpenRecordset("Select * from Receipts where Tenant_ID = '" & TenantBindingSource.Current("ID").ToString & "' and PostStatus =0")

        While Not recSource.EOF
            items = DB.OpenRecordset("select * from ReceiptItems where Receipt_ID = '" & recSource.Fields("ID").Value.ToString.Substring(7, 36) & "'")
            ' unposted totals the Check_Amt of every such receipt.
            unposted += recSource.Fields("Check_Amt").Value
            While Not items.EOF
                If items.Fields("CAM_Amount").Value <> 0 Then
                    For i = 0 To TChargeDataGridView.Rows.Count - 1
                        ' Items are matched to grid rows by title text, and each match lowers
                        ' Amount but never below 0, e.g. Amount 150 less CAM_Amount 200 gives 0.
                        If TChargeDataGridView.Rows(i).Cells("Title").Value = items.Fields("CAm_Description").Value.ToString Then
                            Debug.Print(TChargeDataGridView.Rows(i).Cells("Title").Value)
                            TChargeDataGridView.Rows(i).Cells("Amount").Value = Max(0, TChargeDataGridView.Rows(i).Cells("Amount").Value - items.Fields("CAM_Amount").Value)
                        End If
                    Next
                End If
                items.MoveNext()
            End While
            items.Close()
            recSource.MoveNext()
        End While

        ' Closing an already closed recordset, or Nothing when there were no receipts, raises an
        ' error that the empty Catch ignores.
        Try
            items.Close()

        Catch ex As Exception

        End Try
        Try

            recSource.Close()
        Catch ex As Exception

        End Try
        Try
            DB.Close()
        Catch ex As Exception

        End Try
        recSource = Nothing
        items = Nothing
        DB = Nothing

        LblUnposted.Visible = unposted > 0
        LblUnposted.Text = unposted.ToString("c2") & " in unposted Receipts"
        If unposted > 0 Then
            ' The suggested check is the balance less unposted receipts, floored at 0, e.g. 800
            ' less 300 gives $500.00.
            Check_AmtTextBox.Text = CDec(Max(0, CDec(TenantBindingSource.Current("current_Balance")) - unposted)).ToString("C2")
        End If

        bSelecting = False

        ' A null Alert leaves lblAlert's visibility as it was, with its text already cleared at
        ' the top.
        If Not IsDBNull(TenantBindingSource.Current("Alert")) Then
            lblAlert.Visible = TenantBindingSource.Current("Alert").ToString.Length > 0
            lblAlert.Text = "Alert: " & TenantBindingSource.Current("Alert")
        End If


        ' Row 0 always exists here, because the prepaid row was added even when there are no open
        ' charges.
        TChargeDataGridView.Rows(0).Selected = False
        ' Limits the GL account list to default cash accounts for the tenant's property and the
        ' current Group.
        GLAcctsBindingSource.Filter = "Property_ID ='" & PrID.ToString & "' and Group_ID = '" & Group.ToString & "' and DefaultCash= true"
        Me.ResumeLayout()
        EnableRecieving()
    End Sub

    Private Sub btnRev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRev.Click
        CenterPanel(Me, pnlNSF, 0.5)
        ' Collapsing this pane hides the account picker, which is needed only for a
        ' non-sufficient-funds charge.
        SplitContainer4.Panel2Collapsed = True
        ' Uses the receipt's own post date when it has one, otherwise the global posting date.
        If Not IsDBNull(ReceiptsBindingSource.Current("PostDate")) Then
            DateTimePicker1.Value = ReceiptsBindingSource.Current("PostDate")
        Else
            DateTimePicker1.Value = gPostingDate
        End If

        UsrAcct4.Enable = False
        btnNo.Visible = False
        btnOk.Text = "&Reverse"
        btnOk.Left = 140

        btnOk.Enabled = True
        btnCancel2.Left = 220

        ' False marks the panel as being in reverse mode.
        bNSF = False
        lblNSFCaption.Text = "Reverse Receipt"

        pnlNSF.Visible = True

    End Sub


    Private Sub btnNSF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNSF.Click
        CenterPanel(Me, pnlNSF, 0.5)
        ' OK starts disabled in this mode, unlike the reverse mode.
        btnOk.Enabled = False
        btnOk.Left = 100
        btnOk.Text = "&Add Charge"
        btnNo.Visible = True
        btnCancel2.Left = 260


        SplitContainer4.Panel2Collapsed = False
        bNSF = True

        ' The account picker is limited to the receipt's group.
        UsrAcct4.GroupID = ReceiptsBindingSource.Current("Group_ID")


        ' With the OpenAccounts setting, every account except totals can be picked; otherwise only
        ' income accounts can.
        If My.Settings.OpenAccounts Then

            UsrAcct4.Type = usrAcct.uType.AllButTotals
        Else
            UsrAcct4.Type = usrAcct.uType.Income
        End If
        UsrAcct4.Account = GetDefaultAccount(ReceiptsBindingSource.Current("Group_ID"), modGLFunctions.AcctType.Other)


        UsrAcct4.Enable = True
        ' SplitContainer2 is disabled here and is not re-enabled in this method.
        SplitContainer2.Enabled = False

        ' The panel is shown only when the receipt has a post date; otherwise just the date is
        ' set.
        If Not IsDBNull(ReceiptsBindingSource.Current("PostDate")) Then
            DateTimePicker1.Value = ReceiptsBindingSource.Current("PostDate")
            lblNSFCaption.Text = "Record Receipt as Non-Sufficient Funds"
            pnlNSF.Visible = True
        Else
            DateTimePicker1.Value = gPostingDate
        End If

    End Sub


End Class
