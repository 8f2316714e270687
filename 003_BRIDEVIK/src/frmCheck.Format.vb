Imports System.Data.SqlClient
Partial Public Class frmCheck
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Rebuilds the combo's items from GLAcctsBindingSource after narrowing it by StrType, so the
    ''' list holds only what the filter lets through.
    ''' </summary>
    Private Sub FillCombo(ByRef combo As ComboBox, ByVal StrType As String)
        Dim rv As DataRowView
        Dim iLow As Long
        Dim iHigh As Long
        ' Any StrType other than "Cash" or "Expense" sets no filter, so GLAcctsBindingSource keeps
        ' whatever filter it already had.
        Select Case StrType
            Case "Cash"
                ' Keeps the current property's accounts whose DefaultCash column is true; the
                ' property ID is put inside quotes to match it as text.
                Me.GLAcctsBindingSource.Filter = "Property_ID = '" & frmMain.PropertyBindingSource.Current("ID").ToString & "'and DefaultCash"
            Case "Expense"
                ' The checkbook's expense range gives the bounds for the filter built below.
                iLow = frmMain.CheckBookBindingSource.Current("Expense_Low")
                iHigh = frmMain.CheckBookBindingSource.Current("Expense_High")
                ' Both bounds are exclusive: with Expense_Low 5000 and Expense_High 5999, accounts
                ' 5001 to 5998 pass, and 5000 and 5999 are left out.
                Me.GLAcctsBindingSource.Filter = "Property_ID = '" & frmMain.PropertyBindingSource.Current("ID").ToString & "'and (Account > " & iLow.ToString & " and Account < " & iHigh.ToString & ")"
            Case "All"
        End Select

        With combo
            .Items.Clear()
            ' Looping over the binding source visits only the rows that pass its current filter,
            ' in its current sort order.
            For Each rv In Me.GLAcctsBindingSource
                ' Each item is text such as "5100 - Repairs", so the combo stores no row reference
                ' and any later use has to split the account back out of the text.
                .Items.Add(rv("Account").ToString & " - " & rv("Description").ToString)
            Next
            ' An empty filtered list leaves nothing selected, because Clear has already reset the
            ' selection.
            If .Items.Count > 0 Then .SelectedIndex = 0

        End With
    End Sub

    ''' <summary>
    ''' Sets every control in two passes: first a default state, then overrides for a new check or
    ''' for a saved one, followed by shared settings driven by lHighlight and lVoidedColor.
    ''' </summary>
    Public Sub UpdateFormat()
        Dim bEnabled As Boolean = True
        ' Back colour for the check number, address, memo and account boxes; the new-check path
        ' never assigns it, so there it keeps the default Color value.
        Dim lVoidedColor As Color
        ' True when the check's fields may be typed into; it makes the address and memo boxes
        ' writable, shows the balance group and hides the print and post dates.
        Dim lHighlight As Boolean

        Dim bEDIT As Boolean, bOPEN As Boolean, bVoid As Boolean, bIsPrinted As Boolean
        Dim sType As String

        'Default Items
        btnAddItem.Enabled = False
        btnDeleteItem.Enabled = False
        BindingNavigatorMoveFirstItem.Visible = Not IsNew
        BindingNavigatorMovePreviousItem.Visible = Not IsNew
        lblCons.Visible = Not IsNew
        cmbConsolidated.Visible = IsNew

        BindingNavigatorPositionItem.Visible = Not IsNew
        ' The record count and its separators need both a saved check and the Edit_Payables right.
        BindingNavigatorCountItem.Visible = Not IsNew And gUser.Edit_Payables
        BindingNavigatorSeparator1.Visible = Not IsNew And gUser.Edit_Payables
        BindingNavigatorMoveNextItem.Visible = Not IsNew
        BindingNavigatorMoveLastItem.Visible = Not IsNew
        BindingNavigatorSeparator2.Visible = Not IsNew And gUser.Edit_Payables
        BindingNavigatorAddNewItem.Visible = IsNew And gUser.Edit_Payables

        ToolStripLabel1.Visible = Not IsNew
        ToolStripDropDownButton1.Visible = Not IsNew

        BindingNavigatorDeleteItem.Visible = False

        btnSaveAndNew.Visible = IsNew And gUser.Edit_Payables
        btnSave.Visible = gUser.Edit_Payables
        btnEdit.Visible = Not IsNew And gUser.Edit_Payables
        btnClear.Visible = IsNew And gUser.Edit_Payables

        ' This setting is overwritten near the end of the method, where Panel1 follows
        ' Edit_Accounting.
        If gUser.Edit_Payables = False Then SplitContainer2.Panel1.Enabled = False

        ToolStripSeparator2.Visible = IsNew
        ToolStripTextBox1.Visible = IsNew
        ToolStripLabel2.Visible = IsNew
        btnVendor.Visible = IsNew

        ' These grid choices are provisional; both branches below set the grids again.
        InvoicesDataGridView.Visible = (ComboBox1.Text = "Invoice")
        WorkOrderDataGridView.Visible = (ComboBox1.Text = "Work Order")
        VendorDataGridView.Visible = IsNew
        OwnerDataGridView.Visible = (ComboBox1.Text = "Owner")
        ChecksDataGridView.Visible = Not IsNew

        UsrCheckItems2.Enable = False
        btnVoid.Enabled = False
        UsrAcct1.Visible = IsNew
        Cash_AcctTextBox.Visible = False
        Print_DateTextBox.Visible = False
        printdate.Visible = False

        Post_dateTextBox.Visible = False
        postdate.Visible = False

        sType = ComboBox1.Text
        Check_NbrTextBox.Visible = True

        Vendor_NameTextBox1.ReadOnly = False
        ReconciledCheckBox.Visible = False
        lbRecon.Visible = False

        Due_DateDateTimePicker.Visible = IsNew
        Due_DateTextBox.Visible = Not IsNew

        ckPost.Visible = False
        btnReprint.Visible = False
        btnPrintCheck.Visible = False

        'Updates
        If IsNew Then
            ' Cash balances are refreshed only when a new check is being entered.
            GetCashBalances()

            btnSave.Text = "&Save && Close"
            Label5.Visible = False
            txtStatus.Visible = False

            UsrCheckItems2.Enable = True
            Check_NbrTextBox.BackColor = Color.White
            gbBalance.Visible = True

            'Which DataGrid do we need?
            OwnerDataGridView.Visible = (sType = "Owner")
            ' Type text selects the picker grid: "Management" shows properties, and "Regular",
            ' "Permanent (Template)" and "Percent" all show vendors.
            PropertyDataGridView.Visible = (sType = "Management")
            VendorDataGridView.Visible = (sType = "Regular") Or (sType = "Permanent (Template)") Or (sType = "Percent")
            ' A template has no check number or date; it uses the period combo instead.
            Check_NbrTextBox.Visible = Not (sType = "Permanent (Template)")

            cmbPeriod.Visible = (sType = "Permanent (Template)")

            Due_DateDateTimePicker.Visible = Not (sType = "Permanent (Template)")
            Due_DateDateTimePicker.Enabled = Not (sType = "Permanent (Template)")

            Due_DateLabel.Visible = True

            'Which DataGrid do we need?
            ChecksDataGridView.Visible = False
            TreeView1.Visible = (sType = "Tenant")

            Vendor_NameTextBox1.Visible = True
            ckPost.Visible = (gUser.Edit_Posting And Not (sType = "Permanent (Template)"))

            Vendor_NameTextBox1.BackColor = Color.White

            cmbPeriod.Visible = sType = "Permanent (Template)"
            If cmbPeriod.Visible Then 'Template
                Due_DateLabel.Text = "Period:"
                Check_NbrTextBox.Text = ""
            Else
                'New so goto New# field
                Due_DateLabel.Text = "Date:"
                ' A non-template check is given the next number for the group and the cash account
                ' chosen in UsrAcct1, so that account must be set before this runs.
                Check_NbrTextBox.Text = GetNextCheckNumber(guGroupID, UsrAcct1.Account)
            End If
            btnEdit.Visible = False


            lHighlight = True
            LblStatus.Visible = False
            txtType.Visible = False
            ComboBox1.Visible = True

            ' The checkbook's PrintChecks column sets the default payment mode; a null value means
            ' not printed, which selects RadioButton2.
            If Not IsDBNull(frmMain.CheckBookBindingSource.Current("PrintChecks")) Then
                RadioButton1.Checked = frmMain.CheckBookBindingSource.Current("PrintChecks")
            Else
                RadioButton1.Checked = False
            End If
            RadioButton2.Checked = Not RadioButton1.Checked
            ' Recomputes the earlier ckPost setting so that posting is offered only for the
            ' non-printing mode, to users with Edit_Posting, and never for templates.
            ckPost.Visible = RadioButton2.Checked And gUser.Edit_Posting And Not (sType = "Permanent (Template)")

            UsrAcct1.Enable = True

        Else
            '######################## If this ID exists then we are in edit mode #####################################
            btnSave.Text = "&Save"
            ' A saved check shows its type as read-only text instead of the type combo.
            txtType.Visible = True
            ComboBox1.Visible = False

            btnEdit.Visible = True
            btnEdit.Enabled = False
            PropertyDataGridView.Visible = False
            OwnerDataGridView.Visible = False
            VendorDataGridView.Visible = False
            ChecksDataGridView.Visible = True
            TreeView1.Visible = False
            LblStatus.Visible = True
            ReconciledCheckBox.Visible = True
            lbRecon.Visible = True
            Check_NbrTextBox.Visible = True
            Check_NbrLabel.Visible = True
            Check_NbrTextBox.BackColor = RectangleShape1.BackColor
            BindingNavigatorDeleteItem.Visible = True

            ' These four flags are computed from the current row and pick exactly one of the
            ' status branches below.
            bOPEN = False
            bIsPrinted = False
            bVoid = False
            bEDIT = False

            UsrCheckItems2.Edit = False

            ' A saved check of Type 3 is treated as a template, so the period combo is shown.
            cmbPeriod.Visible = ChecksBindingSource.Current("Type") = 3

            If cmbPeriod.Visible Then
                Due_DateLabel.Visible = True
                Due_DateLabel.Text = "Period:"
                txtStatus.Visible = False
                Label5.Visible = False
            Else
                Due_DateLabel.Text = "Date:"
            End If

            ' VB's Or evaluates both sides; when Poststatus is null or the check is a template,
            ' all four flags stay False, and the check lands in the editable "Not Posted, Not
            ' Printed" branch.
            If IsDBNull(ChecksBindingSource.Current("Poststatus")) Or ChecksBindingSource.Current("Type") = 3 Then
                bEDIT = False
            Else
                If IsDBNull(ChecksBindingSource.Current("Post")) Then
                    bEDIT = False
                Else
                    'Poststatus represent where a check is in the process of being payed/posted
                    If ChecksBindingSource.Current("Poststatus") = 1 Then 'Posted and/or voided
                        ' Poststatus 1 sets bEDIT, 2 sets bVoid and 3 sets bOPEN; any other value
                        ' leaves all three False.
                        bEDIT = True
                    ElseIf ChecksBindingSource.Current("Poststatus") = 2 Then 'Voided
                        bVoid = True
                    ElseIf ChecksBindingSource.Current("Poststatus") = 3 Then 'Posted
                        bOPEN = True
                    End If
                End If

                ' OrElse stops at a null Print value, so a null counts as printed and is never
                ' compared with True.
                If IsDBNull(ChecksBindingSource.Current("Print")) OrElse ChecksBindingSource.Current("Print") = True Then 'Printed
                    bIsPrinted = True
                End If
            End If

            'Void
            If bVoid Then
                ' The void case is checked first, so a voided check can never reach the editable
                ' branches.
                txtStatus.Text = "Voided"
                LblStatus.Text = "It cannot be edited, deleted or reprinted."

                lHighlight = False

                UsrAcct1.Visible = False
                lVoidedColor = RectangleShape1.BackColor
                Cash_AcctTextBox.Visible = True
                Due_DateDateTimePicker.Visible = False
                Due_DateTextBox.Visible = True

                Vendor_NameTextBox1.Visible = True

                BindingNavigatorDeleteItem.Enabled = False


            ElseIf Not bEDIT And Not bIsPrinted Then
                ' Only a check that is neither printed nor flagged by Poststatus 1 gets writable
                ' fields and editable line items.
                lHighlight = True

                btnAddItem.Enabled = True
                btnDeleteItem.Enabled = True
                btnPrintCheck.Visible = True
                btnPrintCheck.Enabled = True

                UsrCheckItems2.Enable = True
                UsrCheckItems2.Edit = True

                BindingNavigatorDeleteItem.Visible = True
                lVoidedColor = Color.White
                Due_DateDateTimePicker.Visible = True
                Due_DateTextBox.Visible = False
                txtStatus.Text = "Not Posted, Not Printed"
                LblStatus.Text = "It can be edited, deleted or printed."

                UsrAcct1.Visible = True

                Due_DateDateTimePicker.Visible = True
                Due_DateTextBox.Visible = False

                Vendor_NameTextBox1.Visible = True
                Vendor_NameTextBox1.ReadOnly = True
                Vendor_NameTextBox1.BackColor = RectangleShape1.BackColor

                BindingNavigatorDeleteItem.Enabled = bEnabled And gUser.Edit_Payables
                btnVoid.Enabled = False

            ElseIf Not bEDIT And bIsPrinted Then
                ' A printed but unposted check keeps the item buttons and offers reprint, but its
                ' header fields stay read-only.
                btnAddItem.Enabled = True
                btnDeleteItem.Enabled = True
                btnPrintCheck.Visible = True
                btnReprint.Visible = True
                btnPrintCheck.Enabled = True
                txtStatus.Text = "Not Posted but Printed"
                LblStatus.Text = "It can be voided or reprinted."

                lHighlight = False

                UsrAcct1.Visible = False
                lVoidedColor = RectangleShape1.BackColor
                Cash_AcctTextBox.Visible = True
                Due_DateDateTimePicker.Visible = False
                Due_DateTextBox.Visible = True

                Vendor_NameTextBox1.Visible = True
                btnVoid.Enabled = False
                BindingNavigatorDeleteItem.Enabled = bEnabled And gUser.Edit_Payables
            ElseIf bOPEN Then
                txtStatus.Text = "Posted to A/P"
                LblStatus.Text = "It can be voided."

                lHighlight = False

                UsrAcct1.Visible = False
                lVoidedColor = RectangleShape1.BackColor
                Cash_AcctTextBox.Visible = True
                Due_DateDateTimePicker.Visible = False
                Due_DateTextBox.Visible = True

                Vendor_NameTextBox1.Visible = True
                btnVoid.Enabled = bEnabled And gUser.Edit_Payables
            Else
                ' Reached only when bEDIT is set, which means Poststatus 1.
                btnPrintCheck.Visible = True
                btnReprint.Visible = True
                btnPrintCheck.Enabled = True

                txtStatus.Text = "Posted and Printed"

                LblStatus.Text = "It can be voided or reprinted."

                lHighlight = False

                UsrAcct1.Visible = False
                lVoidedColor = RectangleShape1.BackColor
                Cash_AcctTextBox.Visible = True
                Due_DateDateTimePicker.Visible = False
                Due_DateTextBox.Visible = True
                Vendor_NameTextBox1.Visible = True
                btnVoid.Enabled = bEnabled And gUser.Edit_Payables
                BindingNavigatorDeleteItem.Enabled = False
            End If

            Check_NbrTextBox.Visible = txtType.Text <> "Permanent(Template)"

            ' The date picker shows only when the check number shows and the read-only date box
            ' was not chosen by a status branch.
            Due_DateDateTimePicker.Visible = Check_NbrTextBox.Visible And Not Due_DateTextBox.Visible
            Due_DateDateTimePicker.Enabled = Not bEDIT And Due_DateDateTimePicker.Visible
            Due_DateLabel.Visible = Check_NbrTextBox.Visible Or cmbPeriod.Visible

            ' The cash account text shows only when bEDIT is set, and the consolidated combo takes
            ' its place in every other case.
            Cash_AcctTextBox.Visible = bEDIT
            cmbConsolidated.Visible = Not Cash_AcctTextBox.Visible
            LblStatus.Visible = True

            ' The balance group appears only for the editable status.
            gbBalance.Visible = lHighlight

        End If
        ' These lines run last, so both panels end up following Edit_Accounting whatever was set
        ' above.
        SplitContainer2.Panel2.Enabled = gUser.Edit_Accounting
        SplitContainer2.Panel1.Enabled = gUser.Edit_Accounting
        lblCons.Visible = Not cmbConsolidated.Visible

        Check_NbrLabel.Visible = Check_NbrTextBox.Visible
        ' Like the colour and visibility lines after it, this applies to both new and saved
        ' checks.
        Vendor_Addr1TextBox.ReadOnly = Not lHighlight
        Vendor_Addr2TextBox.ReadOnly = Not lHighlight
        Vendor_CityStateTextBox.ReadOnly = Not lHighlight
        Vendor_ZipTextBox.ReadOnly = Not lHighlight
        MemoTextBox.ReadOnly = Not lHighlight
        Vendor_AccountTextBox.ReadOnly = Not lHighlight

        ' Only the check number and vendor boxes take lVoidedColor; in the editable branch that is
        ' White, and in the read-only branches it is the rectangle's colour.
        Check_NbrTextBox.BackColor = lVoidedColor
        Vendor_Addr1TextBox.BackColor = lVoidedColor
        Vendor_Addr2TextBox.BackColor = lVoidedColor
        Vendor_CityStateTextBox.BackColor = lVoidedColor
        Vendor_ZipTextBox.BackColor = lVoidedColor
        MemoTextBox.BackColor = lVoidedColor
        Vendor_AccountTextBox.BackColor = lVoidedColor

        Vendor_AccountTextBox.ForeColor = Color.Black
        Check_NbrTextBox.ForeColor = Color.Black
        Vendor_Addr1TextBox.ForeColor = Color.Black
        Vendor_Addr2TextBox.ForeColor = Color.Black
        Vendor_CityStateTextBox.ForeColor = Color.Black
        Vendor_ZipTextBox.ForeColor = Color.Black
        MemoTextBox.ForeColor = Color.Black
        Check_NbrTextBox.ForeColor = Color.Black


        ' Print and post dates are shown only for read-only checks, where they have been recorded.
        Print_DateTextBox.Visible = Not lHighlight
        printdate.Visible = Not lHighlight
        Post_dateTextBox.Visible = Not lHighlight
        postdate.Visible = Not lHighlight

        CheckBox1.Enabled = lHighlight
    End Sub

    ''' <summary>
    ''' StrType "Miscellaneous", "Check" and "Credit Memo" map to Type 0, 1 and 2; any other text
    ''' leaves typeINT at its default of 0.
    ''' </summary>
    Public Sub StartNewDisbursement(ByVal StrType As String)
        Dim typeINT As Integer
        Dim rvCheck As DataRowView

        IsNew = True
        ' A new check not saved yet is dropped, not kept as a blank check row.
        Me.ChecksBindingSource.CancelEdit()
        Dim rvNew As Object = Me.ChecksBindingSource.AddNew()
        ' Mono leaves Current on the row before.
        If Me.ChecksBindingSource.Current IsNot rvNew Then Me.ChecksBindingSource.Position = Me.ChecksBindingSource.IndexOf(rvNew)

        ' A fresh GUID keys the new check before the item filter is built from it.
        Me.ChecksBindingSource.Current("ID") = System.Guid.NewGuid
        ' Filtering items on the new ID shows an empty item list, because no item yet refers to
        ' it.
        Me.CheckItemsBindingSource.Filter = "Check_ID='" & Me.ChecksBindingSource.Current("ID").ToString & "'"
        Vendor_AccountTextBox.AutoCompleteCustomSource.Clear()
        ' The vendor is reset so that no earlier selection carries over to the new check.
        VendorID = System.Guid.Empty

        Select Case StrType
            Case "Miscellaneous"
                typeINT = 0
            Case "Check"
                typeINT = 1
                ' ComboBox1.Text must be set before UpdateFormat runs, because that method reads
                ' it to choose the vendor grid.
                Me.ComboBox1.Text = "Regular"
                ' Only a "Check" start fills the vendor-name autocomplete; the other types keep
                ' the list emptied above.
                For Each rvCheck In Me.VendorBindingSource
                    Vendor_AccountTextBox.AutoCompleteCustomSource.Add(rvCheck("Vendor_Name").ToString)
                Next
            Case "Credit Memo"
                typeINT = 2
        End Select

        ChecksBindingSource.Current("Type") = typeINT

        'Default parameters
        Me.Due_DateDateTimePicker.Value = modGeneral.gPostingDate

        ' UpdateFormat runs after IsNew, the type and the due date are set, since it reads them to
        ' lay out the form.
        UpdateFormat()

        ' Checkbook_Name comes from the checkbook current in the main form, so that checkbook must
        ' be selected first.
        Me.Text = "New " & StrType & " for Checkbook '" & frmMain.CheckBookBindingSource.Current("Checkbook_Name") & "'"
        lblwords.Text = ""
        If typeINT <> 3 Then
            'This is not a template
            Check_NbrTextBox.Text = GetNextCheckNumber(guGroupID, UsrAcct1.Account)
            ' NextCheck keeps the number that was suggested for this check.
            NextCheck = Check_NbrTextBox.Text
        Else
            'This is a template
        End If
        ' Line items can be added straight away, and the item control is cleared of any earlier
        ' check's lines.
        btnAddItem.Enabled = True
        Me.UsrCheckItems2.Clear()
    End Sub

#Region "Set Property Variables"
    ''' <summary>
    ''' Gets or sets NewType directly, with no checks.
    ''' </summary>
    Public Property SetType() As String
        Get
            Return NewType
        End Get
        Set(ByVal value As String)
            NewType = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets bSetNew directly, with no checks.
    ''' </summary>
    Public Property SetNew() As Boolean
        Get
            Return bSetNew
        End Get
        Set(ByVal Value As Boolean)
            bSetNew = Value
        End Set
    End Property
#End Region


    Private Sub Check_Activated(sender As Object, e As System.EventArgs)
        'THIS GETS CALLED EVERYTIME FORM IS CLICKED TO BRING IT TO FRONT!
    End Sub

    Private Sub frmCheck_ForeColorChanged(sender As Object, e As System.EventArgs) Handles Me.ForeColorChanged

    End Sub
    Private Sub frmCheck_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Mono's validation of the bound boxes cancels the close, which left the window hidden and stale.
        e.Cancel = False
        ' After the form hides, the main window's menus are enabled again.
        Me.Hide()
        frmMain.EnableMenus()
    End Sub

    ''' <summary>
    ''' Handles both the form's keys and UsrAcct1's keys, and acts only while a new check is being
    ''' entered.
    ''' </summary>
    Private Sub frmCheck_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown, UsrAcct1.KeyDown
        Dim sAcct, sdesc As String

        If IsNew Then
            ' Comparison binds tighter than And, so this means Alt held and the key being I.
            If e.Alt And e.KeyCode = Keys.I Then
                sdesc = ""
                ' The account comes from the vendor's current YTD row when it has one.
                If Not IsDBNull(VendorYTDBindingSource.Current("GLAccount")) Then
                    sAcct = VendorYTDBindingSource.Current("GLAccount")
                Else
                    ' Otherwise it falls back to the checkbook's Expense_Low, so a low bound of
                    ' 5000 gives the account "5000".
                    sAcct = frmMain.CheckBookBindingSource.Current("Expense_Low")
                End If
                If Not IsDBNull(VendorYTDBindingSource.Current("Description")) Then sdesc = VendorYTDBindingSource.Current("Description")

                ' Adds a line with amount 0 and empty extra fields; the description is empty when
                ' the YTD row has none.
                UsrCheckItems2.Add(sAcct, sdesc, 0, "", "")
            End If
        End If
    End Sub

End Class
