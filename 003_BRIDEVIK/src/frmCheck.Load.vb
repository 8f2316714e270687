' Sets up the check-writing form for the checkbook and property currently selected on FrmMain.
' Load points every table adapter at one connection, sets filters and sorts, fills the tables,
' lays out the panels and grids, and picks the default cash account. Shown then either starts a
' new disbursement or lists existing checks, and shows cash balances for the account picked.
' Afterwards the event handlers keep the save buttons and the amount in words in step with what is
' typed, and load the vendor details and item rows for whichever vendor or check becomes current.
' The handlers share the IsNew state and FrmMain's current checkbook and property rows, read from
' their "ID" columns.
#Region "Imports"
Imports BRIDEVIK.Datasets
Imports System.Data.SqlClient

#End Region

Partial Public Class frmCheck
    Inherits System.Windows.Forms.Form

#Region "Load"
    Private Sub Check_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both child sources are bound to their relations before any table is filled; the
        ' VendorYTD binding is repeated after the vendor tables load.
        BindRelation(OwnerPropertyfromOwnerBindingSource, "Owner_Property_from_Owner")
        BindRelation(VendorYTDBindingSource, "Vendor_VendorYTD")
        ReadCurrencyText(Me)

        ' cmbPeriod and, further down, Due_DateTextBox are moved onto the date picker's spot, so
        ' the three controls share one place on the form.
        cmbPeriod.Location = Due_DateDateTimePicker.Location
        ' m_MainButtonSyle remembers the main form's show-labels choice, so the toolbar is
        ' restyled only when that choice differs from the one last applied.
        If m_MainButtonSyle <> FrmMain.ShowLabelsToolStripMenuItem.Checked Then
            m_MainButtonSyle = FrmMain.ShowLabelsToolStripMenuItem.Checked

            ' x is untyped, so DisplayStyle is set late-bound; the type name must be exactly
            ' "ToolStripButton", so other toolbar items keep their style.
            Dim x
            For Each x In BindingNavigator1.Items
                If x.GetType().Name = "ToolStripButton" Then
                    If m_MainButtonSyle = True Then
                        x.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                    Else
                        x.DisplayStyle = ToolStripItemDisplayStyle.Image
                    End If

                End If
            Next
        End If

        ' The three selection panels stay hidden until needed: the owner panel when an owner is
        ' clicked on a new check, the management panel when the type "Management" is chosen.
        pnlOwner.Visible = False
        pnlManagement.Visible = False
        pnlProps.Visible = False

        CenterPanel(Me, pnlOwner, 0.5)
        CenterPanel(Me, pnlManagement, 0.5)
        CenterPanel(Me, pnlProps, 0.5)
        ' Rows with no value in these selection columns display as ticked.
        Owner_PropertyDataGridView.Columns("sel1").DefaultCellStyle.NullValue = True
        CheckNullCells(Owner_PropertyDataGridView)
        dgvManagement.Columns("Selected1").DefaultCellStyle.NullValue = True
        My.Application.DoEvents()
        ' Each control is docked in its own Try, so a failure on one does not stop the others from
        ' being docked.
        Try
            PropertyDataGridView.Dock = DockStyle.Fill
        Catch ex As Exception

        End Try
        Try
            VendorDataGridView.Dock = DockStyle.Fill
        Catch ex As Exception

        End Try
        Try
            ChecksDataGridView.Dock = DockStyle.Fill
        Catch ex As Exception

        End Try
        Try
            OwnerDataGridView.Dock = DockStyle.Fill
        Catch ex As Exception

        End Try
        Try
            TreeView1.Dock = DockStyle.Fill
        Catch ex As Exception

        End Try
        Try
            InvoicesDataGridView.Dock = DockStyle.Fill
        Catch ex As Exception

        End Try
        Try
            WorkOrderDataGridView.Dock = DockStyle.Fill
        Catch ex As Exception

        End Try
        My.Application.DoEvents()

        ' With constraints off, the tables can be filled in the order below (for example
        ' Owner_Property before Owner and Property) without rows being rejected for missing
        ' parents.
        Me._2008dataDataSet.EnforceConstraints = False

        ' Every adapter must get the shared connection string before its Fill below, so that all
        ' tables are read from the same database.
        GLAcctsTableAdapter.Connection.ConnectionString = DataConnection
        VendorTableAdapter.Connection.ConnectionString = DataConnection
        VendorYTDTableAdapter.Connection.ConnectionString = DataConnection
        ChecksTableAdapter.Connection.ConnectionString = DataConnection
        OwnerTableAdapter.Connection.ConnectionString = DataConnection
        CheckItemsTableAdapter.Connection.ConnectionString = DataConnection
        TenantTableAdapter.Connection.ConnectionString = DataConnection
        UnitTableAdapter.Connection.ConnectionString = DataConnection
        PropertyTableAdapter.Connection.ConnectionString = DataConnection
        WorkOrderTableAdapter.Connection.ConnectionString = DataConnection
        InvoicesTableAdapter.Connection.ConnectionString = DataConnection
        Owner_PropertyTableAdapter.Connection.ConnectionString = DataConnection
        InvoiceItemsTableAdapter.Connection.ConnectionString = DataConnection


        ' Lists only the work orders of the current checkbook that have Status 2; the checkbook
        ' GUID is quoted into the filter text.
        WorkOrderBindingSource.Filter = "Group_ID ='" & FrmMain.CheckBookBindingSource.Current("ID").ToString & "' and Status =2"
        ' Lists every vendor whose status is not 9 and that is either property-specific (status 1)
        ' for the current property, group-wide (status 0) for the current checkbook, or status -1,
        ' whatever its property or group. For example, a status-1 vendor of another property is
        ' hidden.
        VendorBindingSource.Filter = "status <>9 and (((Property_ID = '" & FrmMain.PropertyBindingSource.Current("ID").ToString & "' and status =1) or (Group_ID = '" & FrmMain.CheckBookBindingSource.Current("ID").ToString & "' and status =0   )) or (status =-1))"

        VendorBindingSource.Sort = "Vendor_Name ASC"
        ChecksBindingSource.Sort = "Vendor_Name ASC"
        CheckItemsBindingSource.Sort = "Item_Number ASC"
        ' Mono can't sort an owner's properties while no owner is listed (no columns yet).
        Try
            Owner_PropertyBindingSource.Sort = "Owner_Name ASC"
        Catch ex As ArgumentException
        End Try
        OwnerBindingSource.Sort = "Name ASC"

        ' Fill order matters only with constraints on; it is switched off above.
        Owner_PropertyTableAdapter.Fill(Me._2008dataDataSet.Owner_Property)

        TenantTableAdapter.Fill(Me._2008dataDataSet.Tenant)

        UnitTableAdapter.Fill(Me._2008dataDataSet.Unit)

        PropertyTableAdapter.Fill(Me._2008dataDataSet._Property)

        WorkOrderTableAdapter.Fill(Me._2008dataDataSet.WorkOrder)

        InvoicesTableAdapter.Fill(Me._2008dataDataSet.Invoices)

        InvoiceItemsTableAdapter.Fill(Me._2008dataDataSet.InvoiceItems)

        VendorTableAdapter.Fill(Me._2008dataDataSet.Vendor)

        VendorYTDTableAdapter.Fill(Me._2008dataDataSet.VendorYTD)
        ' Again now that the vendors are loaded: Mono doesn't always report the fill above.
        BindRelation(VendorYTDBindingSource, "Vendor_VendorYTD")

        ChecksTableAdapter.Fill(Me._2008dataDataSet.Checks)

        CheckItemsTableAdapter.Fill(Me._2008dataDataSet.CheckItems)

        GLAcctsTableAdapter.Fill(Me._2008dataDataSet.GLAccts)
        OwnerTableAdapter.Fill(Me._2008dataDataSet.Owner)
        ' A check type is preset; ComboBox1's handler writes it to a check only while IsNew and a
        ' check is current.
        ComboBox1.Text = "Regular"

        ' Set before the cash account below starts the new check: Mono keeps a new row's position
        ' when a later filter moves the row up, so that it would point past the list's end.
        ChecksBindingSource.Filter = "Group_ID ='" & FrmMain.CheckBookBindingSource.Current("ID").ToString & "'"

        ' The cash account control needs the group and property before its type is set, because
        ' setting the type picks the account that Button1_Click and GetCashBalances read through
        ' UsrAcct1.Account.
        UsrAcct1.GroupID = FrmMain.CheckBookBindingSource.Current("ID")
        UsrAcct1.PropertyID = FrmMain.PropertyBindingSource.Current("ID")

        UsrAcct1.Type = usrAcct.uType.DefaultCash


        ToolStripDropDownButton1.Text = "All Items"


        Due_DateTextBox.Location = Due_DateDateTimePicker.Location

        cmbPeriod.SelectedIndex = 2

        ' A main form narrower than 1100 pixels with large fonts opens this form maximized;
        ' otherwise the height allows for a toolbar with labels (530) or with images only (500).
        If FrmMain.Width < 1100 And gSize.FontSmall = False Then
            Me.WindowState = FormWindowState.Maximized
        ElseIf m_MainButtonSyle = True Then
            Me.Height = 530
        Else
            Me.Height = 500

        End If


        FillTree()

        ' Posting is offered only to users with Edit_Posting, and only when the checkbook's
        ' Accounting_Method is above 0 or it does not print checks. For example, method 0 with
        ' PrintChecks on hides ckPost even for such a user.
        ckPost.Visible = CBool((FrmMain.CheckBookBindingSource.Current("Accounting_Method") > 0 Or (Not FrmMain.CheckBookBindingSource.Current("PrintChecks"))) And gUser.Edit_Posting)

        ' The auto-post default comes from the program's default settings row.
        ckPost.Checked = FrmMain.dbDefaultBindingSource.Current("Autopost")


        cmbConsolidated.SelectedIndex = 0


        Exit Sub

    End Sub

#End Region

    ''' <summary>
    ''' The amount is written out in words only when it is a nonzero number; "abc" or "0" leave the
    ''' label blank.
    ''' </summary>
    Private Sub Check_AmtTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_AmtTextBox.TextChanged
        EnableSave()
        If IsNumeric(Check_AmtTextBox.Text) AndAlso CDbl(Check_AmtTextBox.Text) <> 0 Then
            lblwords.Text = ConvertNumberToWords(CDbl(Check_AmtTextBox.Text))
        Else
            lblwords.Text = ""

        End If

    End Sub


    ''' <summary>
    ''' Only a new check has its buttons set here. Saving needs a nonzero numeric amount and a
    ''' vendor name, while adding items needs only the vendor name. For example, amount 12.50 with a
    ''' blank vendor disables both. Adding another check from the navigator is blocked while a new
    ''' one is being entered.
    ''' </summary>
    Function EnableSave()

        Dim bStatus As Boolean = False



        If IsNew Then
            If (IsNumeric(Check_AmtTextBox.Text) AndAlso CDbl(Check_AmtTextBox.Text) <> 0) And Vendor_NameTextBox1.Text.Trim.Length > 0 Then bStatus = True
            btnSave.Enabled = bStatus
            btnSaveAndNew.Enabled = bStatus
            btnAddItem.Enabled = Vendor_NameTextBox1.Text.Trim.Length > 0
            btnDeleteItem.Enabled = bStatus
        End If
        BindingNavigatorAddNewItem.Enabled = Not IsNew

    End Function

    Private Sub Check_AmtLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Due_DateDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Due_DateLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Any pending edit is cancelled first, so the current item row is removed without that
        ' edit being committed.
        CheckItemsBindingSource.CancelEdit()
        CheckItemsBindingSource.RemoveCurrent()
    End Sub


    ''' <summary>
    ''' Adds an item row to the current check and numbers it from the check's Item_Count. For
    ''' example, a count of 3 gives item 4 and stores 4 back as the count; a DBNull count starts
    ''' from 0, so the item becomes 1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CheckItemsBindingSource.Position = CheckItemsBindingSource.IndexOf(CheckItemsBindingSource.AddNew())
        Dim y As Integer
        CheckItemsBindingSource.Current("Check_ID") = ChecksBindingSource.Current("ID")
        If IsDBNull(ChecksBindingSource.Current("Item_Count")) = False Then
            y = ChecksBindingSource.Current("Item_Count") + 1
        Else
            y = y + 1

        End If

        CheckItemsBindingSource.Current("Item_Number") = y
        CheckItemsBindingSource.Current("Cash_Account") = UsrAcct1.Account
        CheckItemsBindingSource.Current("Property_Name") = FrmMain.PropertyBindingSource.Current("Property_Name").ToString
        ChecksBindingSource.Current("Item_Count") = y
        ' Passing False refreshes the shown values without rebuilding the grid's columns.
        CheckItemsBindingSource.ResetBindings(False)
    End Sub


    Private Sub CheckItemsDataGridView_CellIter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub MemoTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemoTextBox.TextChanged

    End Sub


    Private Sub MemoLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Check_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown


        ' The cursor is reset only if a wait cursor is still showing from opening the form.
        If System.Windows.Forms.Cursor.Current = Cursors.WaitCursor Then System.Windows.Forms.Cursor.Current = Cursors.Default

        ' Mono's grids skip the rows that were loaded while the form was not yet shown.
        For Each bs As BindingSource In New BindingSource() {VendorBindingSource, InvoicesBindingSource, WorkOrderBindingSource, OwnerBindingSource, PropertyBindingSource}
            bs.ResetBindings(False)
        Next
        ' With SetNew the form opens on a fresh disbursement of SetType; otherwise it shows one
        ' check when CheckGUID is set, or the checkbook's list labeled "Unposted Items".
        If SetNew Then
            Me.StartNewDisbursement(SetType)
            ToolStripTextBox1.Focus()
        Else
            Me.SuspendLayout()
            ChecksBindingSource.RaiseListChangedEvents = False

            If CheckGUID <> Guid.Empty Then
                ChecksBindingSource.RaiseListChangedEvents = True
                ChecksBindingSource.Filter = "ID = '" & CheckGUID.ToString & "'"
            Else
                ChecksBindingSource.RaiseListChangedEvents = True

                ToolStripDropDownButton1.Text = "Unposted Items"

            End If
            Me.ResumeLayout()

            ChecksBindingSource.MoveFirst()
            ' The first check shows its items now that all are loaded.
            ChecksBindingSource_CurrentChanged(Nothing, Nothing)

        End If


        ' Balances are read last, after either path has settled the cash account.
        Me.GetCashBalances()
    End Sub


    Private Sub VendorComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Any nonempty vendor name compares greater than "", so both buttons are enabled for a new
        ' check; nothing here disables them again.
        If Vendor_NameTextBox1.Text > "" And IsNew Then
            btnAddItem.Enabled = True
            btnDeleteItem.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' "Consolidated Cash" passes Guid.Empty for the property, so the balance covers the whole
    ''' group; any other choice limits it to the current property. Both totals run from the
    ''' checkbook's Fiscal_Begin to gPostingDate. TextBox1 shows balance minus unposted, e.g. 1000
    ''' and 250 give 750.
    ''' </summary>
    Private Sub GetCashBalances()
        Dim cashbal As Decimal = 0
        Dim Unposted As Decimal = 0

        If cmbConsolidated.Text = "Consolidated Cash" Then

            cashbal = GetBalance(FrmMain.CheckBookBindingSource.Current("Fiscal_Begin"), gPostingDate, True, UsrAcct1.Account, guGroupID, Guid.Empty, False).ToString("c2")
            Unposted = GetUnposted(FrmMain.CheckBookBindingSource.Current("Fiscal_Begin"), gPostingDate, True, UsrAcct1.Account, guGroupID, Guid.Empty).ToString("c2")

        Else

            cashbal = GetBalance(FrmMain.CheckBookBindingSource.Current("Fiscal_Begin"), gPostingDate, True, UsrAcct1.Account, guGroupID, FrmMain.PropertyBindingSource.Current("ID"), False).ToString("c2")
            Unposted = GetUnposted(FrmMain.CheckBookBindingSource.Current("Fiscal_Begin"), gPostingDate, True, UsrAcct1.Account, guGroupID, FrmMain.PropertyBindingSource.Current("ID")).ToString("c2")

        End If


        TextBox2.Text = cashbal.ToString("c2")
        TextBox1.Text = (cashbal - Unposted).ToString("c2")

        Me.Refresh()

    End Sub
    Private Sub VendorBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorBindingSource.CurrentChanged
        ' A vendor row with DBNull content clears the vendor fields; otherwise the vendor's name,
        ' address and account are copied into the text boxes.
        If VendorBindingSource.Current Is Nothing Then Exit Sub

        If IsDBNull(VendorBindingSource.Current) Then
            Vendor_NameTextBox1.Text = ""
            Vendor_Addr1TextBox.Text = ""
            Vendor_Addr2TextBox.Text = ""
            Vendor_CityStateTextBox.Text = ""
            Vendor_ZipTextBox.Text = ""
            Vendor_AccountTextBox.Text = ""

        Else

            ' Narrows the year-to-date rows to this vendor in this checkbook before reloading them
            ' from the database.
            VendorYTDBindingSource.Filter = "Group_ID='" & FrmMain.CheckBookBindingSource.Current("ID").ToString & "' and vendor_ID= '" & VendorBindingSource.Current("ID").ToString & "'"

            VendorYTDTableAdapter.Fill(Me._2008dataDataSet.VendorYTD)
            ' When no year-to-date row exists yet, one is created with an empty account and the
            ' table is reloaded, so the filter above now finds it.
            If VendorYTDBindingSource.Current Is Nothing Then
                AddVendorYTD(FrmMain.CheckBookBindingSource.Current("ID"), VendorBindingSource.Current("ID"), "")
                VendorYTDTableAdapter.Fill(Me._2008dataDataSet.VendorYTD)
            End If

            Vendor_NameTextBox1.Text = VendorBindingSource.Current("Vendor_name").ToString
            Vendor_Addr1TextBox.Text = VendorBindingSource.Current("Address").ToString
            Vendor_Addr2TextBox.Text = VendorBindingSource.Current("Address2").ToString
            ' City and state are joined as "City, State".
            Vendor_CityStateTextBox.Text = VendorBindingSource.Current("City").ToString & ", " & VendorBindingSource.Current("State").ToString
            Vendor_ZipTextBox.Text = VendorBindingSource.Current("zip_code").ToString
            If Not VendorYTDBindingSource.Current Is Nothing Then

                Vendor_AccountTextBox.Text = VendorYTDBindingSource.Current("Vendor_Account").ToString

            End If


        End If

    End Sub

    ''' <summary>
    ''' Editing: the check picked in the grid shows its items and the form is laid out for its
    ''' status, as SaveCheck and UpdateFormat expect.
    ''' </summary>
    Private Sub ChecksBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChecksBindingSource.CurrentChanged
        ' A new check's buttons are managed by EnableSave, so this handler leaves them alone.
        If IsNew Then Exit Sub
        ' A list left empty (by its Show choice) has no check to void, delete or save.
        btnVoid.Enabled = ChecksBindingSource.Current IsNot Nothing
        BindingNavigatorDeleteItem.Enabled = btnVoid.Enabled
        btnSave.Enabled = btnVoid.Enabled
        If ChecksBindingSource.Current Is Nothing Then Exit Sub
        ' A row whose ID is still DBNull has no items to filter by.
        If IsDBNull(ChecksBindingSource.Current("ID")) Then Exit Sub
        CheckItemsBindingSource.Filter = "Check_ID = '" & ChecksBindingSource.Current("ID").ToString & "'"
        UsrCheckItems2.updatefromDatabase(CheckItemsBindingSource)
        ' Type is stored as a position in ComboBox1's list, as its handler writes it. An
        ' out-of-range value, such as 7 with five entries, leaves txtType as it was.
        If Not IsDBNull(ChecksBindingSource.Current("Type")) AndAlso ChecksBindingSource.Current("Type") >= 0 AndAlso ChecksBindingSource.Current("Type") < ComboBox1.Items.Count Then
            txtType.Text = ComboBox1.Items(ChecksBindingSource.Current("Type"))
        End If
        ' The print choice shows the check's own, as Save writes it back.
        RadioButton1.Checked = (ChecksBindingSource.Current("SystemPrint").ToString = "True")
        ' SystemPrint is compared as text, so a DBNull value gives "" and selects RadioButton2.
        RadioButton2.Checked = Not RadioButton1.Checked
        UpdateFormat()
    End Sub

    Private Sub btnAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddItem.Click
        Additem()
    End Sub

    Private Sub btnDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteItem.Click
        ' Removes the item selected in the items control, then re-evaluates the delete button.
        UsrCheckItems2.Delete(UsrCheckItems2.SelectedIndex)
        EnableDelete()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' SelectedIndex is -1 when the choice is cleared; nothing is written then.
        If ComboBox1.SelectedIndex = -1 Then Exit Sub


        If ChecksBindingSource.Current Is Nothing Then Exit Sub
        If IsNew Then
            ' The list position is saved as the check type, which
            ' ChecksBindingSource_CurrentChanged later uses to look the name back up.
            ChecksBindingSource.Current("Type") = ComboBox1.SelectedIndex
            UpdateFormat()
            ' A management check is computed from the properties picked in its panel.
            pnlManagement.Visible = (ComboBox1.Text = "Management")
            If pnlManagement.Visible Then pnlManagement.BringToFront()
        End If
    End Sub

    Private Sub OwnerDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OwnerDataGridView.CellClick
        ' The owner picked shows the properties the draw is computed from.
        If bSetNew Then
            pnlOwner.Visible = True
            pnlOwner.BringToFront()
        End If
    End Sub

    Private Sub btnSaveAndNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndNew.Click
        ' The print choice is read before saving and put back after the new check starts, so it
        ' carries over; the new check also keeps the same type text.
        Dim x As Boolean = RadioButton2.Checked
        SaveCheck()
        StartNewDisbursement(ComboBox1.Text)
        RadioButton2.Checked = x

    End Sub

    Private Sub CheckItemsBindingSource_CurrentItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckItemsBindingSource.CurrentItemChanged

    End Sub


    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        SaveCheck()

        ' A new check closes the form once saved; an existing one stays open.
        If IsNew Then
            Me.Dispose()
        Else
            Dim f As String
            Try
                ' In the "Unprinted Items" view the same filter is removed and set again, so the
                ' list is re-evaluated against the rows just saved; any error while doing so is
                ' ignored.
                If ToolStripDropDownButton1.Text = "Unprinted Items" Then
                    f = ChecksBindingSource.Filter
                    Me.SuspendLayout()
                    ChecksBindingSource.RemoveFilter()
                    ChecksBindingSource.Filter = f
                    Me.ResumeLayout()
                End If
            Catch ex As Exception

            End Try
        End If


    End Sub




    Private Sub CheckItemsDataGridView_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub CheckItemsDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)
        Try

        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub


End Class
