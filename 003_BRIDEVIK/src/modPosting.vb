' Posts double-entry accounting rows into the DAO "Trans" table of gBRIDEVIKDatabase for checks
' and their reversals, tenant receipts, accrual charges, general journal entries and miscellaneous
' disbursements. Most routines open their own DBEngine against the System.mdw workgroup file, open
' Trans, and write each line by calling AddNew, letting CreatePostRecord fill the fields from a
' source recordset, then calling Update or CancelUpdate depending on its result. The current row
' of frmMain.CheckBookBindingSource supplies the checkbook's accounting method and default
' accounts, so it must point at the right checkbook before any posting call. Check posting also
' stamps linked work orders and invoices, and receipt posting hands tenant-side bookkeeping to the
' PostTenantJournal helpers.
Imports Microsoft.VisualBasic
Imports System.Data.DataRowView
Imports System.Diagnostics
Module modPosting

   Function PostMD(ByVal MiscID As System.Guid) As Boolean

      Try
      Catch ex As Exception

      End Try

   End Function
   ''' <summary>
   ''' Undoes a posted check. For each CheckItems row of the check it writes the same credit-to-cash
   ''' and debit-to-expense pair that PostPayable writes, but with negated amounts and a "-REV"
   ''' check number, so the pair offsets the original in Trans. Linked work orders and the invoice
   ''' are put back to status 0 with the check number suffixed "V". It returns True once the item
   ''' loop completes; any exception goes to HandleError and the result stays False.
   ''' </summary>
   Public Function PostPayableReversal(ByRef dr As System.Data.DataRowView, ByVal Postdate As Date) As Boolean
      Dim PayableAcct As String
      Dim DefaultCashAcct As String
      Dim defaultapacct As String
      Dim bStatus As Boolean = False
      Dim i As Integer
      Dim Amt As Double
      Dim DebitFlag As Boolean
      Dim Checkrs As DAO.Recordset
      Dim ChargeAmt As Decimal
      Dim ChargeReceipt_ID As System.Guid
      Dim ChargeRecordset As DAO.Recordset
      Dim PaidRecordset As DAO.Recordset
      Dim Accrual_method As Boolean
      Dim crs As DAO.Recordset
      Dim icount As Integer
      Dim crv As System.Data.DataRowView
      Dim VendorID As System.Guid
      Dim db As DAO.Database
      Dim varTenID As System.Guid

      DefaultCashAcct = ""
      defaultapacct = ""

      Try

         Dim wks As DAO.DBEngine
         wks = New DAO.DBEngine
         ' The workgroup file must be set before OpenDatabase, because the engine reads it when
         ' the first database is opened.
         wks.SystemDB = "System.mdw"
         db = wks.OpenDatabase(gBRIDEVIKDatabase)

         ChargeAmt = -dr.Item("Check_amt")
         ChargeReceipt_ID = dr.Item("Group_ID")
         If Not IsDBNull(dr.Item("Vendor_ID")) Then
            VendorID = dr.Item("Vendor_ID")
         Else
            VendorID = Nothing
         End If

         ' Round-trips through the short date string, so the time of day is dropped and Postdate
         ' becomes midnight of the same day, parsed back with the current culture.
         Postdate = Postdate.ToShortDateString

         ChargeRecordset = db.OpenRecordset("Trans")


         crv = frmMain.CheckBookBindingSource.Current
         icount = dr.Item("Item_Count")
         ' Get the check to adjust payable/expense for
         Checkrs = db.OpenRecordset("Select * from CheckItems where Check_ID ='" & dr.Item("Id").ToString & "'")

         While Not Checkrs.EOF

            ' When an item has no cash account, the message is shown and the value from the
            ' previous item is kept. For the first item that value is "", so CreatePostRecord
            ' writes nothing and the row is cancelled.
            If Valuecheck(Checkrs("Cash_Account").Value) = True Then
               DefaultCashAcct = Checkrs("Cash_Account").Value
            Else
               MsgBox("A Cash account wasn't provided!")
            End If

            ' AddNew must come first because CreatePostRecord only assigns fields on the pending
            ' row. Update commits it, and CancelUpdate drops it when CreatePostRecord returned
            ' False, which happens for a zero amount or an empty account.
            ChargeRecordset.AddNew()
            ' Example: an item of 250 is written as a credit of -250 to cash, which offsets the
            ' credit of 250 that PostPayable wrote.
            Amt = CDbl(-Checkrs("Amt").Value)
            If CreatePostRecord(Checkrs, ChargeRecordset, DefaultCashAcct, Amt, False, Postdate, dr.Item("Type"), dr.Item("Vendor_Name"), True) Then
               ChargeRecordset.Update()
            Else
               ChargeRecordset.CancelUpdate()
            End If


            ' The same variable now carries the item's expense account. The debit side is written
            ' only when the item has both an account and an amount.
            If Valuecheck(Checkrs("Account").Value) = True Then
               If Valuecheck(Checkrs("amt").Value) = True Then
                  DefaultCashAcct = Checkrs("Account").Value
                  Amt = CDbl(-Checkrs("amt").Value)

                  ChargeRecordset.AddNew()
                  If CreatePostRecord(Checkrs, ChargeRecordset, DefaultCashAcct, Amt, True, Postdate, dr.Item("Type"), dr.Item("Vendor_Name"), True) Then
                     ChargeRecordset.Update()
                  Else
                     ChargeRecordset.CancelUpdate()
                  End If
               End If
            Else
               MsgBox("Expense Account not defined!")
            End If

            ' The Vendor_ID test and the type test are both evaluated because And does not
            ' short-circuit. Tenant checks that have a vendor id pass each item to
            ' PostTenantJournalCheck.
            If (Not IsDBNull((dr.Item("Vendor_ID"))) And dr.Item("type") = CheckType.Tenant) Then
               PostTenantJournalCheck(dr, Checkrs, Postdate)
            End If


            ' A Null work order number is skipped. Zero or negative numbers are also skipped.
            If Not IsDBNull(Checkrs.Fields("WO_Number").Value) Then
               If Checkrs.Fields("WO_Number").Value > 0 Then
                  Dim wo As DAO.Recordset
                  wo = db.OpenRecordset("select * from Workorder where WO_Nbr =" & Checkrs.Fields("WO_Number").Value)
                  ' The work order is edited only when exactly one row matches. Otherwise the user
                  ' is told and the loop goes on.
                  If wo.RecordCount <> 1 Then
                     MsgBox("Problem with Work Order")
                  Else
                     wo.Edit()
                     wo.Fields("Status").Value = 0
                     wo.Fields("Check_nbr").Value = dr.Item("Check_nbr") & "V"
                     wo.Fields("Check_date_Paid").Value = dr.Item("Print_date")
                     ' Stores the negated item amount. Example: an item of 250 leaves Check_amt at
                     ' -250.
                     wo.Fields("Check_amt").Value = -Checkrs.Fields("Amt").Value
                     wo.Fields("Updated_by").Value = gUser.Name
                     wo.Fields("Date_Update").Value = Now()

                     wo.Update()
                  End If
                  wo.Close()
                  wo = Nothing
               End If
            End If
            ' Any error in the invoice step is caught by the empty Catch, so the loop still moves
            ' to the next item.
            Try

               ' Invoice_ID comes from the check row, not the item, so the invoice is rewritten
               ' once per item and ends up holding the last item's negated amount.
               If Not IsDBNull(dr.Item("Invoice_ID")) And dr.Item("Invoice_ID") <> System.Guid.Empty Then
                  Dim inv As DAO.Recordset
                  inv = db.OpenRecordset("select * from Invoices where ID ='" & dr.Item("Invoice_ID").ToString & "'")
                  If inv.RecordCount <> 1 Then
                     MsgBox("Problem with Invoice")
                  Else
                     inv.Edit()
                     inv.Fields("Status").Value = 0
                     inv.Fields("Check_nbr").Value = dr.Item("Check_nbr") & "V"
                     inv.Fields("PaymentDate").Value = dr.Item("Print_date")
                     inv.Fields("Check_amt").Value = -Checkrs.Fields("Amt").Value
                     inv.Fields("Updated_by").Value = gUser.Name
                     inv.Fields("Date_Update").Value = Now()
                     inv.Update()

                  End If
                  inv.Close()
                  inv = Nothing

               End If

            Catch ex As Exception
            End Try

            Checkrs.MoveNext()
         End While
         Try
            ChargeRecordset.Close()
         Catch ex As Exception
         End Try

         ' The Trans recordset is closed before the database. The CheckItems recordset is released
         ' together with the engine.
         db.Close()
         ChargeRecordset = Nothing
         wks = Nothing

         bStatus = True

      Catch ex As Exception
         HandleError(ex)
      End Try

      Return bStatus
   End Function
   ''' <summary>
   ''' Posts a check against the current checkbook. It first requires the CheckItems amounts to add
   ''' up to Check_amt, then writes a credit and a debit per item, choosing the accounts from the
   ''' accounting method and PostStatus. On the full posting path it also stamps linked work orders
   ''' and the invoice as paid. Returns True only when the item loop completes. A total mismatch, a
   ''' missing A/P default or a caught exception leaves it False.
   ''' </summary>
   Public Function PostPayable(ByRef dr As System.Data.DataRowView, ByVal Postdate As Date) As Boolean
      Dim PayableAcct As String
      Dim DefaultCashAcct As String
      Dim defaultapacct As String
      Dim bStatus As Boolean = False
      Dim i As Integer
      Dim Amt As Double
      Dim DebitFlag As Boolean
      Dim Checkrs As DAO.Recordset
      Dim ChargeAmt As Decimal
      Dim ChargeReceipt_ID As System.Guid
      Dim ChargeRecordset As DAO.Recordset
      Dim PaidRecordset As DAO.Recordset
      Dim Accrual_method As Boolean
      Dim crs As DAO.Recordset
      Dim icount As Integer
      Dim crv As System.Data.DataRowView
      Dim VendorID As System.Guid
      Dim db As DAO.Database
      Dim varTenID As System.Guid


      PayableAcct = ""

      Dim wks As DAO.DBEngine
      wks = New DAO.DBEngine
      wks.SystemDB = "System.mdw"
      ' The database is opened outside any Try, so an error here reaches the caller instead of
      ' HandleError.
      db = wks.OpenDatabase(gBRIDEVIKDatabase)


      ' A check needs a Group_ID and a non-blank vendor name before anything is posted. If either
      ' is missing, the function falls through to cleanup and returns False.
      If Not IsDBNull(dr.Item("Group_ID")) And dr.Item("Vendor_Name").ToString.Trim.Length > 0 Then
         If Not IsDBNull(dr.Item("Check_Amt")) Then
            ChargeReceipt_ID = dr.Item("Group_ID")
            ChargeAmt = dr.Item("Check_amt")
            If Not IsDBNull(dr.Item("Vendor_ID")) Then
               VendorID = dr.Item("Vendor_ID")
            End If

            ' Drops the time of day from Postdate. The repeat two lines below has no further
            ' effect.
            Postdate = Postdate.ToShortDateString
            Dim bpostType As String
            bpostType = ""
            Postdate = Postdate.ToShortDateString

            ChargeRecordset = db.OpenRecordset("Trans")
            crv = frmMain.CheckBookBindingSource.Current


            ' Accounting method 1 is accrual here. Under accrual, bpostType holds the checkbook's
            ' default A/P account, and under cash it stays "". That choice steers every branch in
            ' the item loop below.
            If crv.Item("Accounting_Method") = 1 Then
               bpostType = GetDefaultAccount(crv.Item("ID"), AcctType.Payable)
               If bpostType = "" Then
                  MsgBox("Warning! No Default has been established for Accounts Payable for this Checkbook." & vbCrLf & "Set the default and try again.", MsgBoxStyle.OkOnly, "Post Payable")
                  ' Jumps to the shared cleanup. Checkrs has not been opened yet, so closing it
                  ' there raises an error that the empty Catch absorbs.
                  GoTo ClosePayables
               End If
            End If

            icount = dr.Item("Item_Count")
            ' Get the check to adjust payable/expense for
            Checkrs = db.OpenRecordset("Select * from Checkitems where Check_ID ='" & dr.Item("Id").ToString & "'")
            Try
               Dim total As Decimal = 0

               ' MoveFirst on a check with no items raises a DAO error, which the Catch below
               ' hands to HandleError, so nothing is posted.
               Checkrs.MoveFirst()
               While Not Checkrs.EOF
                  ' Example: items of 60 and 40 on a check of 100 pass the test. Items of 60 and
                  ' 30 show the mismatch message and post nothing.
                  total += Checkrs.Fields("Amt").Value

                  Checkrs.MoveNext()
               End While
               If total <> ChargeAmt Then
                  MsgBox("Check #" & _
                         dr.Item("Check_nbr") & ": Amount doesn't match items." & vbCrLf & _
                         "Please edit and try again.")
                  bStatus = False
                  'Post items
               Else
                  Checkrs.MoveFirst()

                  While Not Checkrs.EOF
                     ' Under accrual with PostStatus 3 and a non-zero type, the credit goes to the
                     ' A/P default. In every other case it goes to the item's Cash_Account. If
                     ' that is missing, the account from the previous item, or "", is used.
                     If ((CInt(dr.Item("PostStatus")) = 3 And bpostType <> "") And dr.Item("type") <> 0) Then
                        PayableAcct = bpostType
                     Else
                        If Valuecheck(Checkrs("Cash_Account").Value) = True Then
                           PayableAcct = Checkrs("Cash_Account").Value
                        Else
                           MsgBox("A Cash account wasn't provided!")

                        End If

                     End If

                     Amt = CDbl(Checkrs("Amt").Value)
                     ChargeRecordset.AddNew()
                     ' Credit side for this item. With an empty account or a zero amount,
                     ' CreatePostRecord returns False and the pending row is cancelled.
                     If CreatePostRecord(Checkrs, ChargeRecordset, PayableAcct, Amt, False, Postdate, dr.Item("Type"), dr.Item("Vendor_Name")) Then
                        ChargeRecordset.Update()
                     Else
                        ChargeRecordset.CancelUpdate()
                     End If

                     ' The expense debit and the side updates run for accrual checks at PostStatus
                     ' 3 and for cash-method checks at PostStatus 0. Example: under accrual, an
                     ' item of 100 first posts credit A/P 100 and debit expense 100 at status 3.
                     ' At status 0 it posts credit cash 100 and debit A/P 100 through the ElseIf
                     ' branch, which clears the payable.
                     If (CInt(dr.Item("PostStatus")) = 3 And bpostType <> "") Or (CInt(dr.Item("PostStatus")) = 0 And bpostType = "") Then

                        If Valuecheck(Checkrs("Account").Value) = True Then
                           If Valuecheck(Checkrs("amt").Value) = True Then
                              PayableAcct = Checkrs("Account").Value
                              Amt = CDbl(Checkrs("amt").Value)

                              ChargeRecordset.AddNew()
                              If CreatePostRecord(Checkrs, ChargeRecordset, PayableAcct, Amt, True, Postdate, dr.Item("Type"), dr.Item("Vendor_Name")) Then
                                 ChargeRecordset.Update()
                              Else
                                 ChargeRecordset.CancelUpdate()
                              End If
                           End If
                        Else
                           MsgBox("Expense Account not defined!")
                        End If
                        ' Tenant checks that carry a vendor id also post each item to the tenant
                        ' journal.
                        If (Not IsDBNull(dr.Item("Vendor_ID")) And dr.Item("type") = CheckType.Tenant) Then
                           PostTenantJournalCheck(dr, Checkrs, Postdate)
                        End If


                        If Not IsDBNull(Checkrs.Fields("WO_Number").Value) Then
                           If Checkrs.Fields("WO_Number").Value > 0 Then
                              Dim wo As DAO.Recordset
                              ' Unlike the reversal, this stores the plain check number and the
                              ' positive item amount.
                              wo = db.OpenRecordset("Select * from Workorder where WO_Nbr =" & Checkrs.Fields("WO_Number").Value.ToString)
                              If wo.RecordCount <> 1 Then
                                 MsgBox("Problem with Work Order")
                              Else
                                 wo.Edit()
                                 wo.Fields("Status").Value = 0
                                 wo.Fields("Check_nbr").Value = dr.Item("Check_nbr")
                                 wo.Fields("Check_date_Paid").Value = dr.Item("Print_date")
                                 wo.Fields("Check_amt").Value = Checkrs.Fields("Amt").Value
                                 wo.Fields("Updated_by").Value = gUser.Name
                                 wo.Fields("Date_Update").Value = Now()

                                 wo.Update()
                              End If
                              wo.Close()
                              wo = Nothing
                           End If
                        End If
                        Try
                           ' Errors anywhere in the invoice update are absorbed by the empty
                           ' Catch, so the item loop continues.
                           If Not IsDBNull(dr.Item("Invoice_ID")) And dr.Item("Invoice_ID") <> System.Guid.Empty Then
                              Dim Amt1 As Decimal = 0
                              Dim inv As DAO.Recordset
                              Dim invi As DAO.Recordset
                              inv = db.OpenRecordset("Select * from Invoices where ID ='" & dr.Item("Invoice_ID").ToString & "'")
                              If inv.RecordCount <> 1 Then
                                 MsgBox("Problem with Invoice")
                              Else
                                 ' Matches the invoice line by the check item's Item_Number.
                                 invi = db.OpenRecordset("Select * from InvoiceItems where Invoice_ID ='" & dr.Item("Invoice_ID").ToString & "'" & " and Item_Number = " & Checkrs.Fields("ITem_Number").Value)

                                 If invi.RecordCount = 1 Then
                                    ' The check line adds to what the item had been paid (Null as 0),
                                    ' capped at the item's amount. Example: 60 paid and a check line
                                    ' of 50 against an item of 100 records 100.
                                    Amt1 = Min(Checkrs.Fields("Amt").Value + If(IsDBNull(invi.Fields("Amount_Paid").Value), 0, invi.Fields("Amount_Paid").Value), invi.Fields("Amt").Value)
                                    invi.Edit()
                                    invi.Fields("Amount_Paid").Value = Amt1
                                    invi.Update()
                                 End If
                                 invi.Close()


                                 ' The invoice header is marked Paid and stamped with this item's
                                 ' amount even when no single invoice line matched.
                                 inv.Edit()
                                 inv.Fields("Status").Value = InvoiceStatus.Paid
                                 inv.Fields("Check_nbr").Value = dr.Item("Check_nbr")
                                 inv.Fields("PaymentDate").Value = dr.Item("Print_date")
                                 inv.Fields("Check_amt").Value = Checkrs.Fields("Amt").Value
                                 inv.Fields("Updated_by").Value = gUser.Name
                                 inv.Fields("Date_Update").Value = Now()
                                 inv.Update()
                              End If
                              Try
                                 inv.Close()
                              Catch ex As Exception
                              End Try


                              inv = Nothing
                              invi = Nothing
                           End If
                        Catch ex As Exception
                        End Try
                     ElseIf bpostType <> "" And dr.Item("PostStatus") = 0 Then
                        ' Accrual check at PostStatus 0: debits the A/P default with the same
                        ' amount just credited to cash, so the pair clears the payable.
                        ChargeRecordset.AddNew()
                        If CreatePostRecord(Checkrs, ChargeRecordset, bpostType, Amt, True, Postdate, dr.Item("Type"), dr.Item("Vendor_Name")) Then
                           ChargeRecordset.Update()
                        Else
                           ChargeRecordset.CancelUpdate()
                        End If
                     End If
                     Checkrs.MoveNext()
                  End While

                  bStatus = True

               End If
            Catch ex As Exception
               HandleError(ex)
            End Try


         End If
      End If

' Shared cleanup for both the normal path and the early jump. Each Close is wrapped so that a
' recordset that was never opened does not stop the rest of the cleanup.
ClosePayables:
      Try
         Checkrs.Close()
      Catch ex As Exception
      End Try

      Try
         ChargeRecordset.Close()
      Catch ex As Exception
      End Try
      db.Close()
      ChargeRecordset = Nothing

      db = Nothing
      wks = Nothing

      Return bStatus
   End Function

   ''' <summary>
   ''' Adds one general journal line to Trans through the typed dataset and table adapter instead of
   ''' DAO. The entry number comes from the checkbook's Next_Journal_Nbr when the row recurs, and
   ''' from the row's own Entry_Nbr otherwise. After saving, a non-recurring entry can advance the
   ''' checkbook counter. Returns False and shows a message on any error.
   ''' </summary>
   Public Function PostJournal(ByRef inRow As System.Data.DataRowView, ByVal Postdate As Date, ByVal ds As _2008dataDataSet) As Boolean
      Dim BS As BindingSource = New BindingSource
      Dim NewPostNbr As Integer
      Dim TA As New _2008dataDataSetTableAdapters.TransTableAdapter
      Dim bStatus As Boolean = False
      Postdate = Postdate.ToShortDateString
      BS.DataMember = "Trans"
      BS.DataSource = ds
      TA.Connection.ConnectionString = DataConnection
      ' Fills the whole Trans table into the dataset so the binding source has the table to add
      ' to. The later Update then sends only the added row.
      TA.Fill(ds.Trans)


      Postdate = Postdate.ToShortDateString
      Try
         ' The row AddNew hands back is the new one, and it is committed itself: Mono's
         ' BindingSource, bound to no control, leaves Current on the table's first row.
         Dim NewRow As DataRowView = BS.AddNew()
         With NewRow
            .Item("ID") = Guid.NewGuid
            .Item("Account") = inRow.Item("Account")
            Dim journaltype As Boolean
            journaltype = inRow.Item("recur")
            ' For a recurring entry the number is the checkbook's next journal number, and the
            ' counter is not advanced afterwards.
            If journaltype = True Then
               NewPostNbr = frmMain.CheckBookBindingSource.Current.Item("Next_Journal_Nbr")
            Else
               NewPostNbr = inRow.Item("Entry_Nbr")
            End If
            .Item("Check_nbr") = NewPostNbr.ToString
            ' A Null Debit or Credit is stored as 0, so each journal row carries numbers on both
            ' sides.
            If Not IsDBNull(inRow.Item("Debit")) Then
               .Item("Debit") = inRow.Item("Debit")
            Else
               .Item("Debit") = 0
            End If
            If Not IsDBNull(inRow.Item("Credit")) Then
               .Item("Credit") = inRow.Item("Credit")
            Else
               .Item("Credit") = 0

            End If
            .Item("Total_Amt") = 0
            .Item("Trans_Date") = Postdate
            .Item("Group_ID") = inRow.Item("Group_ID")
            .Item("Property_ID") = inRow.Item("Property_ID")
            .Item("Description") = inRow.Item("Description")
            .Item("From_To") = "General Journal"
            .Item("Source_CD") = "JE"
            ' The update date is stored as date-only text converted back, so it has no time part.
            .Item("Date_Update") = CDate(Now()).ToShortDateString
            .Item("Updated_By") = gUser.Name

         End With
         NewRow.EndEdit()
         TA.Update(ds.Trans)
         BS.Dispose()
         TA.Dispose()
         ' Moves the checkbook counter past a manually numbered entry. Example: Entry_Nbr 57 with
         ' Next_Journal_Nbr 55 sets the counter to 58. An Entry_Nbr of 55 or lower leaves it
         ' unchanged.
         If Not inRow.Item("recur") And NewPostNbr > frmMain.CheckBookBindingSource.Current.Item("Next_Journal_Nbr") Then
            frmMain.CheckBookBindingSource.Current.Item("Next_Journal_Nbr") = NewPostNbr + 1
            frmMain.CheckBookBindingSource.EndEdit()
            frmMain.CheckBookTableAdapter.Update(frmMain._2008dataDataSet.CheckBook)
         End If

         bStatus = True
      Catch ex As Exception
         HandleError(ex)
         MsgBox("Error creating posting record")
         bStatus = False
      End Try

      Return bStatus
   End Function
   ''' <summary>
   ''' Fills the fields of the row the caller has just started with OutRow.AddNew, copying check
   ''' number, group, property and unit from inRow and adding account, amount and side. The caller
   ''' must Update or CancelUpdate afterwards. A zero amount or an empty account jumps straight to
   ''' Done and returns False with no fields set. From_To, Description, Total_Amt and Source_CD
   ''' depend on whether inRow is a check-item recordset or a receipt. Any other error is reported
   ''' and returns False.
   ''' </summary>
   Public Function CreatePostRecord(ByRef inRow As DAO.Recordset, ByRef OutRow As DAO.Recordset, ByVal Account As String, _
                        ByVal AMount As Double, ByVal bDebit As Boolean, _
                        ByVal Postdate As Date, Optional ByVal SubType As Integer = -1, Optional ByVal VendorName As String = "", Optional ByVal Void As Boolean = False) As Boolean

      Dim bStatus As Boolean = False
      Try
         Postdate = Postdate.ToShortDateString
         If AMount = 0.0# Or Account = "" Then GoTo Done


         ' The id is written as "{guid {...}}" text, which is the form used here to assign GUID
         ' fields through DAO.
         OutRow.Fields("ID").Value = "{guid {" & Guid.NewGuid.ToString & "}}"
         If Not IsDBNull(inRow.Fields("Check_nbr").Value) Then
            If Void Then
               ' Reversals keep the original number with "-REV" appended, for example "1042-REV".
               OutRow.Fields("Check_Nbr").Value = inRow.Fields("Check_nbr").Value.ToString & "-REV"
            Else
               OutRow.Fields("Check_Nbr").Value = inRow.Fields("Check_nbr").Value.ToString
            End If

         End If

         OutRow.Fields("Account").Value = Account
         If bDebit Then
            OutRow.Fields("Debit").Value = AMount
            ' This zero and the unset Total_Amt on the credit side are both replaced further down,
            ' where Total_Amt becomes the amount or the source's Check_Amt.
            OutRow.Fields("Total_Amt").Value = 0
            OutRow.Fields("Credit").Value = 0
         Else
            OutRow.Fields("Credit").Value = AMount
            OutRow.Fields("Debit").Value = 0
         End If
         OutRow.Fields("Trans_Date").Value = Postdate
         OutRow.Fields("Group_ID").Value = inRow.Fields("Group_ID").Value
         OutRow.Fields("Property_ID").Value = inRow.Fields("Property_ID").Value
         If Not IsDBNull(inRow.Fields("Unit_ID").Value) Then
            OutRow.Fields("Unit_ID").Value = inRow.Fields("Unit_ID").Value
         End If
         Dim FromTo As String = ""
         Dim Description As String
         ' A DAO recordset's Name holds the table name or SQL it was opened from, so the "Select *
         ' from CheckItems ..." queries of both check routines take this branch.
         If inRow.Name.ToUpper.Contains("CHECKITEMS") Then
            If VendorName.Trim.Length > 0 Then
               FromTo = VendorName
               Description = FromTo
            Else
               FromTo = "Check"
               Description = FromTo
            End If
         Else
            If Not IsDBNull(inRow.Fields("Description").Value) Then
               Description = "Receipt: " & inRow.Fields("Description").Value
            Else
               Description = "Receipt: " & Postdate.ToShortDateString
            End If
            ' Receipt sources must have a Tenant_Name field. Without one, this line raises an
            ' error, which goes to the outer Catch.
            FromTo = inRow.Fields("Tenant_Name").Value
         End If

         ' The source's own Description wins when present. The vendor, "Check" or "Receipt: ..."
         ' text is only a fallback.
         If Not IsDBNull(inRow.Fields("Description").Value) Then
            OutRow.Fields("Description").Value = inRow.Fields("Description").Value
         Else
            OutRow.Fields("Description").Value = Description
         End If
         OutRow.Fields("From_To").Value = FromTo

         OutRow.Fields("Date_Update").Value = CDate(Now()).ToShortDateString
         OutRow.Fields("Updated_By").Value = gUser.Name

         Dim stype As String = "??"
         ' First pass: Total_Amt becomes the posted amount and Type picks a code. Example: Type 5
         ' gives "AB" and Type 7 gives "AR". A failure here leaves stype at "??".
         Try
            OutRow.Fields("Total_Amt").Value = AMount
            Select Case inRow.Fields("Type").Value
               Case 1, 2, 3
                  stype = "AR"
               Case 5
                  stype = "AB"
               Case 3, 7, 8, 9
                  stype = "AR"
            End Select
         Catch ex As Exception
            'Do nothing
         End Try
         ' Second pass: where the source has Check_Amt, Total_Amt becomes that and Types 0–3 are
         ' recoded. For example, Type 1 becomes "CR" and Type 3 becomes "CM". Types not listed
         ' keep the first pass code. If reading either field fails, the Catch sets "CD".
         Try
            OutRow.Fields("Total_Amt").Value = inRow.Fields("Check_Amt").Value
            Select Case inRow.Fields("Type").Value
               Case 0
                  stype = "MR"
               Case 1
                  stype = "CR"
               Case 2
                  stype = "CR"
               Case 3
                  stype = "CM"

            End Select
         Catch ex As Exception
            Try
               If SubType > -1 Then
                  stype = "CD"
               Else
                  stype = "CD"
               End If
            Catch ex1 As Exception
            End Try
         End Try
         OutRow.Fields("Source_CD").Value = stype

         bStatus = True
      Catch ex As Exception
         HandleError(ex)
         MsgBox("Error creating posting record")
         bStatus = False
      End Try
Done:
      Return bStatus

   End Function
   ''' <summary>
   ''' Posts one tenant receipt from drs. Each component (other amount, sales tax, deposits and, for
   ''' types 1 and 2, CAM items) is credited to its account, or to A/R under accrual. Each
   ''' component's tenant journal credit is added into totOtherdep. Once PostTenantJournalPayment
   ''' accepts the payment, cash is debited, with the cleaning and security deposits going to
   ''' Dep_Cash_Account when it differs from Cash_Account. A missing account sets OtherTaxError,
   ''' which skips all later steps, but the result is still True unless an exception occurs.
   ''' </summary>
   Public Function PostReceipts(ByRef drs As DAO.Recordset, ByVal PostDate As Date) As Boolean

      Dim bStatus As Boolean = False
      Dim amt As Double
      Dim otherftersecuritydep As Decimal = 0

      Dim debit As Boolean
      Dim nonSecureOtherAcct As String
      Dim defaulttacct As String = ""
      Dim secureAcct As String


      Dim defaultapacct As String
      Dim totOtherdep As Decimal = 0
      Dim accrual As Boolean = False
      Dim OtherTaxError As Boolean = False
      Dim DefaultCashAcct As String
      Dim OtherCashAcct As String
      Dim CheckBkRecord As System.Data.DataRowView
      Dim db As DAO.Database
      Dim wks As DAO.DBEngine
      Dim rs As DAO.Recordset


      ' Reads the account settings from whichever checkbook is current on the main form, not from
      ' the receipt.
      CheckBkRecord = frmMain.CheckBookBindingSource.Current

      PostDate = PostDate.ToShortDateString
      wks = New DAO.DBEngine
      wks.SystemDB = "System.mdw"
      db = wks.OpenDatabase(gBRIDEVIKDatabase)

      Dim chargeRS As DAO.Recordset
      ' Opened before the Try, so failure to open the database or Trans reaches the caller.
      chargeRS = db.OpenRecordset("Trans")
      Try

         If modGeneral.Valuecheck(drs.Fields("Cash_Account").Value) Then
            DefaultCashAcct = drs.Fields("Cash_Account").Value
            OtherCashAcct = DefaultCashAcct
         Else
            MsgBox("Default Cash account not defined")
            OtherTaxError = True
         End If
         ' OtherCashAcct starts equal to the main cash account and only changes when a separate
         ' deposit cash account is set.
         If modGeneral.Valuecheck(drs.Fields("Dep_Cash_Account").Value) And Not OtherTaxError Then
            OtherCashAcct = drs.Fields("Dep_Cash_Account").Value
         End If
         ' Any method above 0 counts as accrual here. In that case every credit below is
         ' redirected to the checkbook's A/R account.
         If CheckBkRecord.Item("Accounting_Method") > 0 Then
            accrual = True

            If modGeneral.Valuecheck(CheckBkRecord.Item("Acct_Receivable")) Then

               defaulttacct = CheckBkRecord.Item("Acct_Receivable")
               accrual = True
            Else
               MsgBox("Default A/R account not defined")
               OtherTaxError = True
            End If

         End If

         ' Check for Other amount

         If Valuecheck(drs.Fields("Other_Amt").Value) Then

            nonSecureOtherAcct = drs.Fields("Other_Account").Value

            If accrual Then
               nonSecureOtherAcct = defaulttacct
            End If

            amt = drs.Fields("Other_Amt").Value

            chargeRS.AddNew()
            Call CreatePostRecord(drs, chargeRS, nonSecureOtherAcct, amt, False, PostDate)
            ' The tenant journal helper is called after the fields are set but before Update, and
            ' its return value is added into totOtherdep.
            totOtherdep += PostTenantJournalCredit(chargeRS, drs)
            chargeRS.Update()

         End If

         ' Process Sales Tax

         If Valuecheck(drs.Fields("Tax_Amt").Value) And Not OtherTaxError Then
            If Valuecheck(CheckBkRecord.Item("Acct_SalesTax")) Then
               nonSecureOtherAcct = CheckBkRecord.Item("Acct_SalesTax")
               amt = drs.Fields("Tax_Amt").Value
               If accrual Then
                  nonSecureOtherAcct = defaulttacct
               End If
               If amt <> 0 Then
                  chargeRS.AddNew()
                  Call CreatePostRecord(drs, chargeRS, nonSecureOtherAcct, amt, False, PostDate)
                  totOtherdep += PostTenantJournalCredit(chargeRS, drs)
                  chargeRS.Update()
               End If
            Else
               MsgBox("Sales Tax Account not defined!")
               OtherTaxError = True
            End If
         End If


         'Process Last month's deposit

         If Valuecheck(drs.Fields("Last_Mo_Deposit").Value) And Not OtherTaxError Then
            If Valuecheck(CheckBkRecord.Item("Acct_Last_Mo_Deposit")) Then
               nonSecureOtherAcct = CheckBkRecord.Item("Acct_Last_Mo_Deposit")
               amt = drs.Fields("Last_Mo_Deposit").Value
               If accrual Then
                  nonSecureOtherAcct = defaulttacct
               End If
               If amt <> 0 Then
                  chargeRS.AddNew()
                  Call CreatePostRecord(drs, chargeRS, nonSecureOtherAcct, amt, False, PostDate)

                  totOtherdep += PostTenantJournalCredit(chargeRS, drs, , ChargeType.LastMonthDeposit, PostDate)
                  chargeRS.Update()
               End If
            Else
               MsgBox("Last Month's Deposit Account not defined!")
               OtherTaxError = True
            End If
         End If
         If Valuecheck(drs.Fields("Cleaning_Deposit").Value) And Not OtherTaxError Then
            If Valuecheck(CheckBkRecord.Item("Acct_Pet_Cln_Deposit")) Then
               nonSecureOtherAcct = CheckBkRecord.Item("Acct_Pet_Cln_Deposit")
               amt = drs.Fields("Cleaning_Deposit").Value
               If accrual Then
                  nonSecureOtherAcct = defaulttacct
               End If
               If amt <> 0 Then
                  chargeRS.AddNew()
                  ' Deposits destined for a different cash account are tallied so that the final
                  ' cash debit can be split between the two accounts.
                  If OtherCashAcct <> DefaultCashAcct Then
                     otherftersecuritydep += amt
                  End If

                  Call CreatePostRecord(drs, chargeRS, nonSecureOtherAcct, amt, False, PostDate)
                  totOtherdep += PostTenantJournalCredit(chargeRS, drs, , ChargeType.CleaningDeposit, PostDate)
                  chargeRS.Update()
               End If
            Else
               MsgBox("Pet/Cleaning Deposit Account not defined!")
               OtherTaxError = True
            End If
         End If

         If Valuecheck(drs.Fields("Security_Deposit").Value) And Not OtherTaxError Then
            If Valuecheck(CheckBkRecord.Item("Acct_Security_Deposit")) Then
               nonSecureOtherAcct = CheckBkRecord.Item("Acct_Security_Deposit")
               amt = drs.Fields("Security_Deposit").Value

               If accrual Then
                  nonSecureOtherAcct = defaulttacct
               End If

               If amt <> 0 Then
                  chargeRS.AddNew()

                  If OtherCashAcct <> DefaultCashAcct Then
                     otherftersecuritydep += amt
                  End If

                  Call CreatePostRecord(drs, chargeRS, nonSecureOtherAcct, amt, False, PostDate)
                  totOtherdep += PostTenantJournalCredit(chargeRS, drs, , ChargeType.SecurityDeposit, PostDate)
                  chargeRS.Update()
               End If
            Else

               MsgBox("Security Deposit Account not defined!")
               OtherTaxError = True
            End If
         End If

         ' Only receipt types 1 and 2 carry CAM lines. Each non-zero CAM_Amount is credited to its
         ' CAM_Account, or to A/R under accrual.
         If Not OtherTaxError And (drs.Fields("type").Value = 1 Or drs.Fields("Type").Value = 2) Then
            rs = db.OpenRecordset("Select * from ReceiptITems where  Receipt_ID = " & drs.Fields("Id").Value.ToString)
            If rs.RecordCount > 0 Then
               While Not rs.EOF
                  nonSecureOtherAcct = rs.Fields("CAM_Account").Value
                  amt = rs.Fields("CAM_Amount").Value
                  If accrual Then
                     nonSecureOtherAcct = defaulttacct
                  End If
                  If amt <> 0 Then
                     chargeRS.AddNew()
                     Call CreatePostRecord(drs, chargeRS, nonSecureOtherAcct, amt, False, PostDate)
                     totOtherdep += PostTenantJournalCredit(chargeRS, drs, rs)
                     chargeRS.Update()
                  End If
                  rs.MoveNext()
               End While
            End If
            rs.Close()

         End If
         If Not OtherTaxError Then
            ' Lines of Type -1 are handed to PostTenantJournalPayment with the running credit
            ' total. Nothing is debited to cash unless that call returns True.
            rs = db.OpenRecordset("Select * from receiptitems where Receipt_ID =" & drs.Fields("Id").Value.ToString & " and Type = -1")

            If PostTenantJournalPayment(drs, rs, PostDate, totOtherdep) Then
               amt = drs.Fields("Check_Amt").Value
               Dim othersecuritydep As Decimal
               ' Example: a receipt of 1000 with a 200 security deposit and a separate deposit
               ' cash account debits that account 200 and the main cash account 800. When both
               ' accounts are the same, the whole 1000 goes to main cash.
               If OtherCashAcct <> DefaultCashAcct And otherftersecuritydep > 0 Then

                  chargeRS.AddNew()
                  CreatePostRecord(drs, chargeRS, OtherCashAcct, otherftersecuritydep, True, PostDate)
                  chargeRS.Update()

                  amt = amt - otherftersecuritydep
               End If
               If modGeneral.Valuecheck(drs.Fields("Cash_Account").Value) Then


                  ' Recomputed from Check_Amt so that the value is the same whether or not the
                  ' deposit debit above ran.
                  amt = drs.Fields("Check_Amt").Value - otherftersecuritydep

                  If amt <> 0 Then
                     chargeRS.AddNew()
                     Call CreatePostRecord(drs, chargeRS, DefaultCashAcct, amt, True, PostDate)
                     chargeRS.Update()
                  End If

               Else
                  MsgBox("A Cash account wasn't selected!")

               End If

               ' Tenant receipts with no Type -1 lines also refresh the tenant's ledger balance
               ' and post any pending GJ credits.
               If (drs.Fields("Type").Value = 2 Or drs.Fields("Type").Value = 1) And rs.RecordCount = 0 Then
                  If Not IsDBNull(drs.Fields("Tenant_ID").Value) Then
                     Dim varTenID As System.Guid
                     ' Tenant_ID reads back as text of the form "{guid
                     ' {xxxxxxxx-xxxx-xxxx-xxxx-xxxxxxxxxxxx}}". Skipping the seven-character
                     ' prefix and taking 36 characters leaves the bare GUID.
                     varTenID = New System.Guid(drs.Fields("Tenant_ID").Value.ToString.Substring(7, 36))
                     UpdateTenantLedgerBalance(varTenID, True)
                     PostGJCredits(drs, chargeRS, PostDate)
                  End If

               End If

            End If
         End If
         bStatus = True


      Catch ex As Exception
         HandleError(ex)


      End Try
      ' rs is Nothing when the error flag skipped both queries. The resulting error is absorbed,
      ' so the Trans recordset and the database still close.
      Try

         rs.Close()
      Catch ex As Exception

      End Try
      Try
         chargeRS.Close()
      Catch ex As Exception

      End Try

      db.Close()
      rs = Nothing
      chargeRS = Nothing
      db = Nothing

      wks = Nothing
      Return bStatus
   End Function
   ''' <summary>
   ''' When the receipt's tenant has a negative Current_Balance, each unpaid TCharge of type 2 that
   ''' has a CR_Account gets a debit to CR_Account and a credit to its Account for its Payment
   ''' amount, and is then marked Paid. The rows are written into the caller's Trans recordset
   ''' OutRow, with shared fields taken from inRow. A separate database handle is used only for the
   ''' lookups.
   ''' </summary>
   Public Sub PostGJCredits(ByRef inRow As DAO.Recordset, ByRef OutRow As DAO.Recordset, ByVal Postdate As Date)
      Dim charge_rs As DAO.Recordset
      Dim acct As String
      Dim chargeamt As Decimal
      Dim db As DAO.Database
      Dim wks As New DAO.DBEngine
      wks.SystemDB = "System.mdw"
      db = wks.OpenDatabase(gBRIDEVIKDatabase)

      ' Same prefix-stripping as in PostReceipts, turning the "{guid {...}}" text into a Guid.
      Dim TenantID As New Guid(inRow.Fields("Tenant_ID").Value.ToString.Substring(7, 36))
      Dim TenRs As DAO.Recordset
      TenRs = db.OpenRecordset("Select * from Tenant where ID = '" & TenantID.ToString() & "'")

      If TenRs.RecordCount = 1 Then
         If TenRs.Fields("Current_Balance").Value < 0 Then
            charge_rs = db.OpenRecordset("Select * from TCharge where tenant_ID= '" & TenantID.ToString & "' and Type = 2 and Paid= false")
            If charge_rs.RecordCount > 0 Then
               While Not charge_rs.EOF
                  chargeamt = charge_rs.Fields("Payment").Value
                  If Not IsDBNull(charge_rs.Fields("CR_Account").Value) Then
                     ' Comparing with "" using > requires a non-empty account string. A charge
                     ' without one stays unpaid and posts nothing.
                     If charge_rs.Fields("CR_Account").Value > "" Then
                        acct = charge_rs.Fields("CR_Account").Value
                        OutRow.AddNew()
                        CreatePostRecord(inRow, OutRow, acct, chargeamt, True, Postdate)
                        OutRow.Update()
                        acct = charge_rs.Fields("Account").Value
                        OutRow.AddNew()
                        CreatePostRecord(inRow, OutRow, acct, chargeamt, False, Postdate)
                        OutRow.Update()
                        charge_rs.Edit()
                        ' Marking the charge Paid after both rows are written stops a later run
                        ' from posting the same credit again.
                        charge_rs.Fields("Paid").Value = True
                        charge_rs.Update()
                     End If
                  End If
                  charge_rs.MoveNext()

               End While
            End If

         End If
      End If
      ' charge_rs is unset when the tenant is missing or not in credit. The empty Catch absorbs
      ' the resulting close error.
      Try
         charge_rs.Close()

      Catch ex As Exception

      End Try

      Try
      Catch ex As Exception
         TenRs.Close()
      End Try
      db.Close()
      charge_rs = Nothing
      TenRs = Nothing
      db = Nothing
      wks = Nothing
   End Sub


   ''' <summary>
   ''' Under an accrual checkbook, posts one tenant charge or payment from dr as a pair of rows: one
   ''' to the A/R account of the checkbook named by dr's Group_ID, and the opposite side to dr's
   ''' Account. Example: a type 6 charge of 500 debits A/R 500 and credits the charge account 500. A
   ''' type 1 payment of 300 credits A/R 300 and debits the account 300. Returns True whenever no
   ''' exception occurs, including when the current checkbook uses the cash method and nothing is
   ''' written.
   ''' </summary>
   Public Function PostAccrualCharges(ByRef dr As DAO.Recordset, ByVal PostDate As Date) As Boolean

      Dim bStatus As Boolean
      Try
         bStatus = False
         PostDate = PostDate.ToShortDateString
         If frmMain.CheckBookBindingSource.Current.Item("Accounting_Method") > 0 Then

            Dim wks As DAO.DBEngine
            wks = New DAO.DBEngine
            wks.SystemDB = "System.mdw"


            Dim db As DAO.Database
            Dim crs As DAO.Recordset
            Dim trs As DAO.Recordset
            Dim acct As String
            Dim amt As Double
            Dim debit As Boolean = False
            Dim defaulttacct As String = ""
            bStatus = False

            db = wks.OpenDatabase(gBRIDEVIKDatabase)
            crs = db.OpenRecordset("Select * from Checkbook where ID = " & dr.Fields("Group_ID").Value.ToString)

            ' Get the check to adjust payable/expense for

            If Not IsDBNull(crs.Fields("Acct_Receivable").Value) Then
               defaulttacct = crs.Fields("Acct_Receivable").Value
               If defaulttacct > "" Then
                  trs = db.OpenRecordset("Trans")
                  ' Types 1 and 2 take Payment and credit A/R; the charge types (one-time, taxes,
                  ' other, CAM, rent and late fees) take Charge and debit A/R. Any other type
                  ' leaves amt at 0, so both CreatePostRecord calls write nothing.
                  Select Case dr.Fields("type").Value
                     Case 1, 2
                        debit = False

                        If Not IsDBNull(dr.Fields("Payment").Value) Then
                           amt = dr.Fields("Payment").Value
                        End If
                     Case 3, 6, 7, 8, 9, 10
                        debit = True
                        If Not IsDBNull(dr.Fields("Charge").Value) Then
                           amt = dr.Fields("Charge").Value
                        End If
                  End Select

                  acct = defaulttacct
                  trs.AddNew()
                  If CreatePostRecord(dr, trs, acct, amt, debit, PostDate) Then
                     trs.Update()
                  Else
                     trs.CancelUpdate()
                  End If

                  trs.AddNew()

                  acct = dr.Fields("Account").Value
                  ' The second row uses the opposite side with the same amount, so the pair
                  ' balances.
                  If CreatePostRecord(dr, trs, acct, amt, Not debit, PostDate) Then
                     trs.Update()
                  Else
                     trs.CancelUpdate()
                  End If

               End If
            End If

            Try
               crs.Close()
            Catch ex As Exception

            End Try
            Try
               trs.Close()
            Catch ex As Exception

            End Try
            Try
               db.Close()
            Catch ex As Exception

            End Try


            crs = Nothing
            trs = Nothing
            db = Nothing
            wks = Nothing
         Else
            bStatus = False

         End If
         bStatus = True
      Catch ex As Exception
         HandleError(ex)
         bStatus = False
      End Try

      Return bStatus
   End Function

   ''' <summary>
   ''' Writes a miscellaneous disbursement straight into Trans without CreatePostRecord: a debit to
   ''' the row's Account and a credit of the same Debit amount to its Cash_Account, both coded "MD"
   ''' with check number "MISC DISB". Under accrual method 1 it adds a credit and a matching debit
   ''' to the default A/P account. These net to zero there. Example: 75 gives debit expense 75 and
   ''' credit cash 75, plus A/P credit 75 and A/P debit 75 under accrual. Returns False with a
   ''' message on any error.
   ''' </summary>
   Public Function PostCashMiscD(ByRef inRow As System.Data.DataRowView, ByVal Postdate As Date) As Boolean
      Dim bStatus As Boolean = False
      Dim rs As DAO.Recordset
      Dim wks As New DAO.DBEngine
      wks.SystemDB = "System.mdw"
      Dim db As DAO.Database
      ' The database and Trans are opened before the Try, so failures there are not handled here.
      db = wks.OpenDatabase(gBRIDEVIKDatabase)
      rs = db.OpenRecordset("Trans")
      Postdate = Postdate.ToShortDateString


      Try
         rs.AddNew()
         With rs
            .Fields("ID").Value = "{guid {" & Guid.NewGuid.ToString & "}}"
            .Fields("Check_Nbr").Value = "MISC DISB"
            .Fields("Account").Value = inRow.Item("Account")
            .Fields("Debit").Value = inRow.Item("Debit")
            .Fields("Credit").Value = 0
            .Fields("Total_Amt").Value = 0
            .Fields("Trans_Date").Value = Postdate
            ' Group and property ids are wrapped in the same "{guid {...}}" text form used for the
            ' new row ids.
            .Fields("Group_ID").Value = "{guid {" & inRow.Item("Group_ID").ToString & "}}"
            .Fields("Property_ID").Value = "{guid {" & inRow.Item("Property_ID").ToString & "}}"
            .Fields("Description").Value = inRow.Item("Description")
            .Fields("From_To").Value = "Miscellaneous Disbursement"
            .Fields("Source_CD").Value = "MD"
            .Fields("Date_Update").Value = Now
            .Fields("Updated_By").Value = gUser.Name
         End With
         rs.Update()

         rs.AddNew()
         With rs
            .Fields("ID").Value = "{guid {" & Guid.NewGuid.ToString & "}}"
            .Fields("Check_Nbr").Value = "MISC DISB"
            .Fields("Account").Value = inRow.Item("Cash_Account")
            .Fields("Credit").Value = inRow.Item("Debit")
            .Fields("Debit").Value = 0
            .Fields("Total_Amt").Value = 0
            .Fields("Trans_Date").Value = Postdate
            .Fields("Group_ID").Value = "{guid {" & inRow.Item("Group_ID").ToString & "}}"
            .Fields("Property_ID").Value = "{guid {" & inRow.Item("Property_ID").ToString & "}}"
            .Fields("Description").Value = inRow.Item("Description")
            .Fields("From_To").Value = "Miscellaneous Disbursement"
            .Fields("Source_CD").Value = "MD"
            .Fields("Date_Update").Value = Now
            .Fields("Updated_By").Value = gUser.Name
         End With
         rs.Update()

         Dim DefaultaPAcct As String
         If frmMain.CheckBookBindingSource.Current.Item("Accounting_Method") = 1 Then
            'Post AP Acctrec
            DefaultaPAcct = GetDefaultAccount(inRow.Item("Group_ID"), AcctType.Payable)
            rs.AddNew()

            With rs
               .Fields("ID").Value = "{guid {" & Guid.NewGuid.ToString & "}}"
               .Fields("Check_Nbr").Value = "MISC DISB"
               .Fields("Account").Value = DefaultaPAcct
               .Fields("Credit").Value = inRow.Item("Debit")
               .Fields("Debit").Value = 0
               .Fields("Total_Amt").Value = 0
               .Fields("Trans_Date").Value = Postdate
               .Fields("Group_ID").Value = "{guid {" & inRow.Item("Group_ID").ToString & "}}"
               .Fields("Property_ID").Value = "{guid {" & inRow.Item("Property_ID").ToString & "}}"
               .Fields("Description").Value = inRow.Item("Description")
               .Fields("From_To").Value = "Miscellaneous Disbursement"
               .Fields("Source_CD").Value = "MD"
               .Fields("Date_Update").Value = Now
               .Fields("Updated_By").Value = gUser.Name
            End With
            rs.Update()
            rs.AddNew()
            With rs
               .Fields("ID").Value = "{guid {" & Guid.NewGuid.ToString & "}}"
               .Fields("Check_Nbr").Value = "MISC DISB"
               .Fields("Account").Value = DefaultaPAcct
               .Fields("Debit").Value = inRow.Item("Debit")
               .Fields("Credit").Value = 0
               .Fields("Total_Amt").Value = 0
               .Fields("Trans_Date").Value = Postdate
               .Fields("Group_ID").Value = "{guid {" & inRow.Item("Group_ID").ToString & "}}"
               .Fields("Property_ID").Value = "{guid {" & inRow.Item("Property_ID").ToString & "}}"
               .Fields("Description").Value = inRow.Item("Description")
               .Fields("From_To").Value = "Miscellaneous Disbursement"
               .Fields("Source_CD").Value = "MD"
               .Fields("Date_Update").Value = Now
               .Fields("Updated_By").Value = gUser.Name
            End With
            rs.Update()
         End If
         bStatus = True

      Catch ex As Exception
         HandleError(ex)
         MsgBox("Error creating posting record")
         bStatus = False

      End Try
      Return bStatus
   End Function

End Module
