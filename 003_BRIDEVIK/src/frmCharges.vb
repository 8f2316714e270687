' Records one-time or recurring tenant charges and credits in the TCharge table, and lets a user
' view, edit, delete or reverse saved ones. Charges_Load fills the dataset tables. Charges_Shown
' then either builds the property, unit and tenant tree and starts a blank row (new mode), or
' shows the grid of saved rows (edit mode). Picking a tenant runs SelectNode, which copies tenant
' and property fields into the current row and, through TenantBindingSource_CurrentChanged,
' rebuilds the list of open charges a credit can settle. updateformat recomputes every control's
' state from IsNew, the Charge/Credit choice and the row's post status. Saving goes through
' finishcharge, which sets the account and type columns, writes the table, may post accrual
' entries, and refills the table.
Option Strict Off
Public Class frmCharges
    ''' <summary>
    ''' Read through the SetNew property. It makes Charges_Shown open in new mode and makes
    ''' finishcharge take its new-transaction branch.
    ''' </summary>
    Private bSetNew As Boolean = False
    ''' <summary>
    ''' True only while Charges_Load fills the tables, so TChargeBindingSource_CurrentChanged
    ''' ignores the position changes those fills cause.
    ''' </summary>
    Private bInit As Boolean = False
    ''' <summary>
    ''' Held True for the body of updateformat. A nested call made while it runs returns at once;
    ''' StartCharge clears it before its own call.
    ''' </summary>
    Private bUpdating As Boolean
    ''' <summary>
    ''' Upper limit for a credit amount: the remaining balance of the charge chosen in cmbType.
    ''' updatemaxcredit sets it; TenantBindingSource_CurrentChanged fills it from the first listed
    ''' charge only while it is still zero. txtboxCredit_Validating holds typed credits to it.
    ''' </summary>
    Public MaxCredit As Decimal
    ''' <summary>
    ''' One entry per open charge listed in cmbType, matched back by its Description text. It is
    ''' sized to Charges.Count + 1 slots and searched only up to UBound - 1. Charges without a
    ''' Post_Date are not listed, which leaves empty slots at the end.
    ''' </summary>
    Public aryCharge() As chargeinfo
    ''' <summary>
    ''' Filled only through CreateCharge. When its Amount is nonzero, Charges_Shown uses it to
    ''' preselect the tenant and prefill the amount and description.
    ''' </summary>
    Private tCharge As newCharge 'For New Charge using outside call
    ''' <summary>
    ''' StartCharge is the only place that sets it, and always to True. It switches updateformat and
    ''' Enablesaved to the entry layout.
    ''' </summary>
    Private IsNew As Boolean = False
    ''' <summary>
    ''' StartCharge stores its argument here. Save &amp; New, Add and Cancel pass it back, so later
    ''' rows keep the same mode; Charges_Shown reads it for the window title before its own
    ''' StartCharge call.
    ''' </summary>
    Private bRecurring As Boolean
    ''' <summary>
    ''' Raised for the duration of INIT while the tree is rebuilt.
    ''' </summary>
    Public Initing As Boolean = False
    ''' <summary>
    ''' Built by TenantBindingSource_CurrentChanged. ID is the charge's RecNum, GUID its row ID,
    ''' Amount its unapplied balance (Charge - AmtApplied), and Description the exact text shown in
    ''' cmbType.
    ''' </summary>
    Public Structure chargeinfo
        Dim ID As Long
        Dim Amount As Decimal
        Dim Amountpd As Decimal
        Dim Description As String
        Dim GUID As Guid
        Dim dtPosting As Date
    End Structure
    ''' <summary>
    ''' TenantID is compared as a string with tree node Names and Tags, which hold tenant IDs.
    ''' </summary>
    Public Structure newCharge
        Dim TenantID As String
        Dim Amount As Decimal
        Dim Description As String
    End Structure
    ''' <summary>
    ''' Completes the current TCharge row and saves it. In new mode it fills CAMID, Account,
    ''' Cr_Account, Type, AmtApplied and the posting fields from the Charge/Credit choice and
    ''' cmbType. It then stamps the update fields, writes the table, posts accrual entries when that
    ''' applies, refills the table and updates the tenant's ledger balance. Does nothing when there
    ''' is no current row.
    ''' </summary>
    Private Sub finishcharge()
        Dim x As Guid
        Dim x1 As String
        Dim dtPosting As Date
        Dim y, A As String
        ' The tenant's group, used only to look up the default prepaid or rent account.
        Dim Ten_Group As Guid = TenantBindingSource.Current("Group_ID")
        Dim CAMID As Integer
        Dim Accounttype As Integer
        Dim Y1 As Integer
        Dim lngIndex As Long
        If TChargeBindingSource.Current IsNot Nothing Then
            If bSetNew Then 'New Transaction, Post it

                ' Null amounts become 0 here, so the negation of Payment below and the AmtApplied
                ' sum on the settled charge work with a number.
                If IsDBNull(TChargeBindingSource.Current("Payment")) Then TChargeBindingSource.Current("Payment") = 0
                If IsDBNull(TChargeBindingSource.Current("Charge")) Then TChargeBindingSource.Current("Charge") = 0
                TChargeBindingSource.Current("Unit_ID") = TenantBindingSource.Current("Unit_ID")
                ' Default for charges. Each credit branch below replaces it: -1 for prepaid rent
                ' or assessment, the CAM's MasterID for a prepaid CAM, or the settled charge's
                ' RecNum.
                TChargeBindingSource.Current("CAMID") = 0

                dtPosting = Chg_DateDateTimePicker.Value
                If cmbCharge.Text = "Credit" Then
                    y = "CR-" & cmbType.Text
                    ' The description is "CR-" plus the cmbType text, cut to 30 characters. A
                    ' 35-character list entry gives 38 characters, which are cut to the first 30.
                    If y.Length > 30 Then
                        y = y.Substring(0, 30)
                    End If
                    TChargeBindingSource.Current("Description") = y
                    ' check for prepaid type
                    Select Case cmbType.Text
                        ' Prepaid rent or assessment uses the group's default prepaid account. If
                        ' that lookup returns "0", the default rent account is used instead.
                        Case "Prepaid Rent", "Prepaid Assessment"
                            Accounttype = 2
                            A = GetDefaultAccount(Ten_Group, AcctType.PrePaid)
                            If A = "0" Then
                                A = GetDefaultAccount(Ten_Group, AcctType.Rent)
                            End If
                            TChargeBindingSource.Current("CAMID") = -1
                            ' Stores the negated payment; a 100.00 credit gets AmtApplied -100.00.
                            TChargeBindingSource.Current("AmtApplied") = -TChargeBindingSource.Current("paYMENT")
                            TChargeBindingSource.Current("Cr_Account") = UsrAcct2.Account.Trim
                        Case Else
                            If cmbType.Text.Contains("Prepaid CAM") Then
                                ' The list text has the form "Prepaid CAM 12:Title". InStr finds
                                ' ":" at 1-based position 15, and Substring(0, 14) gives "Prepaid
                                ' CAM 12". Substring(11) then gives " 12", and Val skips the
                                ' leading space to return 12.
                                Y1 = InStr(cmbType.Text, ":")
                                x1 = cmbType.Text.Substring(0, Y1 - 1)
                                x1 = x1.Substring(11)
                                TChargeBindingSource.Current("CAMID") = Val(x1)
                                ' Account
                                Y1 = OtherAcctsBindingSource.Find("MasterID", Val(x1))
                                If Y1 > -1 Then
                                    OtherAcctsBindingSource.Position = Y1
                                    If Not IsDBNull(OtherAcctsBindingSource.Current("PrepaidAccount")) Then
                                        A = OtherAcctsBindingSource.Current("PrepaidAccount").ToString.Trim
                                    Else
                                        A = OtherAcctsBindingSource.Current("Account").ToString.Trim
                                    End If
                                End If
                                TChargeBindingSource.Current("AmtApplied") = -TChargeBindingSource.Current("paYMENT")
                                Accounttype = 2
                                TChargeBindingSource.Current("Cr_Account") = UsrAcct2.Account.Trim

                            Else
                                ' The credit settles one open charge picked in cmbType. Its Account is
                                ' the account to charge (UsrAcct2), which the posting debits against A/R.
                                Accounttype = 2
                                A = UsrAcct2.Account.Trim
                                ' Looks for the charge whose list text equals the choice. The
                                ' match sets CAMID to its RecNum and narrows Charges to that one
                                ' row, so Charges.Current below is the settled charge. With no
                                ' match, CAMID stays 0.
                                For lngIndex = 0 To UBound(aryCharge) - 1
                                    If aryCharge(lngIndex).Description = cmbType.Text Then
                                        TChargeBindingSource.Current("CAMID") = aryCharge(lngIndex).ID
                                        Charges.Filter = "Recnum = " & aryCharge(lngIndex).ID
                                        Exit For
                                    End If
                                Next
                                TChargeBindingSource.Current("Cr_Account") = UsrAcct2.Account.Trim
                                ' Adds the payment to the settled charge's AmtApplied, capped at
                                ' its Charge. With Charge 500, AmtApplied 300 and a payment of
                                ' 250, the result is Min(500, 550) = 500.
                                If ckPost.Checked Then Charges.Current("AmtApplied") = CDec(Min(Charges.Current("Charge"), CDec(Charges.Current("AmtApplied") + TChargeBindingSource.Current("Payment"))))
                                ' Mono leaves the row in edit until EndEdit, and the Update below would not see it.
                                Charges.EndEdit()
                            End If
                    End Select
                Else
                    ' A charge takes its account from UsrAcct1 and its credit-side account from
                    ' UsrAcct2, with type 3.
                    A = UsrAcct1.Account.Trim
                    TChargeBindingSource.Current("Cr_Account") = UsrAcct2.Account
                    Accounttype = 3
                End If


                ' A is Nothing only after a failed CAM lookup.
                If A IsNot Nothing Then
                    UsrAcct1.Account = A
                    TChargeBindingSource.Current("account") = A.Trim
                End If
                ' 2 marks a credit and 3 a charge. TChargeBindingSource_CurrentChanged reads -1 or
                ' 2 as a credit, and the open-charge filter picks up type 3.
                TChargeBindingSource.Current("Type") = Accounttype
                If ckPost.Checked Then
                    ' Accrual entries are posted only when Accounting_Method > 0, from the saved
                    ' row after the Update below. The row is marked posted either way.
                    ' The ToShortDateString round trip drops the time part.
                    TChargeBindingSource.Current("Post_Date") = CDate(dtPosting.ToShortDateString)
                    TChargeBindingSource.Current("poststatus") = 1
                End If

            Else    ' Existing Transaction
                Select Case cmbCharge.Text
                    Case "Credit"
                End Select

            End If

            ' The ToShortDateString round trip keeps only the date part.
            TChargeBindingSource.Current("Date_Update") = CDate(Now.ToShortDateString)
            TChargeBindingSource.Current("Updated_By") = gUser.Name
            ' The tenant ID and row ID are read before the Update and Fill below, which can move
            ' the current row.
            x = TChargeBindingSource.Current("Tenant_ID")
            Dim chargeID As Guid = TChargeBindingSource.Current("ID")
            ValidateActive(Me)
            ' EndEdit commits the pending edit to the DataTable so that the adapter's Update
            ' writes it.
            TChargeBindingSource.EndEdit()
            TChargeTableAdapter.Update(Me._2008dataDataSet.TCharge)
            If bSetNew And ckPost.Checked AndAlso BRIDEVIK.frmMain.CheckBookBindingSource.Current("Accounting_Method") > 0 Then
                ' A separate DAO connection reopens the saved row by its GUID, in Jet's {guid
                ' {...}} literal form, so that PostAccrualCharges gets a recordset of that one row
                ' with the chosen posting date.
                Dim cdb As DAO.Database = New DAO.DBEngine().OpenDatabase(gBRIDEVIKDatabase)
                PostAccrualCharges(cdb.OpenRecordset("SELECT * FROM TCharge WHERE ID = {guid {" & chargeID.ToString & "}}"), dtPosting)
                cdb.Close()
            End If
            ' The refill reloads TCharge so the grid and the Charges lists show the saved values.
            TChargeTableAdapter.Fill(Me._2008dataDataSet.TCharge)
            UpdateTenantLedgerBalance(x, True, "", False)
            Enablesaved()
        End If
    End Sub
   
    Public Property SetNew() As Boolean
        Get
            Return bSetNew
        End Get
        Set(ByVal value As Boolean)
            bSetNew = value
        End Set
    End Property
    ''' <summary>
    ''' Only stores the value; it must be set before the form is shown to take effect.
    ''' </summary>
    Public WriteOnly Property CreateCharge() As newCharge
        Set(ByVal Value As newCharge)
            tCharge = Value
        End Set
    End Property
    ''' <summary>
    ''' Two layouts. In new mode the tree and entry controls are shown and the grid is hidden. In
    ''' edit mode the grid is shown, and the row's PostStatus decides whether it can be edited (0)
    ''' or only reversed. Several controls are assigned more than once, and the last assignment
    ''' holds. The block after End If applies to both modes.
    ''' </summary>
    Public Sub updateformat()
        ' Updates Controls on screen based on selection of Database
        Dim Newtran As Boolean = False
        Dim x As Decimal
        If bUpdating Then Exit Sub
        If TChargeBindingSource.Current Is Nothing Then Exit Sub
        bUpdating = True
        Newtran = False
        Chg_DateDateTimePicker.Enabled = IsNew
        txtCharge.Visible = Not UsrAcct1.Enable
        CurrentProperty.Visible = Not IsNew
        AllProperties.Visible = Not IsNew
        ToolStripSeparator1.Visible = Not IsNew
        Chg_DateTextBox.Visible = txtCharge.Visible
        txtboxDebit.Visible = cmbCharge.Text = "Charge"
        txtboxCredit.Visible = cmbCharge.Text = "Credit"
        BindingNavigatorAddNewItem.Visible = IsNew And gUser.Edit_Receivables
        LblStatus.Visible = Not IsNew
        ToolStripComboBox1.Visible = LblStatus.Visible
        ToolStripComboBox2.Visible = LblStatus.Visible
        ToolStripLabel1.Visible = LblStatus.Visible
        ToolStripSeparator2.Visible = LblStatus.Visible
        cmbProperty.Visible = Not IsNew


        If IsNew Then
            BindingNavigatorSaveItem.Text = "&Save && Close"
            Chg_DateDateTimePicker.Visible = True
            ' Runs on every call in new mode, so the picker shows gPostingDate after each refresh.
            Chg_DateDateTimePicker.Value = gPostingDate
            ' In new mode Newtran means a tenant has been chosen, shown by a non-empty name box.
            Newtran = Tenant_NameTextBox.Text.Trim.Length > 0
            TreeView1.Visible = True
            TChargeDataGridView.Visible = False
            Chg_DateDateTimePicker.Enabled = Newtran
            cmbCharge.Visible = IsNew
            cmbCharge.Enabled = IsNew And Tenant_NameTextBox.Text.Trim.Length > 0

            DescriptionTextBox.ReadOnly = Not IsNew
            txtboxDebit.ReadOnly = Not IsNew And Tenant_NameTextBox.Text.Trim.Length > 0
            txtboxCredit.ReadOnly = Not IsNew And Tenant_NameTextBox.Text.Trim.Length > 0
            cmbType.Visible = cmbCharge.Text = "Credit"
            UsrAcct1.Visible = Not cmbType.Visible
            UsrAcct1.Enabled = Tenant_NameTextBox.Text.Trim.Length > 0
            TChargeDataGridView.Visible = Not IsNew
            LBLpOST.Visible = Not IsNew
            Post_DateTextBox.Visible = Not IsNew
            btnSaveAndNew.Visible = IsNew
            ' The save buttons start disabled here. Enablesaved at the end enables them once an
            ' amount and a description are present.
            btnSaveAndNew.Enabled = False
            txtProperty.ReadOnly = True
            BindingNavigatorDeleteItem.Visible = IsNew
            BindingNavigatorSaveItem.Visible = IsNew
            BindingNavigatorSaveItem.Enabled = False
            btnVoid.Visible = False
            UsrAcct1.Enabled = IsNew And Tenant_NameTextBox.Text.Trim.Length > 0
            ' The credit account applies only to a credit for a chosen tenant.
            UsrAcct2.Enable = Newtran And cmbCharge.Text = "Credit"
            UsrAcct2.Enabled = UsrAcct2.Enable
        Else
            BindingNavigatorSaveItem.Text = "&Save"
            TreeView1.Visible = False
            TChargeDataGridView.Visible = True
            ' An unposted row (PostStatus 0) stays editable; a posted row can only be reversed.
            If TChargeBindingSource.Current("PostStatus") = 0 Then
                Newtran = True
                LblStatus.Text = "Transaction is not Posted." & vbNewLine & vbNewLine & "It can be edited or deleted."
            Else
                LblStatus.Text = "Transaction is Posted." & vbNewLine & vbNewLine & "It can be reversed."
            End If
            BindingNavigatorSaveItem.Visible = True
            BindingNavigatorSaveItem.Enabled = gUser.Edit_Receivables And Newtran
            DescriptionTextBox.ReadOnly = Not Newtran
            btnSaveAndNew.Visible = False
            cmbCharge.Visible = Newtran
            txtCharge.Visible = Not Newtran
            txtboxDebit.ReadOnly = Not Newtran
            txtboxCredit.ReadOnly = Not Newtran
            LBLpOST.Visible = True
            Chg_DateTextBox.Visible = Not Newtran
            Chg_DateDateTimePicker.Visible = Newtran
            Chg_DateDateTimePicker.Enabled = Newtran
            txtProperty.Visible = True
            txtProperty.ReadOnly = True
            cmbProperty.Visible = False
            cmbCharge.Visible = True
            cmbCharge.Enabled = Newtran And Tenant_NameTextBox.Text.Trim.Length > 0

            DescriptionTextBox.ReadOnly = Not Newtran
            txtboxDebit.ReadOnly = Not Newtran And Tenant_NameTextBox.Text.Trim.Length > 0
            txtboxCredit.ReadOnly = Not Newtran And Tenant_NameTextBox.Text.Trim.Length > 0
            cmbType.Visible = cmbCharge.Text = "Credit"
            cmbType.Enabled = Newtran
            UsrAcct1.Visible = Not cmbType.Visible
            UsrAcct1.Enabled = Tenant_NameTextBox.Text.Trim.Length > 0
            UsrAcct1.Visible = Not cmbType.Visible
            UsrAcct1.Enabled = Newtran
            UsrAcct1.Visible = cmbCharge.Text <> "Credit"
            UsrAcct2.Enable = Newtran And cmbCharge.Text = "Credit"
            UsrAcct2.Enabled = UsrAcct2.Enable
            UsrAcct1.Enable = Newtran
            cmbType.Visible = cmbCharge.Text = "Credit"
            TreeView1.Visible = IsNew
            ' Types -1 and 2 are shown as credits in the credit box, and all other types as
            ' charges in the debit box.
            If TChargeBindingSource.Current("tYPE") = -1 Or TChargeBindingSource.Current("tYPE") = 2 Then
                txtboxCredit.Visible = True
                ' For a type 2 credit, CAMID holds the Recnum of the settled charge. Its text is
                ' rebuilt in the same format as the cmbType list so it shows the remaining amount
                ' (Charge - AmtApplied). A prepaid credit holds -1 or a CAM's MasterID there and
                ' settles no charge, so it shows the entry its description was made from.
                If TChargeBindingSource.Current("tYPE") = 2 Then
                    ' This replaces the tenant filter on Charges with the single settled charge.
                    Charges.RemoveFilter()
                    Charges.Filter = "Recnum =" & TChargeBindingSource.Current("CAMID")
                    If Charges.Current Is Nothing OrElse TChargeBindingSource.Current("Description").ToString.StartsWith("CR-Prepaid") Then
                        ' Mid from position 4 drops the three-character "CR-" prefix, so
                        ' "CR-Prepaid Rent" shows "Prepaid Rent".
                        cmbType.Text = Mid(TChargeBindingSource.Current("Description").ToString, 4)
                    Else
                        ' Remaining balance of the settled charge; Charge 500 with AmtApplied 300
                        ' shows as 200 in currency format.
                        x = Charges.Current("Charge") - Charges.Current("AmtApplied")
                        cmbType.Text = CDate(Charges.Current("Post_Date")).ToShortDateString & " " & getchargetype(Charges.Current("Type")) & ": " & x.ToString("c2")
                    End If
                    If Not IsDBNull(TChargeBindingSource.Current("Cr_Account")) Then UsrAcct2.Account = TChargeBindingSource.Current("Cr_Account")
                Else
                    ' A type -1 credit shows its account in UsrAcct1 rather than through cmbType.
                    UsrAcct1.Account = TChargeBindingSource.Current("aCCOUNT")
                    UsrAcct1.Visible = True
                End If
            Else
                txtboxCredit.Visible = False
            End If
            BindingNavigatorDeleteItem.Enabled = Newtran And gUser.Edit_Receivables
            txtboxDebit.Visible = Not txtboxCredit.Visible
            ' Under a nonzero Accounting_Method, posted rows get Void and only unposted rows can
            ' be deleted. Otherwise there is no Void, and any row can be deleted by a user with
            ' Edit_Receivables.
            If BRIDEVIK.frmMain.CheckBookBindingSource.Current("Accounting_Method") > 0 Then
                btnVoid.Visible = Not Newtran And gUser.Edit_Receivables
                BindingNavigatorDeleteItem.Visible = Newtran And gUser.Edit_Receivables
            Else
                btnVoid.Visible = False
                BindingNavigatorDeleteItem.Visible = gUser.Edit_Receivables
            End If
            TChargeBindingSource.RaiseListChangedEvents = True
        End If

        UsrAcct2.Visible = cmbCharge.Text = "Credit"
        Label8.Visible = IsNew
        Label7.Visible = UsrAcct2.Visible And IsNew
        Label3.Visible = UsrAcct2.Visible And IsNew
        If cmbCharge.Text = "Credit" Then
            Label1.Text = "Account to Credit:"
            Label8.Text = "Charge where the Credit is applied"
        Else
            Label1.Text = "Account:"
            Label8.Text = "Where the Income from the Charge is applied"
        End If
        ' These final assignments override both branches: entry controls are usable only after a
        ' tenant is chosen, and the Charge/Credit choice and ckPost only in new mode.
        txtboxCredit.Enabled = Tenant_NameTextBox.Text.Trim.Length > 0
        txtboxDebit.Enabled = Tenant_NameTextBox.Text.Trim.Length > 0
        cmbCharge.Enabled = IsNew And Tenant_NameTextBox.Text.Trim.Length > 0
        DescriptionTextBox.Enabled = (IsNew And Tenant_NameTextBox.Text.Trim.Length > 0) Or (Not IsNew And Newtran)
        ckPost.Enabled = IsNew And Tenant_NameTextBox.Text.Trim.Length > 0
        Chg_DateDateTimePicker.Enabled = (IsNew And Tenant_NameTextBox.Text.Trim.Length > 0) Or (Not IsNew And Newtran)
        ' Users without Edit_Receivables get the whole entry panel disabled, whatever was set
        ' above.
        If Not gUser.Edit_Receivables Then SplitContainer2.Enabled = False
        Enablesaved()

        bUpdating = False
    End Sub
    ''' <summary>
    ''' Adds a blank TCharge row and makes it current. It gets a new GUID, type 3 (charge), zero
    ''' amounts and PostStatus 0. Its tenant, property and date columns stay empty until SelectNode
    ''' fills them.
    ''' </summary>
    Sub StartCharge(ByVal Recurring As Boolean)
        bRecurring = Recurring
        IsNew = True
        ' AddNew returns the new row, and IndexOf finds its position so the row becomes Current.
        TChargeBindingSource.Position = TChargeBindingSource.IndexOf(TChargeBindingSource.AddNew())
        TChargeBindingSource.Current("ID") = Guid.NewGuid
        TChargeBindingSource.Current("type") = 3
        TChargeBindingSource.Current("Balance") = 0.0
        TChargeBindingSource.Current("AmtApplied") = 0.0
        TChargeBindingSource.Current("Payment") = 0.0
        TChargeBindingSource.Current("Charge") = 0.0
        TChargeBindingSource.Current("PostStatus") = 0

        bUpdating = False
        updateformat()
    End Sub
    ''' <summary>
    ''' Rebuilds the tree for the group selected in frmMain. Property nodes are keyed by property
    ''' ID, with unit nodes below them keyed by unit ID. A unit's first tenant goes into the unit
    ''' node's Tag and text; later tenants become child nodes keyed by tenant ID. A tenant whose
    ''' unit node is not found becomes a root node keyed by tenant ID. List change events stay off
    ''' during the build.
    ''' </summary>
    Sub INIT()
        Dim GroupID As Guid = BRIDEVIK.frmMain.CheckBookBindingSource.Current("ID")
        Dim nd As String
        Dim np As String
        Dim nk As String
        Dim np2 As String
        Dim x As Object
        Dim y As Object
        Dim z As Object
        Dim xy As _2008dataDataSet.UnitRow
        Dim xyz As _2008dataDataSet.TenantRow
        Dim x1 As _2008dataDataSet.PropertyRow
        Dim Parent As DataRowView
        ' Forces all Nodes to expand
        Cursor = Cursors.WaitCursor
        Initing = True

        SuspendLayout()
        TreeView1.Nodes.Clear()
        PropertyBindingSource.RaiseListChangedEvents = False
        UnitBindingSource.RaiseListChangedEvents = False
        TChargeBindingSource.RaiseListChangedEvents = False
        TenantBindingSource.RaiseListChangedEvents = False
        PropertyBindingSource.Filter = "Group_ID ='" & GroupID.ToString & "'"
        PropertyBindingSource.Sort = "Property_Name ASC"
        ' With list events off, Mono keeps the position the list had before the filter; moving from
        ' a row the filter removed throws, so the list is reset first.
        PropertyBindingSource.ResetBindings(False)
        PropertyBindingSource.MoveFirst()
        ' Each pass reads the row at the current position and then advances, so the walk depends
        ' on the MoveFirst above.
        For Each x In PropertyBindingSource
            x1 = CType(PropertyBindingSource.Current, DataRowView).Row
            np = x1.ID.ToString
            np2 = x1.Property_Name.ToString
            With TreeView1.Nodes
                .Add(np, np2)
            End With
            TreeView1.Nodes(np).Expand()
            PropertyBindingSource.MoveNext()
        Next
        PropertyBindingSource.RaiseListChangedEvents = True
        UnitBindingSource.Filter = "Group_ID ='" & GroupID.ToString & "'"
        UnitBindingSource.Sort = "Unit_Nbr Asc"
        UnitBindingSource.ResetBindings(False)
        UnitBindingSource.MoveFirst()
        For Each y In UnitBindingSource
            xy = CType(UnitBindingSource.Current, DataRowView).Row
            np2 = xy.Unit_Nbr.ToString
            np = xy.Property_Id.ToString
            nk = xy.ID.ToString
            ' A unit whose property has no node is left out of the tree.
            If Not TreeView1.Nodes(np) Is Nothing Then
                With TreeView1.Nodes(np)
                    .Nodes.Add(nk, np2)
                    .Expand()
                End With
            End If
            UnitBindingSource.MoveNext()
        Next
        UnitBindingSource.RaiseListChangedEvents = True
        ' Only tenants with Status 0 are added.
        TenantBindingSource.Filter = "Group_ID ='" & GroupID.ToString & "' and Status =0"
        TenantBindingSource.Sort = "Unit_Nbr ASC"
        TenantBindingSource.ResetBindings(False)
        TenantBindingSource.MoveFirst()
        For Each Parent In TenantBindingSource
            np = Parent("Property_Id").ToString
            nk = Parent("Unit_Id").ToString
            nd = Parent("ID").ToString
            If Not IsDBNull(Parent("DisplayName")) Then
                np2 = Parent("DisplayName")
            Else
                np2 = ""
            End If
            If Not IsNothing(TreeView1.Nodes(np).Nodes(nk)) Then
                ' A unit numbered 101 whose first tenant is Tenant A shows "101 - Tenant A" and
                ' carries that tenant's ID in its Tag.
                If IsNothing(TreeView1.Nodes(np).Nodes(nk).Tag) Then
                    With TreeView1.Nodes(np).Nodes(nk)
                        .Text &= " - " & np2
                        .Tag = nd
                    End With
                Else
                    With TreeView1.Nodes(np).Nodes(nk)
                        .Nodes.Add(nd, np2)
                        .Expand()
                    End With
                End If
            Else
                ' Such root tenant nodes are found by Name when Charges_Shown looks for a
                ' prefilled tenant.
                With TreeView1.Nodes
                    .Add(nd, np2)
                End With
            End If
        Next
        ResumeLayout()
        TChargeBindingSource.RaiseListChangedEvents = True
        TenantBindingSource.RaiseListChangedEvents = True
        Initing = False
        Cursor = Cursors.Default
    End Sub
    Private Sub PropertyBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ValidateActive(Me)
        PropertyBindingSource.EndEdit()
        PropertyTableAdapter.Update(Me._2008dataDataSet._Property)

    End Sub

    Private Sub Charges_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Handle changing the Toolbar
        Static bToolbar As Boolean
        ' bToolbar keeps the last applied label setting between activations. Only a change in
        ' frmMain's menu check redraws the toolbar and resizes the form. Its start value is False,
        ' so a first activation with labels off changes nothing.
        If bToolbar <> frmMain.ShowLabelsToolStripMenuItem.Checked Then
            bToolbar = frmMain.ShowLabelsToolStripMenuItem.Checked
            UpdateToolbar(BindingNavigator1, bToolbar)
            If bToolbar = True Then
                Me.Height = 525
            Else
                Me.Height = 500
            End If
        End If
    End Sub

    Private Sub Charges_ContextMenuChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ContextMenuChanged

    End Sub

    Private Sub frmCharges_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Hide()
        ' frmMain's menus are re-enabled whenever this form closes.
        frmMain.EnableMenus()
    End Sub
    Private Sub frmCharges_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave

    End Sub
    Private Sub Charges_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Open's data connections and loads or creates data.
        bInit = True
        TreeView1.Dock = DockStyle.Fill
        TChargeDataGridView.Dock = DockStyle.Fill
        txtProperty.Location = cmbProperty.Location
        ' Turned off before the fills, so tables are loaded without the dataset checking keys or
        ' relations between them.
        _2008dataDataSet.EnforceConstraints = False

        TenantTableAdapter.Connection.ConnectionString = DataConnection
        UnitTableAdapter.Connection.ConnectionString = DataConnection
        PropertyTableAdapter.Connection.ConnectionString = DataConnection
        TChargeTableAdapter.Connection.ConnectionString = DataConnection
        OtherAcctsTableAdapter.Connection.ConnectionString = DataConnection
        TenantBindingSource.RaiseListChangedEvents = False

        Me.UnitTableAdapter.Fill(Me._2008dataDataSet.Unit)
        Me.TenantTableAdapter.Fill(Me._2008dataDataSet.Tenant)
        Me.PropertyTableAdapter.Fill(Me._2008dataDataSet._Property)
        Me.TChargeTableAdapter.Fill(Me._2008dataDataSet.TCharge)
        Me.OtherAcctsTableAdapter.Fill(Me._2008dataDataSet.OtherAccts)
        ' Posting defaults to the database's Autopost setting.
        ckPost.Checked = frmMain.dbDefaultBindingSource.Current("Autopost")
        UsrAcct1.Type = usrAcct.uType.All
        ' The amount boxes read back currency text, such as the "$20.00" a credit is held to in
        ' txtboxCredit_Validating.
        ReadCurrencyText(Me)
        ' UsrAcct1 and cmbType share one position, and updateformat shows one at a time.
        UsrAcct1.Top = Label1.Top
        UsrAcct1.Left = cmbCharge.Left
        UsrAcct2.Type = usrAcct.uType.All
        UsrAcct2.Left = cmbCharge.Left
        ' The read-only date and type text boxes are laid over the picker and cmbCharge, and shown
        ' in their place for rows that cannot be edited.
        Chg_DateTextBox.Location = Chg_DateDateTimePicker.Location
        Chg_DateTextBox.Size = Chg_DateDateTimePicker.Size
        txtCharge.Location = cmbCharge.Location
        txtCharge.Size = cmbCharge.Size
        cmbType.Left = UsrAcct1.Left
        cmbType.Top = UsrAcct1.Top
        TenantBindingSource.RaiseListChangedEvents = True
        bInit = False
        ' These entries list every CAM row. TenantBindingSource_CurrentChanged replaces them with
        ' the chosen tenant's list.
        For Each R As DataRowView In OtherAcctsBindingSource
            cmbType.Items.Add("CAM " & R("MasterID").ToString & ": " & R("Description"))
        Next
        If cmbType.Items.Count > 0 Then cmbType.SelectedIndex = 0
        ' Sets the default grid view. SetFilter builds the grid filter from these two texts.
        ToolStripComboBox1.Text = "Unposted"
        ToolStripComboBox2.Text = "All"
    End Sub

    Private Sub Charges_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Me.Scroll

    End Sub

    Private Sub Charges_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim P As TreeNode
        Dim y As String
        ' Restores the cursor that INIT or Load may have left as WaitCursor.
        If Cursor.Current Is Cursors.WaitCursor Then Cursor.Current = Cursors.Default
        If cmbCharge.Items.Count > 0 Then cmbCharge.SelectedIndex = 0
        Me.TChargeDataGridView.Visible = Not IsNew
        TreeView1.Visible = IsNew
        If bRecurring Then
            y = "Recurring Charges"
        Else
            y = "One-Time Charge or Credit"
        End If
        SplitContainer2.Panel1.AutoScroll = False
        SplitContainer2.Panel2.AutoScroll = False
        ' New mode builds the tree, starts a blank charge and, if CreateCharge supplied an amount,
        ' preselects that tenant and fills in the charge.
        If SetNew Then
            SplitContainer1.SplitterDistance = 250

            INIT()
            y = "New " & y
            LblStatus.Left = 475
            StartCharge(False)
            Enablesaved()
            If tCharge.Amount <> 0 Then
                Dim bf As Boolean = False
                BindingNavigatorAddNewItem.Enabled = False
                ' A unit's first tenant is the unit node's Tag; further tenants, and tenants at root
                ' level, are nodes keyed by tenant ID.
                For Each Node As TreeNode In TreeView1.Nodes
                    If Node.Name = tCharge.TenantID Then
                        P = Node
                        bf = True
                    Else
                        For Each node1 As TreeNode In Node.Nodes
                            Debug.Print(node1.Text)
                            If node1.Tag = tCharge.TenantID Then
                                P = node1
                                bf = True
                                Exit For
                            ElseIf node1.Nodes.ContainsKey(tCharge.TenantID) Then
                                P = node1.Nodes(tCharge.TenantID)
                                bf = True
                                Exit For
                            End If
                        Next
                    End If
                    If bf Then Exit For
                Next
                ' P is set only when the tenant was found. Otherwise the amount and description
                ' are still filled in, with no tenant selected.
                If Not IsNothing(P) Then
                    TreeView1.SelectedNode = P
                    TreeView1.Select()

                    ' SelectNode copies the tenant and property into the new row.
                    SelectNode(tCharge.TenantID)
                End If
                cmbCharge.Text = "Charge"
                txtboxDebit.Text = tCharge.Amount.ToString
                DescriptionTextBox.Text = tCharge.Description
                ' Text set in code doesn't reach the bound row until the box is left.
                txtboxDebit.DataBindings("Text").WriteValue()
                DescriptionTextBox.DataBindings("Text").WriteValue()

            End If
        Else
            SplitContainer1.SplitterDistance = 400
            LblStatus.Left = 375
            y = "Edit or Reverse " & y
        End If
        Me.Text = y
    End Sub


    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    ''' <summary>
    ''' txtCharge mirrors the choice for the read-only layout. In new mode the choice sets the row
    ''' type to 3 for a charge or 2 for a credit, and for a credit it recomputes MaxCredit.
    ''' </summary>
    Private Sub cmbCharge_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCharge.SelectedIndexChanged
        txtCharge.Text = cmbCharge.Text
        If IsNew Then
            If cmbCharge.Text = "Charge" Then
                TChargeBindingSource.Current("type") = 3
            Else
                TChargeBindingSource.Current("type") = 2
                updatemaxcredit()
            End If
        End If
        updateformat()
    End Sub

    ''' <summary>
    ''' In edit mode, moving to another saved row narrows the tenant list to that row's tenant. That
    ''' reloads the tenant's open charges, and the row's type selects the Charge or Credit layout.
    ''' </summary>
    Private Sub TChargeBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TChargeBindingSource.CurrentChanged
        Dim z As Object
        If TChargeBindingSource.Current Is Nothing Or bInit Then Exit Sub
        If IsNew = False Then
            TenantBindingSource.Filter = "id = '" & TChargeBindingSource.Current("tENANT_id").ToString & "'"
            z = TChargeBindingSource.Current("type")
            If z = -1 OrElse z = 2 Then
                cmbCharge.Text = "Credit"
                UsrAcct2.Account = TChargeBindingSource.Current("Cr_Account")
            Else
                cmbCharge.Text = "Charge"
                If Not IsDBNull(TChargeBindingSource.Current("Account")) Then UsrAcct1.Account = TChargeBindingSource.Current("Account")
            End If
            ' A row without a charge date gets the current date and time.
            If IsDBNull(TChargeBindingSource.Current("CHG_DATE")) Then TChargeBindingSource.Current("CHG_DATE") = Now
        End If
        updateformat()
    End Sub

    Private Sub PropertyBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertyBindingSource.CurrentChanged
        If PropertyBindingSource Is Nothing Then Exit Sub

    End Sub

    Private Sub TreeView1_NodeMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        Dim x As String

        ' A unit node with no tenant has a Tag of Nothing, which VB compares equal to "". Its
        ' Name, the unit ID, is then passed to SelectNode, whose tenant search finds no row.
        If e.Node.Text = "" Or (e.Node.Tag = "" And e.Node.Name = "") Then
            Exit Sub
        End If
        ' Root nodes are ignored, so a click acts only on unit nodes and tenant nodes below them.
        If e.Node.Parent Is Nothing Then Exit Sub


        ' A unit node with a tenant holds the tenant ID in its Tag; an additional tenant node
        ' holds it in its Name.
        If Not e.Node.Tag = "" Then
            x = e.Node.Tag.ToString
        Else
            x = e.Node.Name.ToString
        End If
        SelectNode(x)
    End Sub

    Private Sub BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorSaveItem.Click
        finishcharge()
        ' In new mode Save also closes the form.
        If IsNew Then Me.Close()
    End Sub

    Private Sub btnReports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReports.Click
        frmMain.DisplayReports("Receivables", "AllCharges", "", False, -1, -1, -1, False)
    End Sub

    Private Sub btnSaveAndNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndNew.Click
        'Save  New Charge and Start a new one
        finishcharge()
        ' Saves, then starts another blank row in the same mode. The new row has no tenant until
        ' one is picked again.
        StartCharge(bRecurring)
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        StartCharge(bRecurring)
    End Sub

    Private Sub TChargeDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TChargeDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Runs whenever the current tenant changes. It points both account controls at the tenant's
    ''' group and property, limits Charges to the tenant's open charges (type 3 or above 5, not
    ''' fully applied) and OtherAccts to its CAM rows, and then rebuilds cmbType and aryCharge from
    ''' them.
    ''' </summary>
    Private Sub TenantBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TenantBindingSource.CurrentChanged
        Dim Cur As Decimal
        Dim Y, x As String
        Dim c As Long
        If IsDBNull(TenantBindingSource.Current) Then Exit Sub
        If TenantBindingSource.Current Is Nothing Then Exit Sub
        UsrAcct1.GroupID = TenantBindingSource.Current("Group_ID")
        UsrAcct1.PropertyID = TenantBindingSource.Current("Property_ID")
        UsrAcct2.GroupID = TenantBindingSource.Current("Group_ID")
        UsrAcct2.PropertyID = TenantBindingSource.Current("Property_ID")
        Charges.RaiseListChangedEvents = False
        Charges.Filter = "Tenant_id ='" & TenantBindingSource.Current("ID").ToString & "' and (type > 5 OR TYPE = 3) and AmtApplied < Charge"
        Charges.RaiseListChangedEvents = True
        OtherAcctsBindingSource.Filter = "Tenant_id ='" & TenantBindingSource.Current("ID").ToString & "' and CAM"

        ' One slot more than the number of open charges.
        ReDim aryCharge(Charges.Count)
        c = 0
        Y = "Rent"
        ' Condo books list the prepaid entry as "Prepaid Assessment" instead of "Prepaid Rent".
        If frmMain.CheckBookBindingSource.Current("Business") = uBusType.Condo Then Y = "Assessment"


        With cmbType
            .Items.Clear()
            For Each R As DataRowView In Charges
                Cur = R("Charge") - R("AmtApplied")
                If MaxCredit = 0 Then MaxCredit = Cur
                If Not IsDBNull(R("Post_Date")) Then
                    ' This text format must match the one updateformat rebuilds for a saved
                    ' credit, and the text finishcharge and updatemaxcredit look up in aryCharge.
                    x = CDate(R("Post_Date")).ToShortDateString & " " & getchargetype(R("Type")) & ": " & Cur.ToString("c2")
                    .Items.Add(x)
                    With aryCharge(c)
                        .ID = R("RecNum")
                        .Description = x
                        .GUID = R("ID")
                        .Amount = Cur
                    End With
                    c += 1
                End If
            Next
            ' The prepaid entry is always added, so the list is never empty when SelectedIndex is
            ' set to 0 below.
            .Items.Add("Prepaid " & Y)

            OtherAcctsBindingSource.MoveFirst()
            For Each R As DataRowView In OtherAcctsBindingSource

                ' finishcharge reads the MasterID back from the text between "Prepaid CAM " and
                ' the colon.
                x = "Prepaid CAM " & R("MasterID").ToString & ":" & R("CAM_TITLE")
                .Items.Add(x)
                c += 1
            Next
            ' Selecting the first entry raises cmbType_SelectedIndexChanged, which recomputes
            ' MaxCredit.
            .SelectedIndex = 0
        End With
    End Sub

    Private Sub txtboxDebit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtboxDebit.TextChanged
        Enablesaved()
    End Sub

    Private Sub cmbType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbType.SelectedIndexChanged
        updatemaxcredit()

    End Sub

    Private Sub DescriptionTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescriptionTextBox.TextChanged
        Enablesaved()
    End Sub

    Private Sub txtboxCredit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtboxCredit.TextChanged
        Enablesaved()
    End Sub
    ''' <summary>
    ''' In new mode the save buttons are enabled when both amount boxes parse as numbers, at least
    ''' one of them is nonzero, and the description is not blank. If either box does not parse, the
    ''' buttons keep their current state. Add and Delete are enabled only while there is nothing
    ''' ready to save and a tenant is chosen.
    ''' </summary>
    Sub Enablesaved()
        ' Only enable if all required info is entered
        If IsNew Then
            If IsNumeric(txtboxCredit.Text) And IsNumeric(txtboxDebit.Text) Then
                ' A credit of 0, a debit of 150 and the description "Rent" enable saving.
                If ((CDec(txtboxCredit.Text) <> 0) Or CDec(txtboxDebit.Text) <> 0) And (DescriptionTextBox.Text.Trim.Length > 0) Then
                    btnSaveAndNew.Enabled = True
                    BindingNavigatorSaveItem.Enabled = True
                Else
                    btnSaveAndNew.Enabled = False
                    BindingNavigatorSaveItem.Enabled = False
                End If
            End If
        End If
        btnCancel.Enabled = IsNew
        If IsNew Then
            BindingNavigatorAddNewItem.Enabled = IsNew And Not btnSaveAndNew.Enabled And Tenant_NameTextBox.Text.Trim.Length > 0
            BindingNavigatorDeleteItem.Enabled = BindingNavigatorAddNewItem.Enabled
        End If
    End Sub

    ''' <summary>
    ''' A credit for a listed charge is held to that charge's remaining balance. With MaxCredit 200,
    ''' a typed 250 becomes 200 in currency format. Prepaid credits are not capped.
    ''' </summary>
    Private Sub txtboxCredit_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtboxCredit.Validating
        If cmbCharge.Text = "Credit" Then
            If cmbType.Text <> "Prepayment" Then
                If IsNumeric(txtboxCredit.Text) Then
                    If CDec(txtboxCredit.Text) > MaxCredit And Not cmbType.Text.Contains("Prepaid") Then
                        txtboxCredit.Text = MaxCredit.ToString("c2")
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If TChargeBindingSource.Current Is Nothing Then Exit Sub
        ' The row is removed and the change is saved to the database at once, then the table is
        ' refilled.
        TChargeBindingSource.RemoveCurrent()
        SuspendLayout()
        ValidateActive(Me)
        TChargeBindingSource.EndEdit()
        TChargeTableAdapter.Update(Me._2008dataDataSet.TCharge)
        TChargeTableAdapter.Fill(Me._2008dataDataSet.TCharge)
        ResumeLayout()
    End Sub
    ''' <summary>
    ''' Builds the grid filter from the group, types above 1, and optionally the property selected
    ''' in frmMain. The status box adds a PostStatus test and picks the date column: Post_date for
    ''' posted rows, Chg_Date otherwise. The period box adds an inclusive date range ending at
    ''' gPostingDate.
    ''' </summary>
    Public Sub SetFilter()
        Dim x As String = "Group_ID = '" & frmMain.CheckBookBindingSource.Current("ID").ToString & "' and type >1 "
        Dim x1 As String
        If CurrentProperty.Checked AndAlso frmMain.PropertyBindingSource.Current IsNot Nothing Then
            x = x & " and Property_ID = '" & frmMain.PropertyBindingSource.Current("ID").ToString & "'"
        End If
        x1 = ""
        Select Case ToolStripComboBox1.Text
            Case "All"
                x1 = "Chg_Date"
            Case "Unposted"
                x = x & " and PostStatus=0"
                x1 = "Chg_Date"
            Case "Posted"
                x = x & " and PostStatus=1"
                x1 = "Post_date"
        End Select
        Select Case ToolStripComboBox2.Text
            Case "All"
            Case "Current Month"
                ' Dates are written as MM/dd/yyyy with the invariant culture because DataView
                ' filter # literals are read in that form.
                x = x & " and " & x1 & " < = #" & gPostingDate.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and " & x1 & " >= #" & FirstOfMonth(gPostingDate).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
            Case "Current Quarter"
            Case "Current Year"
                ' Current Year runs from January 1 of gPostingDate's year.
                x = x & " and " & x1 & " < = #" & gPostingDate.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and " & x1 & " >= #1/1/" & gPostingDate.Year.ToString & "#"
        End Select
        TChargeBindingSource.Filter = x
    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        SetFilter()
    End Sub

    Private Sub ToolStripComboBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.Click

    End Sub

    Private Sub ToolStripComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.SelectedIndexChanged
        SetFilter()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Discards the pending edit and starts a new blank row in the same mode.
        Try
            TChargeBindingSource.CancelEdit()
            StartCharge(bRecurring)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnVoid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVoid.Click
        Try
            ' With Accounting_Method 0 the row is simply deleted and saved. Otherwise
            ' CreateChargeReversal is called with the current row, the post setting and
            ' Date.MinValue.
            If frmMain.CheckBookBindingSource.Current("Accounting_Method") = 0 Then
                TChargeBindingSource.RemoveCurrent()
                SuspendLayout()
                ValidateActive(Me)
                TChargeBindingSource.EndEdit()
                TChargeTableAdapter.Update(Me._2008dataDataSet.TCharge)
                TChargeTableAdapter.Fill(Me._2008dataDataSet.TCharge)
                ResumeLayout()

            Else
                CreateChargeReversal(TChargeBindingSource.Current, ckPost.Checked, Date.MinValue)
            End If
        Catch ex As Exception
            ' Nothing is reversed: the user is told, and the transaction is listed again.
            Me._2008dataDataSet.TCharge.RejectChanges()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Reverse")
        End Try
    End Sub

    Private Sub ToolStripSeparator3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSeparator3.Click

    End Sub

    Private Sub CurrentProperty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentProperty.Click
        AllProperties.Checked = False
        SetFilter()
    End Sub

    Private Sub AllProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllProperties.Click
        CurrentProperty.Checked = False
        SetFilter()
    End Sub

    Private Sub ToolStripComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.Click

    End Sub
    ''' <summary>
    ''' Sets MaxCredit from the aryCharge entry whose description equals the cmbType text. If no
    ''' entry matches, as with prepaid entries, MaxCredit keeps its previous value.
    ''' </summary>
    Sub updatemaxcredit()
        Dim x As Long
        If cmbCharge.Text = "Credit" Then
            For x = 0 To UBound(aryCharge) - 1
                If aryCharge(x).Description = cmbType.Text Then MaxCredit = aryCharge(x).Amount
            Next

        End If
    End Sub
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect

    End Sub

    ''' <summary>
    ''' Takes a tenant ID string, which New Guid must be able to parse. With the tenant filter
    ''' cleared, it finds the tenant and its property and copies name, unit, property, group, tenant
    ''' ID and gPostingDate into the current TCharge row. Moving the tenant position raises
    ''' TenantBindingSource_CurrentChanged, which rebuilds the credit list for this tenant. If the
    ''' tenant is not found, the row is left as it was.
    ''' </summary>
    Private Sub SelectNode(ByVal strGUID As String)
        Dim x As Integer
        Dim PropID As Guid
        Dim tenID As Guid = New Guid(strGUID)
        tenID = New Guid(strGUID)
        ' The filter is cleared so that Find searches all tenants, including one narrowed away in
        ' edit mode.
        TenantBindingSource.RemoveFilter()
        x = TenantBindingSource.Find("ID", tenID.ToString)

        If x > -1 Then
            TenantBindingSource.Position = x
            If TenantBindingSource.Current Is Nothing Then Exit Sub
            PropID = New Guid(TenantBindingSource.Current("Property_ID").ToString)
            PropertyBindingSource.RemoveFilter()
            x = PropertyBindingSource.Find("ID", PropID)
            PropertyBindingSource.Position = x
            ' The display name falls back to the business name when it is null.
            If IsDBNull(TenantBindingSource.Current("DisplayName")) Then
                Tenant_NameTextBox.Text = TenantBindingSource.Current("Business_name").ToString
            Else
                Tenant_NameTextBox.Text = TenantBindingSource.Current("DisplayName").ToString
            End If

            Unit_nbrTextBox.Text = TenantBindingSource.Current("Unit_nbr").ToString
            txtProperty.Text = PropertyBindingSource.Current("Property_name").ToString
            Chg_DateTextBox.Text = Now.ToShortDateString

            With TChargeBindingSource
                .Current("Tenant_Name") = Tenant_NameTextBox.Text
                .Current("uNIT_NBR") = TenantBindingSource.Current("Unit_nbr").ToString

                .Current("Property_name") = PropertyBindingSource.Current("Property_name").ToString
                .Current("Property_ID") = PropID
                .Current("Group_ID") = PropertyBindingSource.Current("Group_ID")
                .Current("Tenant_id") = tenID
                .Current("CHG_DATE") = gPostingDate
            End With
        End If
        ' Only new mode refreshes the layout here, after a tenant has been chosen.
        If IsNew Then updateformat()
    End Sub

End Class
