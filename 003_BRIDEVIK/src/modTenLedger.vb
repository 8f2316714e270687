' Tenant-ledger routines that write to the same database in two ways: DAO recordsets opened on
' gBRIDEVIKDatabase with the System.mdw workgroup file, and typed dataset table adapters over
' DataConnection. AddClose and DeleteUnitStuff work through DAO, and GUIDs go into their SQL and
' fields as "{guid {...}}" text, with stored IDs turned to text by cstr for comparison.
' CreateLBPayment builds a receipt and its items in a fresh dataset, saves them through the
' adapters, and can then hand the new receipt ID to PostSavedReceipt, which reads it back through
' DAO.
Imports DAO
Imports Microsoft.Office.Interop
Imports System.Windows.Forms


Partial Module modTenLedger

    ''' <summary>
    ''' Adds two rows to Tenalts, each carrying the tenant's ID, group, property and unit; the first
    ''' is flagged Alternate and the second Employment. The rows exist only in the binding source,
    ''' so the caller must end the edit and save them.
    ''' </summary>
    Public Sub AddAlternates(ByVal tenantrow As DataRowView, ByRef Tenalts As BindingSource, ByRef ds As DataSet)

        With Tenalts
            ' AddNew followed by IndexOf moves Position to the new row, so each .Current below
            ' writes to that row rather than to whichever row was selected before.
            .Position = .IndexOf(.AddNew())
            .Current("ID") = System.Guid.NewGuid
            .Current("Tenant_ID") = tenantrow("ID")
            .Current("Group_ID") = tenantrow("Group_ID")
            .Current("Property_ID") = tenantrow("Property_ID")
            .Current("Unit_ID") = tenantrow("Unit_ID")
            .Current("Alternate") = True
            ' Converting the short date string back with CDate drops the time, so Date_Update
            ' holds today at midnight.
            .Current("Date_Update") = CDate(Now.ToShortDateString)
            .Current("Updated_by") = gUser.Name

            ' The second row repeats the same steps and gets its own new GUID.
            .Position = .IndexOf(.AddNew())
            .Current("ID") = System.Guid.NewGuid
            .Current("Tenant_ID") = tenantrow("ID")
            .Current("Group_ID") = tenantrow("Group_ID")
            .Current("Property_ID") = tenantrow("Property_ID")
            .Current("Unit_ID") = tenantrow("Unit_ID")
            .Current("Employment") = True
            .Current("Date_Update") = CDate(Now.ToShortDateString)
            .Current("Updated_by") = gUser.Name
        End With

    End Sub

    ''' <summary>
    ''' Opens its own DAO engine and database, appends one Closes row holding the four IDs, and
    ''' closes everything before returning.
    ''' </summary>
    Public Sub AddClose(ByVal groupID As Guid, ByVal PropertyID As Guid, ByVal unitid As Guid, ByVal TenantID As Guid)

        Dim db As DAO.Database
        Dim dbe As New DAO.DBEngine
        ' The workgroup file is set before OpenDatabase so that it applies to this engine's
        ' session.
        dbe.SystemDB = "System.mdw"
        db = dbe.OpenDatabase(gBRIDEVIKDatabase)
        Dim rs As DAO.Recordset = db.OpenRecordset("Closes")

        rs.AddNew()
        rs.Fields("Group_ID").Value = "{guid {" & groupID.ToString & "}}"
        rs.Fields("Property_ID").Value = "{guid {" & PropertyID.ToString & "}}"
        rs.Fields("Unit_ID").Value = "{guid {" & unitid.ToString & "}}"
        rs.Fields("Tenant_ID").Value = "{guid {" & TenantID.ToString & "}}"
        ' Update commits the AddNew. Closing the recordset without it would discard the row.
        rs.Update()

        rs.Close()
        db.Close()
        rs = Nothing
        db = Nothing
        dbe = Nothing

    End Sub

    ''' <summary>
    ''' Each tenant on the unit is deleted through DeleteTenant, and then the unit's attachments and
    ''' user fields are deleted. A failed tenant delete only shows a message and the loop goes on.
    ''' Any exception reaches the caller once the database is closed.
    ''' </summary>
    Public Sub DeleteUnitStuff(ByVal UnitID As Guid)

        Dim db As DAO.Database
        Dim dbe As New DAO.DBEngine
        dbe.SystemDB = "System.mdw"
        Dim sql As String
        Dim rs As DAO.Recordset
        Dim ex As Exception

        Try
            db = dbe.OpenDatabase(gBRIDEVIKDatabase)
            ' cstr turns the stored Unit_ID into text so it can be compared with the "{guid
            ' {...}}" literal built from UnitID.
            sql = "Select * from Tenant where cstr(Unit_ID) ={guid {" & UnitID.ToString & "}}"
            rs = db.OpenRecordset(sql)
            ' When the unit has no tenants the loop is skipped, and attachments and user fields
            ' are still deleted.
            If rs.RecordCount > 0 Then
                Do While Not rs.EOF
                    ' The ID field's text is "{guid {" followed by the 36-character GUID, so
                    ' Substring(7, 36) takes just the GUID text. For example, "{guid {X}}" with X
                    ' 36 characters long gives X.
                    If Not DeleteTenant(New Guid(rs.Fields("ID").Value.ToString.Substring(7, 36))) Then MsgBox("Delete tenant failed", MsgBoxStyle.OkOnly)
                    rs.MoveNext()
                Loop
            End If
            rs.Close()
            rs = Nothing

            ' Attachments and user fields are matched by Unit_ID in the same way as the tenant
            ' query and are deleted only after the tenant loop ends.
            sql = "Delete * from Attachments where cstr(Unit_ID) ={guid {" & UnitID.ToString & "}}"
            db.Execute(sql)
            sql = "Delete * from UserFields where cstr(Unit_ID) ={guid {" & UnitID.ToString & "}}"
            db.Execute(sql)
            db.Close()
            db = Nothing
        Catch ex
            Throw
        Finally
            ' After a normal run rs and db are already Nothing, so these closes run only when an
            ' exception left them open.
            If rs IsNot Nothing Then rs.Close()
            If db IsNot Nothing Then db.Close()
        End Try

        rs = Nothing
        db = Nothing
        dbe = Nothing

    End Sub

    ''' <summary>
    ''' Posts a saved receipt as the receipts screen does: PostReceipts reads it through DAO by its ID, and
    ''' its post date and status are written only when the posting succeeds.
    ''' </summary>
    Friend Sub PostSavedReceipt(ByVal receiptID As Guid, ByVal postDate As Date)
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Dim rs As DAO.Recordset = OpenQuery(db, "Select * from Receipts where ID = [p0]", receiptID.ToString)
        If rs.RecordCount = 1 AndAlso PostReceipts(rs, postDate) Then
            rs.Edit()
            ' .Date drops the time part, so only the day is stored as the post date.
            rs.Fields("Postdate").Value = postDate.Date
            rs.Fields("PostStatus").Value = PostStatus.Posted
            rs.Update()
        End If
        rs.Close()
        db.Close()
    End Sub

    ''' <summary>
    ''' Applies Amount to the tenant's open charges, oldest first, and puts anything left over into
    ''' a prepaid rent item. For example, with 150 against charges of 100 (30 applied) and 200, the
    ''' items get 70 and 80, nothing is left, and CAM_ITems becomes 2.
    ''' </summary>
    Public Sub CreateLBPayment(ByVal TenantID As Guid, ByVal Description As String, ByVal CheckNbr As String, ByVal Amount As Decimal, ByVal Postdate As DateTime, ByVal Post As Boolean)

        Dim ds As New _2008dataDataSet
        Dim charges As Integer
        Dim amt, amtpaid As Decimal
        Dim groupid As Guid
        Dim recid As Guid
        Dim row As DataRowView
        Dim receipt As New BindingSource
        Dim receiptdetail As New BindingSource
        Dim tc As New BindingSource
        Dim ten As New BindingSource

        Dim ReceiptAdapter As New _2008dataDataSetTableAdapters.ReceiptsTableAdapter
        Dim ReceiptItemAdapter As New _2008dataDataSetTableAdapters.ReceiptItemsTableAdapter
        Dim tcAdapter As New _2008dataDataSetTableAdapters.TChargeTableAdapter
        Dim tennants As New _2008dataDataSetTableAdapters.TenantTableAdapter

        ' Constraint checks are off, so new rows can be added to the filled tables without the
        ' dataset enforcing its constraints.
        ds.EnforceConstraints = False
        receipt.DataSource = ds
        receiptdetail.DataSource = ds
        tc.DataSource = ds
        ten.DataSource = ds

        receipt.DataMember = "Receipts"
        receiptdetail.DataMember = "Receiptitems"
        tc.DataMember = "TCharge"
        ten.DataMember = "tenant"

        ReceiptAdapter.Connection.ConnectionString = DataConnection
        ReceiptItemAdapter.Connection.ConnectionString = DataConnection
        tcAdapter.Connection.ConnectionString = DataConnection
        tennants.Connection.ConnectionString = DataConnection

        ' The tenant must exist. If no Tenant row matches, ten.Current has no row and reading
        ' Group_ID below fails.
        ten.Filter = "ID ='" & TenantID.ToString & "'"

        ' Only charges of type 3 or 5 through 10 with PostStatus 1 are treated as open and
        ' payable.
        tc.Filter = "Tenant_ID = '" & TenantID.ToString & "' and (Type =3 or( type >4 and type <11)) and PostStatus=1"


        ' Sorting by charge date makes the payment settle the earliest charges first.
        tc.Sort = "Chg_Date ASC"


        ' Each Fill loads its whole table, and the binding sources' filters and sort then narrow
        ' the view to this tenant.
        ReceiptAdapter.Fill(ds.Receipts)
        ReceiptItemAdapter.Fill(ds.ReceiptItems)
        tcAdapter.Fill(ds.TCharge)
        tennants.Fill(ds.Tenant)

        recid = System.Guid.NewGuid
        groupid = CType(ten.Current("Group_ID"), Guid)

        With receipt

            .Position = .IndexOf(.AddNew())
            .Current("ID") = recid
            .Current("Group_ID") = groupid
            .Current("Property_ID") = ten.Current("Property_ID")
            .Current("Unit_ID") = ten.Current("Unit_ID")
            .Current("Tenant_ID") = ten.Current("ID")
            .Current("UNit_nbr") = ten.Current("UNit_nbr")
            .Current("Property_Name") = FindPropertyname(ten.Current("Property_ID").ToString)
            .Current("Tenant_Name") = ten.Current("DisplayName")
            .Current("Check_Nbr") = CheckNbr
            .Current("Check_Amt") = Amount
            .Current("Description") = Description
            .Current("Entry_Date") = gPostingDate
            ' The receipt is saved unposted; PostSavedReceipt changes this only when posting
            ' succeeds.
            .Current("PostStatus") = 0
            .Current("Type") = 2
            .Current("PmtType") = 4
            .Current("Cash_Account") = GetDefaultAccount(groupid, AcctType.Cash)
            .Current("Date_Update") = Now
            .Current("Updated_By") = gUser.Name

        End With
        charges = 0
        amtpaid = Amount

        For Each row In tc
            ' Once the payment is used up, the remaining charges are still visited but get no
            ' item.
            If amtpaid > 0 Then
                ' Fully paid charges are skipped and do not count in CAM_ITems.
                If row("AmtApplied") < row("Charge") Then
                    charges += 1
                    ' The item amount is the smaller of the unspent payment and the charge's
                    ' unpaid balance.
                    amt = Min(amtpaid, (row("Charge") - row("AmtApplied")))
                    With receiptdetail
                        .Position = .IndexOf(.AddNew())

                        .Current("Receipt_Id") = recid
                        .Current("CAM_Id") = row("ID")
                        .Current("Check_nbr") = CheckNbr
                        .Current("Cam_Description") = row("Description")
                        .Current("CAM_Account") = row("Account")
                        .Current("CAM_Amount") = amt
                        ' Typed as the receipt window types a line paying a charge (posting reads the type).
                        .Current("Type") = ChargeType.Payment
                        .Current("Date_Update") = Now
                        .Current("Updated_By") = gUser.Name


                        ' The charge type sets which single category flag the item carries; other
                        ' types set none.
                        If row("Type") = 3 Then
                            .Current("OneTime") = True
                        ElseIf row("Type") = 9 Then
                            .Current("Rent") = True
                        ElseIf row("Type") = 8 Then
                            .Current("CAM") = True
                        ElseIf row("Type") = 10 Then
                            .Current("Late") = True
                        End If

                        .EndEdit()
                        amtpaid -= amt

                    End With
                End If
            End If
        Next
        ' The remainder becomes a prepaid Rent item with an empty CAM_Id, as the receipt window writes one.
        If amtpaid > 0 Then
            charges += 1
            With receiptdetail
                .Position = .IndexOf(.AddNew())

                .Current("Receipt_Id") = recid
                .Current("CAM_Id") = Guid.Empty
                .Current("Type") = ChargeType.Prepaid
                .Current("Check_nbr") = CheckNbr
                .Current("Cam_Description") = "Prepaid Rent"
                .Current("CAM_Account") = GetDefaultAccount(groupid, AcctType.Rent)
                .Current("CAM_Amount") = amtpaid
                .Current("Date_Update") = Now
                .Current("Updated_By") = gUser.Name
                .Current("Rent") = True


                .EndEdit()

            End With

        End If

        ' The count includes the prepaid item when one was added.
        receipt.Current("CAM_ITems") = charges

        receipt.EndEdit()

        ReceiptItemAdapter.Update(ds.ReceiptItems)
        ReceiptAdapter.Update(ds.Receipts)

        ' Posting comes only after both adapter updates, because PostSavedReceipt reads the
        ' receipt back from the database by its ID.
        If Post Then PostSavedReceipt(recid, Postdate)

        tennants.Dispose()
        ten.Dispose()
        ReceiptAdapter.Dispose()
        ReceiptItemAdapter.Dispose()
        tcAdapter.Dispose()
        tc.Dispose()
        receipt.Dispose()
        receiptdetail.Dispose()
        ds.Dispose()
    End Sub

End Module
