' Creates tenant ledger rows in the TCharge table: reversals of existing charges, new charges, and
' journal entries typed by kind. Reversals and journal entries go through typed dataset table
' adapters, while new charges go through DAO recordsets. For posted rows, PostAccrualCharges and
' UseTenantCredit run on the open DAO recordset before its changes are saved.
' UpdateTenantLedgerBalance runs only after the row is stored, so the new row counts in the
' tenant's balance. Each routine catches its own exceptions and hands them to HandleError.
Imports System.Data.SqlClient
Imports BRIDEVIK.Datasets
Imports System.Data
Imports BRIDEVIK.clsCAMs
Imports BRIDEVIK.Reports
Imports System.Math
Imports CrystalDecisions.CrystalReports.Engine
Partial Module modTenLedger

    ''' <summary>
    ''' Builds a mirror-image TCharge row for an existing charge, with Charge and Payment negated: a
    ''' charge of 150 with payment 0 gives a reversal of -150 and 0. The omitted Postingdate keeps
    ''' its default of midnight on the minimum date, which is the signal to use gPostingDate
    ''' instead.
    ''' </summary>
    Public Function CreateChargeReversal(ByRef TCharge As DataRowView, ByVal Post As Boolean, Optional ByVal Postingdate As Date = #12:00:00 AM#) As Object
        Try
            Dim ds As New _2008dataDataSet
            Dim PDate As Date
            If Postingdate = #12:00:00 AM# Then
                PDate = gPostingDate
            Else
                PDate = Postingdate
            End If
            Dim bs As New BindingSource
            Dim TChargeTA As New _2008dataDataSetTableAdapters.TChargeTableAdapter

            bs.DataMember = "TCharge"
            bs.DataSource = ds
            TChargeTA.Connection.ConnectionString = DataConnection
            ' The whole TCharge table is loaded, so the original row can be found by Recnum at 51
            ' and updated together with the new row.
            TChargeTA.Fill(ds.TCharge)
            Dim drw As System.Data.DataRowView = bs.AddNew
            drw("id") = System.Guid.NewGuid
            drw("Tenant_ID") = TCharge("Tenant_ID")
            drw("Group_ID") = TCharge("Group_ID")
            drw("Property_ID") = TCharge("Property_ID")
            drw("Unit_ID") = TCharge("Unit_ID")
            drw("Property_Name") = TCharge("Property_Name")
            drw("Tenant_Name") = TCharge("Tenant_Name")
            drw("Unit_nbr") = TCharge("Unit_nbr")
            drw("Charge") = -TCharge("Charge")
            drw("Payment") = -TCharge("Payment")
            drw("Description") = TCharge("Description")
            drw("type") = TCharge("Type")
            drw("CAMID") = TCharge("CAMID")
            ' Converts the date to text in the current culture and back before storing it.
            drw("Chg_date") = CDate(PDate.ToString)
            drw("Account") = TCharge("Account")
            drw("PostStatus") = IIf(Post, 1, 0)
            drw("AmtApplied") = 0
            drw("Balance") = 0

            If Post Then drw("Post_Date") = PDate
            ' A reversal settles the charge, posted now or later from Post Charges and Credits: the
            ' charge (and a posted reversal) are fully applied (as the ledger marks settled rows,
            ' zeroOutPrevious), so no receipt or direct deposit pays it again.
            ds.TCharge.FindByRecnum(TCharge("Recnum")).AmtApplied = TCharge("Charge")
            drw("Date_Update") = Now
            drw("Updated_by") = gUser.Name
            drw.EndEdit() : bs.EndEdit()

            ' One Update call inserts the reversal and saves the original's new AmtApplied. It
            ' must come before the DAO query below, which reads the inserted row back by its id.
            TChargeTA.Update(ds)
            ' The posting routines take a DAO recordset: the saved row is reopened as one, with
            ' its Post_Date set, and their changes are written back to it.
            If Post Then
                Dim qd As DAO.QueryDef = New DAO.DBEngine().OpenDatabase(gBRIDEVIKDatabase).CreateQueryDef("", "SELECT * FROM TCharge WHERE ID = [pID]")
                qd.Parameters("pID").Value = drw("id")
                Dim CRS As DAO.Recordset = qd.OpenRecordset()
                ' Puts the DAO recordset into edit mode; the field changes by the posting routines
                ' and the line at 66 are only written by CRS.Update.
                CRS.Edit()
                modPosting.PostAccrualCharges(CRS, PDate)
                UseTenantCredit(CRS)
                ' Overrides whatever AmtApplied the two routines left, marking the reversal fully
                ' applied at its own negative amount, e.g. -150.
                CRS.Fields("AmtApplied").Value = CRS.Fields("Charge").Value
                CRS.Update()
                CRS.Close()
                ' As CreateCharge does once a posted charge is saved.
                UpdateTenantLedgerBalance(New Guid(drw("Tenant_ID").ToString))
            End If
        Catch ex As Exception
            Call HandleError(ex)
        End Try

    End Function

    ''' <summary>
    ''' Adds one TCharge row through DAO, either pending or posted. A zero amount or a blank account
    ''' returns at once and writes nothing. A non-empty ID must parse as a GUID, otherwise the
    ''' exception goes to HandleError and no row is added.
    ''' </summary>
    Public Function CreateCharge(ByVal TenantRec As DataRowView, ByVal Account As String, ByVal Amount As Double, ByVal Description As String, _
                                   ByVal iType As ChargeType, ByVal PDate As Date, ByVal Post As Boolean, Optional ByVal Camid As Long = 0, Optional ByVal ID As String = "")
        ' creates charge record.
        Try
            If Amount = 0 Or Account.Trim = "" Then
                Exit Function ' Don't create a charge of Zero Dollars
            End If
            Dim db As DAO.Database
            Dim dbengine As DAO.DBEngine
            dbengine = New DAO.DBEngineClass
            ' Sets the Jet workgroup file before the database is opened; set afterwards, it would
            ' not apply to this open.
            dbengine.SystemDB = "System.mdw"
            db = dbengine.OpenDatabase(gBRIDEVIKDatabase)
            Dim CRS As DAO.Recordset
            CRS = db.OpenRecordset("TCharge")
            CRS.AddNew()
            Dim newId As Guid
            If ID > "" Then
                newId = New Guid(ID)
            Else
                newId = System.Guid.NewGuid
            End If
            ' GUID columns are written as the text "{guid {...}}", a form Jet converts into its
            ' GUID type.
            CRS.Fields("id").Value = "{guid {" & newId.ToString & "}}"
            CRS.Fields("Tenant_ID").Value = "{guid {" & TenantRec("ID").ToString & "}}"
            CRS.Fields("Group_ID").Value = "{guid {" & TenantRec("Group_ID").ToString & "}}"
            CRS.Fields("Property_ID").Value = "{guid {" & TenantRec("Property_ID").ToString & "}}"
            CRS.Fields("Unit_ID").Value = "{guid {" & TenantRec("Unit_ID").ToString & "}}"
            CRS.Fields("Property_Name").Value = FindPropertyname(TenantRec("Property_ID").ToString)
            CRS.Fields("Tenant_Name").Value = TenantRec("DisplayName")
            CRS.Fields("Unit_nbr").Value = TenantRec("Unit_nbr")
            CRS.Fields("Charge").Value = Amount
            CRS.Fields("Payment").Value = 0
            ' The length test uses the trimmed text, but the cut keeps the first 30 characters of
            ' the untrimmed text; a 45-character description keeps characters 1 to 30.
            If Description.Trim.Length > 30 Then
                Description = Description.Substring(0, 30)
            End If
            CRS.Fields("Description").Value = Description
            CRS.Fields("type").Value = iType
            ' CAMID is kept only for CAM charges with a nonzero id; every other charge stores 0.
            ' CInt throws for ids above the Int32 range.
            If iType = ChargeType.CAM And Camid <> 0 Then
                CRS.Fields("CAMID").Value = CInt(Camid)
            Else
                CRS.Fields("CAMID").Value = 0
            End If
            CRS.Fields("Chg_date").Value = PDate
            CRS.Fields("Account").Value = Account
            CRS.Fields("PostStatus").Value = IIf(Post, 1, 0)
            CRS.Fields("AmtApplied").Value = 0
            CRS.Fields("Balance").Value = 0
            ' The posting routines work on the pending new row before CRS.Update, so whatever they
            ' set is saved in the same insert.
            If Post Then
                CRS.Fields("Post_Date").Value = PDate
                modPosting.PostAccrualCharges(CRS, PDate)
                UseTenantCredit(CRS)
            End If
            CRS.Fields("Date_Update").Value = Now
            CRS.Fields("Updated_by").Value = gUser.Name
            CRS.Update()
            CRS.Close()
            CRS = Nothing

            If Post Then
                ' Runs only after Update and Close, so the balance sees the new row.
                UpdateTenantLedgerBalance(TenantRec("ID"))

            End If

        Catch ex As Exception
            Call HandleError(ex)

        End Try
    End Function

    ''' <summary>
    ''' Same as CreateCharge, except that the tenant comes from a DAO recordset. Its GUID fields are
    ''' copied as they are, already in the stored "{guid {...}}" form.
    ''' </summary>
    Public Function CreateCharge2(ByRef TenantRS As DAO.Recordset, ByVal Account As String, ByVal Amount As Double, ByVal Description As String, _
                                  ByVal iType As ChargeType, ByVal PDate As Date, ByVal Post As Boolean, Optional ByVal Camid As Long = 0, Optional ByVal ID As String = "")
        ' creates charge record.
        Try
            If Amount = 0 Or Account.Trim = "" Then
                Exit Function ' Don't create a charge of Zero Dollars
            End If
            Dim db As DAO.Database
            Dim dbengine As DAO.DBEngine
            dbengine = New DAO.DBEngineClass
            dbengine.SystemDB = "System.mdw"
            db = dbengine.OpenDatabase(gBRIDEVIKDatabase)
            Dim CRS As DAO.Recordset
            CRS = db.OpenRecordset("TCharge")
            CRS.AddNew()
            Dim newId As Guid
            If ID > "" Then
                newId = New Guid(ID)
            Else
                newId = System.Guid.NewGuid
            End If
            CRS.Fields("id").Value = "{guid {" & newId.ToString & "}}"
            CRS.Fields("Tenant_ID").Value = TenantRS.Fields("ID").Value
            CRS.Fields("Group_ID").Value = TenantRS.Fields("Group_ID").Value
            CRS.Fields("Property_ID").Value = TenantRS.Fields("Property_ID").Value
            CRS.Fields("Unit_ID").Value = TenantRS.Fields("Unit_ID").Value
            ' Substring(7, 36) skips the 7-character "{guid {" prefix and takes the 36-character
            ' GUID. A value in any other form gives a wrong id or throws.
            CRS.Fields("Property_Name").Value = FindPropertyname(TenantRS.Fields("Property_ID").Value.ToString.Substring(7, 36))
            CRS.Fields("Tenant_Name").Value = TenantRS.Fields("DisplayName").Value
            CRS.Fields("Unit_nbr").Value = TenantRS.Fields("Unit_nbr").Value
            CRS.Fields("Charge").Value = Amount
            CRS.Fields("Payment").Value = 0
            If Description.Trim.Length > 30 Then
                Description = Description.Substring(0, 30)
            End If
            CRS.Fields("Description").Value = Description
            CRS.Fields("type").Value = iType
            If iType = ChargeType.CAM And Camid <> 0 Then
                CRS.Fields("CAMID").Value = CInt(Camid)
            Else
                CRS.Fields("CAMID").Value = 0
            End If
            CRS.Fields("Chg_date").Value = PDate
            CRS.Fields("Account").Value = Account
            CRS.Fields("PostStatus").Value = IIf(Post, 1, 0)
            CRS.Fields("AmtApplied").Value = 0
            CRS.Fields("Balance").Value = 0
            If Post Then
                CRS.Fields("Post_Date").Value = PDate
                modPosting.PostAccrualCharges(CRS, PDate)
                UseTenantCredit(CRS)
            End If
            CRS.Fields("Date_Update").Value = Now
            CRS.Fields("Updated_by").Value = gUser.Name
            CRS.Update()
            CRS.Close()
            CRS = Nothing

            If Post Then
                ' Same prefix strip as at 172, turning the stored tenant id back into a Guid for
                ' the balance update.
                UpdateTenantLedgerBalance(New Guid(TenantRS.Fields("ID").Value.ToString.Substring(7, 36)))

            End If

        Catch ex As Exception
            Call HandleError(ex)

        End Try
    End Function
    ''' <summary>
    ''' Adds one journal-entry row to the caller's dataset and saves it. It returns True only when
    ''' the row was saved. If the tenant, its CheckBook (looked up by the tenant's Group_ID) or its
    ''' property is missing, the row is skipped and the result stays False.
    ''' </summary>
    Public Function PostTenantJournalEntry(ByVal TenantID As System.Guid, ByVal taccount As String, ByVal Amount As Decimal, ByVal iType As Integer, ByVal pdate As Date, ByRef ds As _2008dataDataSet) As Boolean
        ' used for post JE page when posting $ directly to specified account 

        Dim bsTenant As New BindingSource
        Dim bsLedger As New BindingSource
        Dim bsCheckBook As New BindingSource
        Dim bsProperty As New BindingSource
        Dim TChargeTA As New _2008dataDataSetTableAdapters.TChargeTableAdapter
        Dim PropertyTA As New _2008dataDataSetTableAdapters.PropertyTableAdapter
        Dim CheckBookTA As New _2008dataDataSetTableAdapters.CheckBookTableAdapter
        Dim TenantTA As New _2008dataDataSetTableAdapters.TenantTableAdapter

        Dim acct As String
        Dim drw As DataRowView
        Dim Description As String
        Try
            bsTenant.DataSource = ds
            bsLedger.DataSource = ds
            bsCheckBook.DataSource = ds
            bsProperty.DataSource = ds
            bsCheckBook.DataMember = "CheckBook"
            bsTenant.DataMember = "Tenant"
            bsLedger.DataMember = "TCharge"
            bsProperty.DataMember = "Property"
            TChargeTA.Connection.ConnectionString = DataConnection
            CheckBookTA.Connection.ConnectionString = DataConnection
            TenantTA.Connection.ConnectionString = DataConnection
            PropertyTA.Connection.ConnectionString = DataConnection
            ' Refills four tables of the caller's dataset, so the caller's copy reflects the
            ' database afterwards.
            TChargeTA.Fill(ds.TCharge)
            CheckBookTA.Fill(ds.CheckBook)
            TenantTA.Fill(ds.Tenant)
            PropertyTA.Fill(ds._Property)
            bsLedger.RemoveFilter()
            Dim i As Integer

            i = bsTenant.Find("ID", TenantID)
            If i = -1 Then
                Exit Try
            End If
            bsTenant.Position = i
            ' The tenant's Group_ID is matched against CheckBook.ID; that CheckBook row supplies
            ' the income accounts and the accounting method used below.
            i = bsCheckBook.Find("ID", bsTenant.Current("Group_ID"))
            If i = -1 Then
                Exit Try
            End If
            bsCheckBook.Position = i

            i = bsProperty.Find("ID", bsTenant.Current("Property_ID"))
            If i = -1 Then
                Exit Try
            End If
            bsProperty.Position = i

            drw = bsLedger.AddNew
            ' Mono's AddNew leaves Current on the row before; EndEdit below commits the Current row.
            bsLedger.Position = bsLedger.IndexOf(drw)
            drw("ID") = System.Guid.NewGuid
            drw("Tenant_ID") = bsTenant.Current("ID")
            drw("Group_ID") = bsTenant.Current("Group_ID")
            drw("Property_ID") = bsTenant.Current("Property_ID")
            drw("Property_Name") = bsProperty.Current("Property_Name")
            drw("Unit_ID") = bsTenant.Current("Unit_ID")
            drw("Unit_nbr") = bsTenant.Current("Unit_nbr")
            drw("Tenant_Name") = bsTenant.Current("DisplayName")
            ' Both amount columns start at zero; the Select then fills the one that matches the
            ' entry type.
            drw("Payment") = 0.0
            drw("Charge") = 0.0
            drw("Type") = iType

            ' Payments and credits go to Payment and use the account passed in. CAM charges also
            ' use that account, but go to Charge. Tax, rent, late fee and other or one-time
            ' charges take the CheckBook's matching account. An adjusted balance sets Balance and
            ' leaves acct unassigned.
            Select Case iType
                Case modTenLedger.TDType.Payment
                    Description = "Payment"
                    drw("Payment") = Amount
                    acct = taccount
                Case modTenLedger.TDType.Credit
                    Description = "Credit"
                    drw("Payment") = Amount
                    acct = taccount
                Case modTenLedger.TDType.OneTimeCharge
                    Description = "One-Time Charge"
                    drw("Charge") = Amount
                    acct = bsCheckBook.Current("Acct_Other_Fees")
                Case modTenLedger.TDType.AdjustedBalance

                    Description = "Adjusted Balance"
                    drw("Balance") = Amount
                Case modTenLedger.TDType.Tax
                    Description = "Taxes"
                    drw("Charge") = Amount
                    acct = bsCheckBook.Current("Acct_SalesTax")

                Case modTenLedger.TDType.OtherCharge
                    Description = "Other Charge"
                    drw("Charge") = Amount
                    acct = bsCheckBook.Current("Acct_Other_Fees")

                Case modTenLedger.TDType.CAMCharge
                    Description = "CAM Charge"
                    drw("Charge") = Amount
                    acct = taccount
                Case modTenLedger.TDType.Rent
                    Description = "Base Charge"
                    drw("Charge") = Amount
                    acct = bsCheckBook.Current("Acct_Rent_Income")
                Case modTenLedger.TDType.LateFee
                    Description = "Late Charge"
                    drw("Charge") = Amount
                    acct = bsCheckBook.Current("Acct_Late_Fees")

            End Select
            drw("Description") = Description
            drw("type") = iType
            drw("Chg_date") = pdate
            drw("AmtApplied") = 0.0
            drw("Account") = acct
            ' A CheckBook with Accounting_Method 0 posts the entry at once. Post_date keeps only
            ' the date part of pdate, so 3:45 PM on a given day is stored as midnight of that day.
            If bsCheckBook.Current("Accounting_Method") > 0 Then
                MsgBox("Huh?")
            Else
                drw("Post_date") = CDate(pdate.ToShortDateString)
                drw("PostStatus") = PostStatus.Posted
            End If
            drw("Date_Update") = Now
            drw("Updated_by") = gUser.Name


            ' Commits the row that is Current; the Position set at 267 makes that row the new one.
            bsLedger.EndEdit()

            ' Writes only the TCharge table; the other three tables were read for lookups only.
            TChargeTA.Update(ds.TCharge)
            CheckBookTA.Dispose()
            bsCheckBook.Dispose()
            PropertyTA.Dispose()
            bsProperty.Dispose()
            ' Runs after the row is saved, so the recalculated balance includes this entry.
            UpdateTenantLedgerBalance(TenantID, True)
            PostTenantJournalEntry = True
        Catch ex As Exception
            Call HandleError(ex)
        End Try

    End Function
End Module
