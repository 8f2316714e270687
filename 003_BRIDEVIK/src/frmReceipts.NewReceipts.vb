' Saves a new receipt and pre-fills how its amount is split across charges. The mode text in
' ToolStripTextBox2 (Short, Tenant Receipt, Member Receipt, Vendor, Miscellaneous) decides which
' branch of WriteNewReceipts runs. SpreadAmountReceived writes the tax box, the Other_Amt box and
' each grid row's Received cell from the check amount. WriteNewReceipts later reads those same
' cells and boxes back to build ReceiptItems rows and the receipt row. Both use FirstPrepaid as
' the grid row that takes any amount left after the charges.
Imports System.Math
Partial Public Class frmReceipts
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Finds the unit and, in short-term mode, writes a new tenant through DAO. In tenant or member
    ''' mode it adds one ReceiptItems row per nonzero Received cell. It then stamps and saves the
    ''' current receipt and may print or post it.
    ''' </summary>
    Private Sub WriteNewReceipts()
        Dim pguid As Guid
        Dim PropID As Guid

        Me.SuspendLayout()
        Me.Cursor = Cursors.WaitCursor
        ' The receipt ID is kept before any save, because the Fill calls below reload the table
        ' and can move Current. Printing and posting then use this ID.
        pguid = CType(ReceiptsBindingSource.Current("ID"), Guid)
        Dim ReceiptAmt As Decimal
        UnitBindingSource.RemoveFilter()
        Dim ix As Integer
        ' In short-term mode the unit typed in the combo is the one looked up.
        If ToolStripTextBox2.Text.Contains("Short") Then
            txtUnitNbr.Text = cmbUnit.Text
        End If
        ix = UnitBindingSource.Find("Unit_Nbr", txtUnitNbr.Text)
        If ix > -1 Then
            UnitBindingSource.Position = ix
        Else
            ' Vendor and miscellaneous receipts may go on without a matching unit. The unit
            ' position is then left wherever it was.
            If Not ToolStripTextBox2.Text.Contains("Vendor") And Not ToolStripTextBox2.Text.Contains("Miscellaneous") Then
                MsgBox("Can't Find Unit - please check it and try again")
                Me.ResumeLayout()
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
        End If
        ' List-change events stay off while rows are edited and saved, and are turned back on at
        ' the end (the short-term exit below jumps there). The early exit above returns before this
        ' point, so it leaves them untouched.
        TenantBindingSource.RaiseListChangedEvents = False
        ReceiptItemsBindingSource.RaiseListChangedEvents = False
        ReceiptsBindingSource.RaiseListChangedEvents = False
        If ToolStripTextBox2.Text.Contains("Short") Then
            Dim myDB As DAO.Database
            Dim Ten As DAO.Recordset
            Dim strFirstname As String
            Dim strLastname As String
            Dim strMiddleName As String

            Dim TenantID As Guid

            Try

                myDB = guDBE.OpenDatabase(gBRIDEVIKDatabase)
                Ten = myDB.OpenRecordset("Tenant")
                Ten.AddNew()
                TenantID = Guid.NewGuid
                ' The GUID is written in the same {guid {...}} literal form that the posting query
                ' below uses.
                Ten.Fields("ID").Value = "{guid {" & TenantID.ToString & "}}"
                Ten.Fields("Property_ID").Value = "{guid {" & PropertyBindingSource.Current("ID").ToString & "}}"
                Ten.Fields("Group_ID").Value = "{guid {" & frmMain.CheckBookBindingSource.Current("ID").ToString & "}}"
                Ten.Fields("unit_ID").Value = "{guid {" & UnitBindingSource.Current("ID").ToString & "}}"
                ' The receipt row is pointed at the new tenant before that tenant is written. If
                ' the write fails, the jump to Restore skips the save, so this value is never
                ' stored.
                ReceiptsBindingSource.Current("tenant_ID") = TenantID
                ReceiptsBindingSource.Current("Property_ID") = PropertyBindingSource.Current("ID")
                ReceiptsBindingSource.Current("Group_ID") = frmMain.CheckBookBindingSource.Current("ID")
                Ten.Fields("Address").Value = AddressTextBox.Text
                Ten.Fields("City").Value = CityTextBox.Text
                Ten.Fields("State").Value = UsrState1.State
                Ten.Fields("Zip_code").Value = UsrZip1.Zip
                Ten.Fields("cURRENT_bALANCE").Value = 0
                Ten.Fields("displayname").Value = Tenant_NameTextBox.Text
                If cmbType.Text = "Individual" Then
                    Dim Title As String
                    Dim strComp As String
                    ' ParseName splits the display name. Title, middle name and complement are
                    ' stored only when non-empty.
                    ParseName(Tenant_NameTextBox.Text, Title, strFirstname, strMiddleName, strLastname, strComp)
                    If Title > "" Then Ten.Fields("title").Value = Title
                    Ten.Fields("first_name").Value = strFirstname
                    If strMiddleName > "" Then Ten.Fields("MI").Value = strMiddleName
                    Ten.Fields("Surname").Value = strLastname
                    If strComp > "" Then Ten.Fields("complement").Value = strComp

                Else
                    Ten.Fields("OccType").Value = 2
                    Ten.Fields("Business_name").Value = Tenant_NameTextBox.Text
                End If
                Ten.Fields("Unit_Nbr").Value = cmbUnit.Text
                Ten.Fields("Unit_ID").Value = "{guid {" & UnitBindingSource.Current("ID").ToString & "}}"
                Ten.Fields("DisplayName").Value = Tenant_NameTextBox.Text
                Ten.Fields("State").Value = UsrState1.State
                Ten.Fields("Status").Value = 0
                ' Converting the short date string back to a date drops the time of day. The same
                ' stamp is used on items and receipts.
                Ten.Fields("Date_Update").Value = CDate(Now.ToShortDateString)
                Ten.Fields("Updated_By").Value = gUser.Name
                Ten.Update()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save Receipt")
                ' Guid.Empty marks a failed tenant write for the check after the DAO objects are
                ' closed.
                TenantID = Guid.Empty
            End Try
            Try
                Ten.Close()
            Catch ex As Exception

            End Try
            Try
                myDB.Close()
            Catch ex As Exception

            End Try
            Ten = Nothing
            myDB = Nothing
            ' A tenant that was not written gets no receipt: nothing is saved.
            If TenantID = Guid.Empty Then GoTo Restore
            ValidateActive(Me)
            ' Refilling the tenant table makes the tenant just written through DAO show up in the
            ' form's dataset.
            TenantTableAdapter.Fill(Me._2008dataDataSet.Tenant)
        ElseIf ToolStripTextBox2.Text = "Tenant Receipt" Or ToolStripTextBox2.Text = "Member Receipt" Then


            ' The check amount and the receipt's tenant ID (held in PropID) are passed to
            ' UpdateTreeview after any items are written.
            ReceiptAmt = CDec(Check_AmtTextBox.Text)
            PropID = CType(ReceiptsBindingSource.Current("Tenant_ID"), Guid)
            If TChargeDataGridView.RowCount > 0 Then
                Dim row As DataRowView
                Dim TranWritten As Boolean = False
                Dim NumAdded As Integer = 0
                For ix = 0 To TChargeDataGridView.RowCount - 1
                    ' Only numeric, nonzero Received cells become receipt items, and NumAdded
                    ' counts them. For example, cells of 60, 0 and 35 give two items.
                    If IsNumeric((TChargeDataGridView.Rows(ix).Cells("Received").Value)) Then
                        If CDec(TChargeDataGridView.Rows(ix).Cells("Received").Value) <> 0 Then
                            Debug.Print(TChargeDataGridView.Rows(ix).Cells("Received").Value.ToString)
                            NumAdded += 1
                            row = CType(ReceiptItemsBindingSource.AddNew, DataRowView)
                            Initializerecord(row, False)
                            row("Receipt_Id") = ReceiptsBindingSource.Current("ID")
                            If Not IsNothing(TChargeDataGridView.Rows(ix).Cells("CHGID").Value) Then
                                row("CAM_Id") = TChargeDataGridView.Rows(ix).Cells("CHGID").Value
                            End If
                            row("Check_nbr") = ReceiptsBindingSource.Current("Check_nbr")
                            ' The description is cut to its first 30 characters, so a 40-character
                            ' title keeps characters 0 to 29.
                            If TChargeDataGridView.Rows(ix).Cells("Title").Value.ToString.Length > 30 Then
                                row("Cam_Description") = TChargeDataGridView.Rows(ix).Cells("Title").Value.ToString.Substring(0, 30)
                            Else
                                row("Cam_Description") = TChargeDataGridView.Rows(ix).Cells("Title").Value.ToString
                            End If
                            ' When the row has no account, or an empty one, the group's default
                            ' rent account is used.
                            If Not IsDBNull(TChargeDataGridView.Rows(ix).Cells("Account").Value) Then
                                If TChargeDataGridView.Rows(ix).Cells("Account").Value.ToString > "" Then
                                    row("CAM_Account") = TChargeDataGridView.Rows(ix).Cells("Account").Value.ToString
                                Else
                                    row("CAM_Account") = GetDefaultAccount(guGroupID, AcctType.Rent)
                                End If
                            Else
                                row("CAM_Account") = GetDefaultAccount(guGroupID, AcctType.Rent)
                            End If
                            ' A row at or past FirstPrepaid with no charge ID is typed -1, as a
                            ' prepaid amount. Every other row is a payment.
                            If (ix >= FirstPrepaid) And CType(row("CAM_ID"), Guid) = Guid.Empty Then
                                row("type") = -1
                            Else
                                row("TYPE") = ChargeType.Payment
                            End If
                            row("CAM_Amount") = CDec(TChargeDataGridView.Rows(ix).Cells("Received").Value)
                            row("Date_Update") = CDate(Now.ToShortDateString)
                            row("Updated_By") = gUser.Name
                            row.EndEdit()
                            TranWritten = True
                            ' Lets the UI process messages between rows of a long grid.
                            My.Application.DoEvents()

                        End If
                    End If
                Next ix

                ' Items are saved once, after the loop, and then reloaded. CAM_Items on the
                ' receipt records how many were added.
                If TranWritten Then
                    ReceiptItemsBindingSource.EndEdit()
                    ReceiptItemsTableAdapter.Update(Me._2008dataDataSet.ReceiptItems)
                    ReceiptItemsTableAdapter.Fill(Me._2008dataDataSet.ReceiptItems)
                    ReceiptsBindingSource.Current("CAM_Items") = NumAdded
                End If
            End If
            UpdateTreeview(PropID, ReceiptAmt)
        ElseIf ToolStripTextBox2.Text.Contains("Vendor") Then
            ' A vendor receipt keeps the property name and has its tenant cleared to Guid.Empty.
            ReceiptsBindingSource.Current("Property_Name") = cmbProperty.Text
            ReceiptsBindingSource.Current("Tenant_ID") = System.Guid.Empty

        ElseIf ToolStripTextBox2.Text.Contains("Miscellaneous") Then
            ' A miscellaneous receipt has no unit. It is tied only to the property and the current
            ' checkbook group.
            ReceiptsBindingSource.Current("Unit_Nbr") = ""
            ReceiptsBindingSource.Current("Unit_ID") = DBNull.Value
            ReceiptsBindingSource.Current("Property_Name") = cmbProperty.Text
            ReceiptsBindingSource.Current("Property_ID") = PropertyBindingSource.Current("ID")
            ReceiptsBindingSource.Current("Group_ID") = frmMain.CheckBookBindingSource.Current("ID")
        End If
        ' Cash payments store "Cash" in place of a check number.
        If cmbPmtType.Text = "Cash" Then ReceiptsBindingSource.Current("Check_Nbr") = "Cash"
        ReceiptsBindingSource.Current("Date_Update") = CDate(Now.ToShortDateString)
        ReceiptsBindingSource.Current("Updated_By") = gUser.Name
        ValidateActive(Me)
        ' Nor does Mono's EndEdit pull the bound boxes, as .NET's does: the other amount that the
        ' spread wrote into its box ("$120.00") reaches the row here.
        If Other_AmtTextBox.Visible AndAlso IsNumeric(Other_AmtTextBox.Text) Then ReceiptsBindingSource.Current("Other_Amt") = CDec(Other_AmtTextBox.Text)
        ReceiptsBindingSource.EndEdit()
        ' The filter is removed before the reload so the whole Receipts table is filled.
        ReceiptsTableAdapter.Update(Me._2008dataDataSet.Receipts)
        ReceiptsBindingSource.RemoveFilter()
        ReceiptsTableAdapter.Fill(Me._2008dataDataSet.Receipts)
        If ckPrintReceipt.Checked Then
            frmReports.PrintTenantReceipt(pguid)
        End If
        If ckPost.Checked Then
            Dim myDB As DAO.Database
            Dim myRecordset As DAO.Recordset
            myDB = guDBE.OpenDatabase(gBRIDEVIKDatabase)
            ' The receipt is reopened by its saved ID. Posting goes ahead only when exactly one
            ' record matches.
            myRecordset = myDB.OpenRecordset("Select * from Receipts where ID = {guid {" & pguid.ToString & "}}")
            If myRecordset.RecordCount = 1 Then
                Dim PDate As Date = CDate(Entry_DateTextBox.Text)
                ' A receipt is marked posted (status 1, date only) only when PostReceipts returns
                ' True. The table is then reloaded to show it.
                If PostReceipts(myRecordset, PDate) Then
                    myRecordset.Edit()
                    myRecordset.Fields("Postdate").Value = CDate(PDate.ToShortDateString)
                    myRecordset.Fields("PostStatus").Value = 1
                    myRecordset.Update()
                    ReceiptsTableAdapter.Fill(Me._2008dataDataSet.Receipts)
                End If
            End If
            myRecordset.Close()
            myDB.Close()
            myRecordset = Nothing
            myDB = Nothing
        End If
' Both the normal path and the failed short-term tenant path end here, so list-change events and
' layout are always restored after they were turned off.
Restore:
        TenantBindingSource.RaiseListChangedEvents = True
        ReceiptItemsBindingSource.RaiseListChangedEvents = True
        ReceiptsBindingSource.RaiseListChangedEvents = True
        Me.ResumeLayout()
        Me.Cursor = Cursors.Default


    End Sub


    ''' <summary>
    ''' Fills the Received cells, tax box and Other_Amt box from the check amount. When bspread is
    ''' False it zeroes them all. It only acts on new receipts with a non-empty amount. r is read
    ''' for its Current_Balance.
    ''' </summary>
    Private Sub SpreadAmountReceived(ByRef r As DataRowView, ByVal bspread As Boolean)
        Dim xDec As Decimal
        Dim RcptAmt As Decimal

        If Check_AmtTextBox.Text = "" Then Exit Sub
        ' The text goes through Double before Decimal. "100" becomes 100D.
        RcptAmt = CDec(CDbl(Check_AmtTextBox.Text))
        ' Existing receipts keep whatever split they already have.
        If IsNew = False Then Exit Sub
        If Not bspread Then
            txtTaxes.Text = "$0.00"
            TextBox4.Text = "$0.00"
            TextBox6.Text = "$0.00"
            Last_Mo_DepositTextBox.Text = "$0.00"
            Security_DepositTextBox.Text = "$0.00"
            Cleaning_DepositTextBox.Text = "$0.00"
            If TChargeDataGridView.Visible = True Then
                For ix2 As Integer = 0 To TChargeDataGridView.RowCount - 1
                    TChargeDataGridView.Rows(ix2).Cells("Received").Value = "$0.00"
                Next
            End If
        Else
            xDec = 0
            ' A zero amount clears the tax and grid cells. The deposit boxes are left as they are.
            If RcptAmt = 0 Then
                txtTaxes.Text = "$0.00"
                If TChargeDataGridView.Visible = True Then
                    For ix2 As Integer = 0 To TChargeDataGridView.RowCount - 1
                        TChargeDataGridView.Rows(ix2).Cells("Received").Value = "$0.00"
                    Next
                End If
            Else
                If TChargeDataGridView.Visible = True Then
                    ' When Valuecheck rejects the balance, the whole amount goes to the
                    ' FirstPrepaid row.
                    If Valuecheck(r.Item("Current_Balance")) Then
                        If chkTax.Checked Then
                            ' Tax is taken off first and rounded to cents. At 100.00 and 5%, tax
                            ' is 5.00 and 95.00 is left to spread.
                            xDec = Round(RcptAmt * (nudTaxes.Value / 100), 2)
                            txtTaxes.Text = xDec.ToString("c2")
                            RcptAmt = RcptAmt - xDec
                        Else
                            txtTaxes.Text = "$0.00"
                        End If
                        ' With a positive balance, rows are paid in grid order until the money
                        ' runs out. With 95 against charges of 60 and 50, Received is 60 then 35,
                        ' and nothing is left.
                        If r("Current_Balance") > 0 Then
                            For iy As Integer = 0 To TChargeDataGridView.RowCount - 1
                                Debug.Print(TChargeDataGridView.Rows(iy).Cells("Title").Value.ToString)
                                If IsNumeric(TChargeDataGridView.Rows(iy).Cells("Amount").Value) Then
                                    xDec = CDec(CDbl(TChargeDataGridView.Rows(iy).Cells("Amount").Value))
                                    If RcptAmt < xDec Then
                                        TChargeDataGridView.Rows(iy).Cells("Received").Value = RcptAmt
                                        RcptAmt = 0
                                    Else
                                        TChargeDataGridView.Rows(iy).Cells("Received").Value = xDec
                                        RcptAmt = RcptAmt - xDec
                                    End If
                                End If
                            Next iy
                        End If
                        ' Money left after every charge, such as 20 of 130 against 60 and 50, goes
                        ' to the FirstPrepaid row.
                        If RcptAmt > 0 And TChargeDataGridView.Visible = True And TChargeDataGridView.RowCount > 0 Then
                            TChargeDataGridView.Rows(FirstPrepaid).Cells("Received").Value = RcptAmt
                        End If
                    Else
                        TChargeDataGridView.Rows(FirstPrepaid).Cells("Received").Value = RcptAmt
                    End If
                Else
                    ' With no grid showing, the amount after tax goes into Other_Amt.
                    ' WriteNewReceipts copies it to the row before saving.
                    If chkTax.Checked Then
                        xDec = Round(RcptAmt * (nudTaxes.Value / 100), 2)
                        txtTaxes.Text = xDec.ToString("c2")
                        RcptAmt = RcptAmt - xDec
                        Other_AmtTextBox.Text = RcptAmt.ToString("c2")
                    Else
                        txtTaxes.Text = "$0.00"
                        Other_AmtTextBox.Text = RcptAmt.ToString("c2")
                    End If

                End If
            End If
            ' Totals are recomputed only after a spread, not after the zeroing branch.
            TotalDistributed()
        End If
    End Sub
End Class
