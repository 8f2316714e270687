Imports BRIDEVIK.modGeneral
Imports VB = Microsoft.VisualBasic

Partial Public Class frmCheck
    Inherits System.Windows.Forms.Form

    'we need the check GUID for querying the invoice table

    Public Property TargetCheck() As Guid
        Get
            Return CheckGUID
        End Get
        Set(ByVal Value As Guid)
            CheckGUID = Value
        End Set
    End Property

    Private Sub CalculateManagementDisbursement()
        ''for each management group marked, find the management total and
        '' then add this item to this check


        Dim Rowcount As Integer
        Dim i As Integer

        Dim oTotal As Decimal

        Dim GroupId As Guid
        Dim PropId As Guid

        Dim AmountToPay As Decimal
        Dim Errors As String

        Dim adp As New BRIDEVIK._2008dataDataSetTableAdapters.OtherAcctsTableAdapter

        '--- get other accounts
        Dim otherAccounts As New BindingSource
        otherAccounts.DataSource = _2008dataDataSet
        otherAccounts.DataMember = "OtherAccts"
        otherAccounts.Filter = "Group_ID = '" & Group.ToString & "'"

        adp.Connection.ConnectionString = DataConnection
        ' The filter set above also applies to rows this Fill adds, so the count below covers only
        ' this group's accounts.
        adp.Fill(_2008dataDataSet.OtherAccts)

        '--- get mgmt account
        Dim MgmtAcct As Long
        ' Every management item on this check is posted to this one checkbook account.
        MgmtAcct = frmMain.CheckBookBindingSource.Current("Acct_Mgmt_Fee")

        '--- turn result into account numbers
        Dim iAcctArray(otherAccounts.Count - 1) As Long
        Dim iInvalidGroup As Integer
        For Each rv As DataRowView In otherAccounts
            ' iInvalidGroup is only the next free index in iAcctArray. Accounts keep the binding
            ' source's order.
            iAcctArray(iInvalidGroup) = CLng(rv("Account"))
            iInvalidGroup += 1
        Next


        ' for each property with management fee, create a payment to be deducted from the checking account


        '-- if we are paying mgmt fee from collected rents...
        AmountToPay = 0

        '--- loop through management rows
        ProgressBar2.Value = 0
        ' Rowcount is the last row index, not the number of rows. The loop below includes it.
        Rowcount = dgvManagement.Rows.Count - 1
        Dim StepAmount As Double = 100 / (Rowcount + 1)
        lstNoPay.Items.Clear()
        ' Errors is set empty once, not per row. The no-pay list shows whatever it holds after
        ' each row's total is read.
        Errors = ""     '--- initialize errors

        ' A checkbox that was never set (Nothing) counts as selected. Only an explicit False skips
        ' the management row.
        For i = 0 To Rowcount
            ' check if the driving item is selected if so, invoice for it
            If dgvManagement.Rows(i).Cells(0).Value Is Nothing _
                Or dgvManagement.Rows(i).Cells(0).Value = True Then

                PropId = _
                    CType(dgvManagement.Rows(i).Cells("Property_ID1").Value, Guid)
                GroupId = _
                    CType(dgvManagement.Rows(i).Cells("Group_Id1").Value, Guid)


                oTotal = modGLFunctions.GetManagementTotal _
                    (GroupId, PropId, iAcctArray, gPostingDate, Errors)


                ' A zero or negative total adds no item. The group name goes to lstNoPay instead.
                If oTotal > 0 Then
                    'check the total > 0
                    UsrCheckItems2.Add(MgmtAcct, "Management Payment", _
                        oTotal, _
                        dgvManagement.Rows(i).Cells("DataGridViewTextBoxColumn1").Value, _
                        "")
                    AmountToPay = AmountToPay + oTotal

                Else
                    lstNoPay.Items.Add( _
                        dgvManagement.Rows(i).Cells("DataGridViewTextBoxColumn1").Value & ": " & _
                        Errors)
                End If

                'update the progress bar
                ProgressBar2.Value = _
                    Math.Min(100, CInt((i + 1) * StepAmount))
                ProgressBar2.Update()

            End If

        Next i


        ' The panel is only ever made visible here, never hidden. A list left from an earlier run
        ' keeps it shown until something else hides it.
        If (lstNoPay.Items.Count > 0) Then
            Me.pnlProps.Visible = True
        End If

    End Sub

    Private Sub CalculateOwnerDisbursement()
        'create one driving item on the check since there will only be 1
        'then, for each mgmt group with check withdrawl marked,
        'create an item for them.

        Dim Rowcount As Integer
        Dim i As Integer


        Dim GroupId As Guid
        Dim PropId As Guid
        ' VB "/" gives a Double that is rounded into an Integer step. The bar starts at 10 and the
        ' rows share the remaining 90. For example, 7 rows give 90 / 7 = 12.86, which rounds to a
        ' step of 13.
        Dim StepAmount As Integer = 90 / Owner_PropertyDataGridView.Rows.Count
        Dim OIncome As Decimal
        Dim OExpense As Decimal
        Dim AmountToPay As Decimal
        '--- owner check #
        Dim OCheckNumber As String
        Dim minCash As Decimal

        '--- dates for income/expense queries
        Dim dtFrom As DateTime
        Dim dtTo As DateTime


        Dim PropName As String

        'get the owner check account
        If Not IsDBNull(frmMain.CheckBookBindingSource.Current("Acct_Owner_Withdraw")) Then
            ' This account is passed as the account for every owner item. A blank value adds no
            ' items and shows the bad GL account message.
            OCheckNumber = CType(frmMain.CheckBookBindingSource.Current("Acct_Owner_Withdraw"), _
               String)
            If OCheckNumber.Trim.Length > 0 Then
                '--- get date range from fiscal start and current gl date
                dtFrom = _
                    CDate(frmMain.CheckBookBindingSource.Current("fISCAL_BEGIN"))
                dtTo = gPostingDate

                ' for each property go through and invoice it
                ProgressBar1.Value = 10
                For i = 0 To _
                    Owner_PropertyDataGridView.Rows.Count - 1

                    ' PropertyBindingSource still carries the ID filter set for the previous row
                    ' when this is checked.
                    If Not IsNothing(PropertyBindingSource.Current) _
                    Then

                        'verify the ssel1 value is the one we are looking for
                        ' the true value indicates the driving items
                        If IsNothing(Owner_PropertyDataGridView.Rows( _
                                 i).Cells("sel1").Value) _
                              Or Owner_PropertyDataGridView.Rows( _
                                 i).Cells("sel1").Value <> False _
                        Then

                            ' If driving item invoice with normal amount

                            GroupId = _
                                CType(Owner_PropertyDataGridView.Rows(i).Cells("Group_ID").Value, Guid)
                            PropId = _
                                CType(Owner_PropertyDataGridView.Rows(i).Cells("Property_ID").Value, Guid)


                            'add the property filter here
                            PropertyBindingSource.Filter = _
                                "ID = '" & PropId.ToString & "'"
                            GLAcctsBindingSource.Filter = _
                            "Property_ID = '" & PropId.ToString & _
                            "' and Account ='" & _
                            UsrAcct1.Account.ToString & "'"


                            'make sure propery count is one and account count is one

                            If PropertyBindingSource.Count = 1 _
                                And GLAcctsBindingSource.Count = 1 Then

                                'get the property name for the description
                                PropName = _
                                    PropertyBindingSource.Current("Property_name")

                                OIncome = _
                                    modGLFunctions.GetIncomeTotal _
                                        (dtFrom, dtTo, GroupId, PropId)

                                OExpense = _
                                    modGLFunctions.GetExpenseTotal _
                                        (dtFrom, dtTo, GroupId, PropId)


                                ' Net profit is income less expense from fiscal begin up to the
                                ' posting date.
                                AmountToPay = OIncome - OExpense

                                'sustract min cash balance from cash available
                                If Not IsDBNull( _
                                    PropertyBindingSource.Current("Minimum_Cash_Bal")) Then

                                    'subtract the minimum from available
                                    'cash
                                    minCash = AmountToPay - _
                                        PropertyBindingSource.Current("Minimum_Cash_Bal")

                                Else
                                    ' With no minimum cash balance set, nothing is held back.
                                    minCash = AmountToPay

                                End If

                                'calculate amount owner owed after mgmt cut
                                minCash = minCash * ( _
                                    Owner_PropertyDataGridView.Rows( _
                                        i).Cells("DataGridViewTextBoxColumn14").Value / _
                                    100)

                                ' add check withdrawl if > 0
                                If minCash > 0 Then
                                    UsrCheckItems2.Add _
                                    (OCheckNumber, "Owner Withdrawl", _
                                        minCash, PropName, "")

                                    'if < 0 check with user
                                ElseIf minCash < 0 Then
                                    ' A negative amount is added only if the user answers Yes. It
                                    ' then reduces the check total.
                                    If MsgBox("The net profit for " & _
                                        PropName & _
                                        " is less than zero, " & _
                                        minCash.ToString("C2") & _
                                        ". Do you want to add it to this check?", _
                                        MsgBoxStyle.YesNo, "Owner Check") = _
                                            MsgBoxResult.Yes Then

                                        UsrCheckItems2.Add _
                                        (OCheckNumber, "Owner Withdrawl", _
                                            minCash, PropName, "")

                                    End If

                                    'else is zero nothin happens just put out
                                    'alert that nothing will be added
                                ElseIf minCash = 0 Then
                                    ' A zero amount only shows a message. No item is added.
                                    MsgBox("There is no net profit for " & _
                                        PropName & _
                                        ", so no item will be added for this property.", _
                                        MsgBoxStyle.OkOnly, "Owner Check")
                                End If


                            Else
                                MsgBox("error with property or gl")
                            End If


                        End If

                    End If

                    'update the progress bar
                    ProgressBar1.Value = _
                        modGeneral.Min(100, ProgressBar1.Value + _
                        StepAmount)
                Next i

            Else
                MsgBox("error with bad GL account")
            End If

        Else
            MsgBox("error with GL account")
        End If

    End Sub

End Class
