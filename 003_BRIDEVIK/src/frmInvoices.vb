''' <summary>
''' Lets the user enter new vendor invoices or edit and delete saved ones. It loads the Vendor,
''' Invoices, InvoiceItems and VendorYTD tables into one dataset and moves between them through
''' binding sources. The IsNew flag switches between two modes: in new mode the vendor grid shows
''' and the navigation controls hide, and Formatinterface reapplies that layout after every change
''' of mode. Item lines are edited in the UsrCheckItems1 grid, and SaveInvoice rebuilds the
''' invoice's InvoiceItems rows from that grid before writing both tables. Moving to another invoice
''' refilters its items, refills the grid, terms and dates, and reads payment history from the
''' Checks table through DAO.
''' </summary>
Public Class frmInvoices
    ''' <summary>
    ''' True from StartNewInvoice or AddNewInvoice until SaveInvoice finishes. It decides which grid
    ''' shows, which toolbar buttons work, whether saving first deletes the stored items, and
    ''' whether a change of current invoice reloads items.
    ''' </summary>
    Private IsNew As Boolean = False
    Public Sub StartNewInvoice()
        IsNew = True
        ' AddNew returns the new row view, and IndexOf finds where it sits so Position lands on
        ' it.
        InvoicesBindingSource.Position = InvoicesBindingSource.IndexOf(InvoicesBindingSource.AddNew())
        ' Current is now the new row, so the key goes onto that row.
        InvoicesBindingSource.Current("ID") = Guid.NewGuid
    End Sub

    Private Sub InvoicesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' SaveInvoice clears IsNew, so the layout is reapplied afterwards to switch back to edit
        ' mode.
        SaveInvoice()
        Formatinterface()
    End Sub
    Private Sub Invoices_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Static keeps the value across activations, so the toolbar is rebuilt only when the main
        ' form's Show Labels setting changed since the last activation; it starts False, so a
        ' first activation with labels off does nothing.
        Static mnuShowtext As Boolean
        If mnuShowtext <> frmMain.ShowLabelsToolStripMenuItem.Checked Then
            mnuShowtext = frmMain.ShowLabelsToolStripMenuItem.Checked
            UpdateToolbar(InvoicesBindingNavigator, mnuShowtext)
            ' With labels shown the form is 25 pixels taller (525 against 500).
            If mnuShowtext Then
                Me.Height = 525
            Else
                Me.Height = 500
            End If
        End If
    End Sub
    Private Sub Invoices_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReadCurrencyText(Me)
        VendorDataGridView.Dock = DockStyle.Fill
        InvoicesDataGridView.Dock = DockStyle.Fill
        ' With constraints off, each table can be filled and edited on its own without key or
        ' relation checks failing between them.
        Me._2008dataDataSet.EnforceConstraints = False
        ' Every adapter gets the connection string before any Fill runs.
        InvoiceItemsTableAdapter.Connection.ConnectionString = DataConnection
        VendorTableAdapter.Connection.ConnectionString = DataConnection
        InvoicesTableAdapter.Connection.ConnectionString = DataConnection
        VendorYTDTableAdapter.Connection.ConnectionString = DataConnection
        ' Vendors and invoices are filled before the items, so the invoice's CurrentChanged raised
        ' by this fill finds no items yet.
        VendorTableAdapter.Fill(Me._2008dataDataSet.Vendor)
        InvoicesTableAdapter.Fill(Me._2008dataDataSet.Invoices)

        InvoiceItemsTableAdapter.Fill(Me._2008dataDataSet.InvoiceItems)
        ' The invoice shown first gets its items now that they are loaded.
        InvoicesBindingSource_CurrentChanged(Nothing, Nothing)
        VendorYTDTableAdapter.Fill(Me._2008dataDataSet.VendorYTD)

        ' The vendor pick grid lists vendors by name.
        VendorBindingSource.Sort = "Vendor_Name ASC"
        Formatinterface()

    End Sub
    Private Sub btnDeleteItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub btnAddItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Check_AmtTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_AmtTextBox.TextChanged

    End Sub
    Private Sub Check_NbrTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_NbrTextBox.TextChanged

    End Sub
    Public Sub SaveInvoice()
        ' Mono's Validate and EndEdit don't pull the bound controls' text into the row as .NET
        ' does, so what the form shows is written into the row before the save changes it; empty
        ' text, and text that doesn't parse, leave the value as it was.
        WriteBindings(InvoicesBindingSource, True)
        ' In edit mode the item rows in view are the ones CurrentChanged filtered to this invoice;
        ' all are deleted so the grid's lines replace them as a whole. A new invoice has no saved
        ' items to delete.
        If Not IsNew Then
            For Each drv As DataRowView In InvoiceItemsBindingSource
                drv.Delete()
            Next
        End If

        ' The grid is indexed from 1 to RowCount, and Item returns Nothing for a blank line, which
        ' adds no item row.
        For i As Integer = 1 To UsrCheckItems1.RowCount
            Dim UsrRow As usrRowItems = UsrCheckItems1.Item(i)
            If UsrRow Is Nothing Then
                'Blank row skip it
            Else

                InvoiceItemsBindingSource.AddNew()
                ' Mono leaves Current on the row before; the new row is the last.
                InvoiceItemsBindingSource.Position = InvoiceItemsBindingSource.Count - 1
                InvoiceItemsBindingSource.Current("ID") = Guid.NewGuid
                ' Each item is tied to its invoice through the invoice's ID.
                InvoiceItemsBindingSource.Current("Invoice_ID") = InvoicesBindingSource.Current("ID")
                ' The line number is always one the grid set. An amount box left empty or not a
                ' number gives 0.00, as leaving the box shows it.
                InvoiceItemsBindingSource.Current("Item_Number") = CInt(UsrRow.TXTNum.Text)
                InvoiceItemsBindingSource.Current("Account") = UsrRow.UsrAcct1.Account
                InvoiceItemsBindingSource.Current("Amt") = UsrRow.Amount

                ' Text.Trim > "" is a string comparison that holds for any text that isn't blank,
                ' so a description of spaces only is stored as "N/A".
                If UsrRow.txtDescription.Text.Trim > "" Then
                    InvoiceItemsBindingSource.Current("Description") = UsrRow.txtDescription.Text
                Else
                    InvoiceItemsBindingSource.Current("Description") = "N/A"
                End If


                InvoiceItemsBindingSource.Current("Property_Name") = UsrRow.cmbProperty.Text
                ' The property ID comes from the line's own property binding, the one its combo
                ' box stands on.
                InvoiceItemsBindingSource.Current("Property_ID") = UsrRow.PropertyBindingSource.Current("ID")

                InvoiceItemsBindingSource.Current("Group_ID") = InvoicesBindingSource.Current("Group_ID")

                ' The check number is copied only when the invoice has one; otherwise the item's
                ' field is left unset.
                If Not IsDBNull(InvoicesBindingSource.Current("Check_nbr")) Then
                    InvoiceItemsBindingSource.Current("Check_nbr") = InvoicesBindingSource.Current("Check_nbr")
                End If

                ' With no unit chosen, Unit_nbr and Unit_ID are not set at all.
                If UsrRow.cmbUnit.Text > "" Then
                    InvoiceItemsBindingSource.Current("Unit_nbr") = UsrRow.cmbUnit.Text
                    InvoiceItemsBindingSource.Current("Unit_ID") = UsrRow.UnitBindingSource.Current("ID")
                End If

                ' These invoice dates are written inside the loop, once for each line; an invoice
                ' with no nonblank lines does not get them written here.
                InvoicesBindingSource.Current("Due_Date") = Due_DateDateTimePicker1.Value
                InvoicesBindingSource.Current("entry_date") = Entry_DateDateTimePicker.Value
                ' The round trip through the short date string drops the time, leaving today's
                ' date at midnight.
                InvoiceItemsBindingSource.Current("Date_Update") = CDate(Now().ToShortDateString)
                InvoiceItemsBindingSource.Current("Updated_By") = gUser.Name


            End If
        Next
        ' The vendor grid and the zip box serve a new invoice; an edited one keeps its vendor (the grid,
        ' hidden, still stood on the first or the last vendor picked).
        If IsNew And Not IsDBNull(VendorBindingSource.Current("ID")) Then
            InvoicesBindingSource.Current("Vendor_ID") = VendorBindingSource.Current("ID")
        End If

        ' Only a new invoice takes its zip from the zip box; an edited one keeps the stored value.
        If IsNew Then InvoicesBindingSource.Current("Vendor_Zip") = UsrZip1.Zip
        ' Nor does Mono's EndEdit pull the total box's own "$150.00" into the row, as .NET's does.
        InvoicesBindingSource.Current("Ttl_Amt") = UsrCheckItems1.Total

        ' Items are written and refetched before the invoice row, and IsNew is cleared only after
        ' the items are stored.
        InvoiceItemsBindingSource.EndEdit()
        InvoiceItemsTableAdapter.Update(Me._2008dataDataSet.InvoiceItems)
        InvoiceItemsTableAdapter.Fill(Me._2008dataDataSet.InvoiceItems)
        IsNew = False
        ValidateActive(Me)
        ' The invoice is written and its table refetched last, after the flag has changed.
        InvoicesBindingSource.EndEdit()
        InvoicesTableAdapter.Update(Me._2008dataDataSet.Invoices)
        InvoicesTableAdapter.Fill(Me._2008dataDataSet.Invoices)
    End Sub

    Private Sub InvoicesBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoicesBindingSource.CurrentChanged
        ' Nothing to show when no invoice is current, or when the current row has no ID yet.
        If InvoicesBindingSource.Current Is Nothing Then Exit Sub
        If IsDBNull(InvoicesBindingSource.Current("id")) Then Exit Sub

        ' In new mode the grid keeps the lines being entered; only a saved invoice reloads its
        ' items from the item table.
        If Not IsNew Then
            ' The GUID is quoted as a string in the filter, so only this invoice's item rows stay
            ' in view.
            InvoiceItemsBindingSource.Filter = "Invoice_ID = '" & InvoicesBindingSource.Current("id").ToString & "'"
            UsrCheckItems1.updatefromDatabase(InvoiceItemsBindingSource)
        Else
        End If
        If IsDBNull(InvoicesBindingSource.Current("Terms")) Then
            ' A Null term defaults to 3, "Due on Receipt", as AddNewInvoice sets for new invoices.
            InvoicesBindingSource.Current("Terms") = 3
        End If

        ' Maps the stored code to the combo text; ToolStripComboBox1_SelectedIndexChanged maps the
        ' texts back to the same codes 0 to 6. A code outside 0 to 6 leaves the combo text as it
        ' was.
        Select Case InvoicesBindingSource.Current("Terms")
            Case 0
                ToolStripComboBox1.Text = "Other"
            Case 1
                ToolStripComboBox1.Text = "1% Net 30"
            Case 2
                ToolStripComboBox1.Text = "2% Net 30"
            Case 3
                ToolStripComboBox1.Text = "Due on Receipt"
            Case 4
                ToolStripComboBox1.Text = "Net 15"
            Case 5
                ToolStripComboBox1.Text = "Net 30"
            Case 6
                ToolStripComboBox1.Text = "Net 60"
        End Select


        ' Missing dates fall back to gPostingDate.
        If Not IsDBNull(InvoicesBindingSource.Current("Due_Date")) Then
            Due_DateDateTimePicker1.Value = InvoicesBindingSource.Current("Due_Date")
        Else
            Due_DateDateTimePicker1.Value = gPostingDate
        End If

        If Not IsDBNull(InvoicesBindingSource.Current("entry_date")) Then
            Entry_DateDateTimePicker.Value = InvoicesBindingSource.Current("entry_date")
        Else
            Entry_DateDateTimePicker.Value = gPostingDate
        End If

        ' Fills the check number, payment date and amount paid boxes for this invoice.
        GetTotalPaid(InvoicesBindingSource.Current("ID"))
        Formatinterface()
    End Sub

    Private Sub cmStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmStatus.SelectedIndexChanged
        ' Only the text "Paid" gives Status 1; any other selection gives 0.
        If cmStatus.Text = "Paid" Then
            InvoicesBindingSource.Current("Status") = 1
        Else
            InvoicesBindingSource.Current("Status") = 0
        End If

    End Sub

    Private Sub InvoiceItemsBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoiceItemsBindingSource.CurrentChanged

        ' Status is used directly as the list index, so Status 1 selects the second entry and Null
        ' selects the first.
        If Not IsDBNull(InvoicesBindingSource.Current("Status")) Then
            cmStatus.SelectedIndex = InvoicesBindingSource.Current("Status")
        Else
            cmStatus.SelectedIndex = 0
        End If

    End Sub

    Private Sub Invoices_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Mono validates every bound box on closing (.NET the active one), and one it couldn't read
        ' back cancelled the close: the window, kept, came back on the next Edit or New Invoices.
        e.Cancel = False
    End Sub

    Private Sub Invoices_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Drops a wait cursor left over from opening the form.
        If Cursor.Current Is Cursors.WaitCursor Then Cursor.Current = Cursors.Default
        ' IsNew is already true here only when StartNewInvoice ran before the form was shown.
        If IsNew Then
            Me.Text = "New Invoices"
            AddNewInvoice()
        Else
            Me.Text = "Edit or Delete Invoices"
        End If
        Formatinterface()

    End Sub

    Private Sub Due_DateDateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Due_DateDateTimePicker1.ValueChanged

    End Sub

    Private Sub Due_DateLabel1_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub VendorDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles VendorDataGridView.CellContentClick

    End Sub
    Public Sub Formatinterface()
        ' New mode shows the vendor grid to pick from; edit mode shows the invoice grid to browse.
        InvoicesDataGridView.Visible = Not IsNew
        VendorDataGridView.Visible = IsNew
        EnableToolbar()
    End Sub
    Public Sub EnableToolbar()
        ' The navigation, filter and status controls only serve browsing saved invoices, so new
        ' mode hides them.
        BindingNavigatorMoveFirstItem.Visible = Not IsNew
        BindingNavigatorMovePreviousItem.Visible = Not IsNew
        BindingNavigatorPositionItem.Visible = Not IsNew
        BindingNavigatorCountItem.Visible = Not IsNew

        BindingNavigatorMoveNextItem.Visible = Not IsNew
        BindingNavigatorMoveLastItem.Visible = Not IsNew
        ToolStripLabel1.Visible = Not IsNew
        ToolStripDropDownButton1.Visible = Not IsNew
        ToolStripSeparator1.Visible = Not IsNew
        BtnNew.Enabled = Not IsNew
        btnClear.Enabled = IsNew
        ' Delete needs edit mode and at least one invoice in view.
        BtnDelete.Enabled = Not IsNew And InvoicesBindingSource.Count > 0
        ' Save works for an invoice being entered, or in edit mode while any invoice is in view.
        btnSave.Enabled = IsNew Or InvoicesBindingSource.Count > 0

        ' Save and New and the vendor button serve only the entry of new invoices.
        btnSaveAndNew.Enabled = IsNew

        btnVendor.Enabled = IsNew

    End Sub
    Private Sub BtnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNew.Click
        ' Switches to new mode with a blank invoice row carrying defaults.
        AddNewInvoice()
        Formatinterface()

    End Sub

    ''' <summary>
    ''' In new-invoice mode this discards the pending item edit and the invoice row being entered,
    ''' starts another blank invoice row and empties the grid.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' In edit mode Clear only reapplies the layout.
        If IsNew Then
            InvoiceItemsBindingSource.CancelEdit()
            InvoicesBindingSource.CancelEdit()
            AddNewInvoice()
            UsrCheckItems1.Clear()
        Else
        End If
        Formatinterface()

    End Sub
    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click

        Dim drv As DataRowView

        ' Layout is held while rows are removed and tables refetched, then resumed at the end.
        Me.SuspendLayout()
        ' The item view is already filtered to the current invoice, and the test keeps only this
        ' invoice's rows.
        For Each drv In InvoiceItemsBindingSource
            If drv("Invoice_ID") = InvoicesBindingSource.Current("ID") Then
                InvoiceItemsBindingSource.Remove(drv)
            End If
        Next
        ' Items are removed before the invoice, and their table is written first, so children go
        ' before their parent row.
        InvoicesBindingSource.RemoveCurrent()
        InvoiceItemsBindingSource.EndEdit()
        InvoicesBindingSource.EndEdit()
        InvoiceItemsTableAdapter.Update(Me._2008dataDataSet.InvoiceItems)
        InvoicesTableAdapter.Update(Me._2008dataDataSet.Invoices)
        UsrCheckItems1.Clear()
        ' Only the invoice table is refetched; the grid is emptied instead of reloaded.
        InvoicesTableAdapter.Fill(Me._2008dataDataSet.Invoices)

        Me.ResumeLayout()

        Formatinterface()

    End Sub

    Private Sub btnSaveAndNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndNew.Click
        ' SaveInvoice leaves IsNew False, so the Else branch starts the next blank invoice with
        ' AddNewInvoice.
        SaveInvoice()
        If IsNew Then
            Me.Dispose()
        Else
            AddNewInvoice()
        End If
        Formatinterface()
    End Sub

    Private Sub btnVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVendor.Click
        ' Opens the vendor screen on the main form, for example to add a vendor before picking it.
        frmMain.DisplayVendor()
    End Sub

    Private Sub ToolStripDropDownButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownButton1.Click

    End Sub


    Private Sub ToolStripropDownButton1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownButton1.SelectedIndexChanged
        Setfilter()
    End Sub
    ''' <summary>
    ''' "Open" filters the invoices on Status 0 and "Paid" on 1. Any other text also filters on 0.
    ''' </summary>
    Public Sub Setfilter()

        Dim PaidStatus As Integer = 0
        Select Case ToolStripDropDownButton1.Text
            Case "Open"
                PaidStatus = 0
            Case "Paid"
                PaidStatus = 1
        End Select
        ' Builds a filter such as "Status =1" for paid invoices.
        InvoicesBindingSource.Filter = "Status =" & PaidStatus.ToString
        Formatinterface()
    End Sub

    Private Sub ToolStripComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.Click

    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Inverse of the mapping in InvoicesBindingSource_CurrentChanged; any other text leaves
        ' Terms unchanged.
        Select Case ToolStripComboBox1.Text
            Case "Other"
                InvoicesBindingSource.Current("Terms") = 0
            Case "1% Net 30"
                InvoicesBindingSource.Current("Terms") = 1
            Case "2% Net 30"
                InvoicesBindingSource.Current("Terms") = 2
            Case "Due on Receipt"
                InvoicesBindingSource.Current("Terms") = 3
            Case "Net 15"
                InvoicesBindingSource.Current("Terms") = 4
            Case "Net 30"
                InvoicesBindingSource.Current("Terms") = 5
            Case "Net 60"
                InvoicesBindingSource.Current("Terms") = 6
        End Select
    End Sub
    Public Sub AddNewInvoice()
        IsNew = True

        ' The new row takes the last index, and Position moves there before its fields are set.
        InvoicesBindingSource.AddNew()
        InvoicesBindingSource.Position = InvoicesBindingSource.Count - 1
        InvoicesBindingSource.Current("ID") = Guid.NewGuid
        ' Defaults: the current group, terms 3 ("Due on Receipt") and status 0 (open).
        InvoicesBindingSource.Current("Group_ID") = guGroupID
        InvoicesBindingSource.Current("Terms") = 3
        InvoicesBindingSource.Current("STATUS") = 0

    End Sub
    ''' <summary>
    ''' Runs when the vendor grid is clicked. It copies the picked vendor's name and address into
    ''' the header, empties the grid, derives the due date from the vendor's terms and adds one line
    ''' seeded with the vendor's VendorYTD defaults.
    ''' </summary>
    Public Sub PopulateInvoice()
        Dim GlAcct As String, Description As String
        Dim DueDate As Date, ID As Guid
        Vendor_NameTextBox.Text = VendorBindingSource.Current("Vendor_Name")
        If Not IsDBNull(VendorBindingSource.Current("Address")) Then
            Vendor_Addr1TextBox.Text = VendorBindingSource.Current("Address")
        End If
        If Not IsDBNull(VendorBindingSource.Current("Address2")) Then
            Vendor_Addr2TextBox.Text = VendorBindingSource.Current("Address2")
        End If
        If Not IsDBNull(VendorBindingSource.Current("City")) Then
            ' City and State are joined as "City, State", with City trimmed first.
            Vendor_CityStateTextBox.Text = VendorBindingSource.Current("City").ToString.Trim & ", " & VendorBindingSource.Current("State")
        End If

        If Not IsDBNull(VendorBindingSource.Current("Zip_Code")) Then
            UsrZip1.MaskedTextBox1.Text = VendorBindingSource.Current("Zip_Code")
        End If
        ' Picking another vendor drops any lines already entered.
        If UsrCheckItems1.RowCount > 0 Then UsrCheckItems1.Clear()


        Description = ""
        'Get Expense Account from vendor glaccount field
        If Not IsDBNull(VendorYTDBindingSource.Current("GLAccount")) Then
            GlAcct = VendorYTDBindingSource.Current("GLAccount")
        Else
            GlAcct = frmMain.CheckBookBindingSource.Current("Expense_Low")
        End If
        'Get Description  from VendorYTD.description
        If Not IsDBNull(VendorYTDBindingSource.Current("Description")) Then
            Description = VendorYTDBindingSource.Current("Description")
        End If

        ID = VendorBindingSource.Current("id")

        cmStatus.Text = "Open"


        'Get Terms
        DueDate = gPostingDate
        If Not IsDBNull(VendorYTDBindingSource.Current("Terms")) Then
            Select Case VendorYTDBindingSource.Current("Terms")
                Case 0
                    ToolStripComboBox1.Text = "Other"
                Case 1
                    ToolStripComboBox1.Text = "1% Net 30"
                    DueDate = DateAdd(DateInterval.Day, 30, gPostingDate)
                Case 2
                    ToolStripComboBox1.Text = "2% Net 30"
                    DueDate = DateAdd(DateInterval.Day, 30, gPostingDate)
                Case 3
                    ToolStripComboBox1.Text = "Due on Receipt"
                Case 4
                    ToolStripComboBox1.Text = "Net 15"
                    DueDate = DateAdd(DateInterval.Day, 15, gPostingDate)
                Case 5
                    ToolStripComboBox1.Text = "Net 30"
                    DueDate = DateAdd(DateInterval.Day, 30, gPostingDate)
                Case 6
                    ToolStripComboBox1.Text = "Net 60"
                    DueDate = DateAdd(DateInterval.Day, 60, gPostingDate)
            End Select
        Else
            ToolStripComboBox1.Text = "Due on Receipt"

        End If
        Due_DateDateTimePicker1.Value = DueDate
        Entry_DateDateTimePicker.Value = gPostingDate
        ' One starter line: the default account and description, amount 0, with no property or
        ' unit.
        UsrCheckItems1.Add(GlAcct, Description, 0, "", "")
    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub

    ''' <summary>
    ''' A new line copies the account, description, property and unit from the last line. If the
    ''' grid is empty or its last line blank, it uses the vendor's VendorYTD defaults instead.
    ''' </summary>
    Public Sub Additem()
        Dim GLAcct As String = "", Description As String = "", Term As String, PropUnit As String = ""
        ' Item(RowCount) is the last line; Nothing means the grid is empty or that line is blank.
        If UsrCheckItems1.Item(UsrCheckItems1.RowCount) IsNot Nothing Then
            GLAcct = UsrCheckItems1.Item(UsrCheckItems1.RowCount).UsrAcct1.Account
            Description = UsrCheckItems1.Item(UsrCheckItems1.RowCount).txtDescription.Text
            ' Term holds the property text, passed to Add as the property argument; on the other
            ' branch it is left Nothing.
            Term = UsrCheckItems1.Item(UsrCheckItems1.RowCount).cmbProperty.Text
            PropUnit = UsrCheckItems1.Item(UsrCheckItems1.RowCount).cmbUnit.Text

        Else

            ' With no VendorYTD row current, the account and description stay empty.
            If Not VendorYTDBindingSource.Current Is Nothing Then
                If IsDBNull(VendorYTDBindingSource.Current("GLACCounT")) = False Then
                    GLAcct = VendorYTDBindingSource.Current("GLACCounT")
                Else
                    If UsrCheckItems1.Item(UsrCheckItems1.RowCount) IsNot Nothing Then
                        GLAcct = UsrCheckItems1.Item(UsrCheckItems1.RowCount).UsrAcct1.Account
                    Else
                        GLAcct = ""
                    End If

                End If

                If IsDBNull(VendorYTDBindingSource.Current("Description")) = False Then
                    Description = VendorYTDBindingSource.Current("Description")
                Else
                    Description = ""
                End If
            End If

        End If
        ' Adds the line with amount 0.
        UsrCheckItems1.Add(GLAcct, Description, 0, Term, PropUnit)

        'Enable Delete Button if we have Rows
        EnableDelete()
    End Sub
    Sub EnableDelete()
        ' Delete is enabled only while the grid has at least one line.
        btnDeleteItem.Enabled = (UsrCheckItems1.RowCount > 0)

    End Sub

    Private Sub btnDeleteItem_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteItem.Click
        'Delete Row


        Dim Tfilter As String, Dprompt As String, NTitle As String
        Dim Iint As Integer

        ' Any pending edit on the item row is cancelled before rows are removed.
        InvoiceItemsBindingSource.CancelEdit()
        If IsNew Then

            ' The item source lists saved invoices' items; the new invoice's lines are only in the
            ' grid until Save.
            If Not InvoiceItemsBindingSource.Current Is Nothing AndAlso InvoiceItemsBindingSource.Current("Invoice_ID").Equals(InvoicesBindingSource.Current("ID")) Then
                InvoiceItemsBindingSource.RemoveCurrent()
            End If

            ' The line goes from the grid; the database is touched only when the invoice is saved.
            UsrCheckItems1.Delete(UsrCheckItems1.SelectedIndex)
        Else
            'Get the selected item.
            Iint = UsrCheckItems1.SelectedIndex
            Debug.Print(Iint.ToString)
            Tfilter = InvoiceItemsBindingSource.Filter

            ' The ID text on the selected grid line is the key of its InvoiceItems row.
            NTitle = UsrCheckItems1.Item(UsrCheckItems1.SelectedIndex).ID.Text.ToString
            ' The prompt shows the grid index as the item number.
            Dprompt = "Do you really want to delete Item #" & UsrCheckItems1.SelectedIndex.ToString & "?"
            If MsgBox(Dprompt, MsgBoxStyle.YesNo, Nothing) = MsgBoxResult.Yes Then
                ' The view is narrowed to that one ID, and the row is removed only when exactly
                ' one row matches; the previous filter is restored afterwards.
                InvoiceItemsBindingSource.Filter = "ID = '" & NTitle.ToString & "'"
                If InvoiceItemsBindingSource.Count = 1 Then
                    InvoiceItemsBindingSource.RemoveCurrent()
                    InvoiceItemsBindingSource.EndEdit()
                    ' The deletion is written and the item table refetched, so the grid below
                    ' rebuilds from stored rows.
                    InvoiceItemsTableAdapter.Update(Me._2008dataDataSet.InvoiceItems)
                    InvoiceItemsTableAdapter.Fill(Me._2008dataDataSet.InvoiceItems)
                End If
                InvoiceItemsBindingSource.Filter = Tfilter
                ' The grid is rebuilt from the restored view of this invoice's items.
                UsrCheckItems1.updatefromDatabase(InvoiceItemsBindingSource)
            End If
        End If

        EnableDelete()

    End Sub

    Private Sub btnAddItem_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddItem.Click
        Additem()
    End Sub

    Private Sub VendorBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorBindingSource.CurrentChanged
        If VendorBindingSource.Current Is Nothing Then Exit Sub
        If IsDBNull(VendorBindingSource.Current) Then Exit Sub
        ' Narrows VendorYTD to this vendor within the current group, the row PopulateInvoice and
        ' Additem read defaults from.
        VendorYTDBindingSource.Filter = "Vendor_ID = '" & VendorBindingSource.Current("ID").ToString & "' and Group_ID = '" & guGroupID.ToString & "'"

    End Sub

    Private Sub VendorDataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VendorDataGridView.Click
        ' Clicking a vendor fills the invoice header and seeds the first line from that vendor.
        PopulateInvoice()
    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub UsrCheckItems1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsrCheckItems1.Load

    End Sub

    Private Sub UsrCheckItems1_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles UsrCheckItems1.QueryContinueDrag

    End Sub

    Private Sub UsrCheckItems1_TotalChanged(ByVal TtlCheck As Decimal) Handles UsrCheckItems1.TotalChanged
        ' Shows the grid's running total as currency with two decimals.
        TextBox1.Text = TtlCheck.ToString("c2")
    End Sub
    ''' <summary>
    ''' Sums every posted check (PostStatus 1) for the invoice and shows the number and date of the
    ''' check with the latest Post_date, along with the total paid.
    ''' </summary>
    Public Sub GetTotalPaid(ByVal Invoice_ID As Guid)
        ' An empty GUID stands for a row with no saved key, so no lookup is made.
        If Invoice_ID = Guid.Empty Then Exit Sub
        ' Get Check Nbr ,amt. and Total amount and populate Payment history for this invoice
        Try
            Dim mySystemDB As DAO.DBEngine = New DAO.DBEngineClass
            mySystemDB.SystemDB = "System.mdw"
            ' Nothing gives Date.MinValue, so the first check with a real post date always
            ' replaces it.
            Dim tPostDate As Date = Nothing
            Dim Check_Nbr As String = ""
            'Get Last Check Info
            Dim db As DAO.Database = mySystemDB.OpenDatabase(gBRIDEVIKDatabase)
            Dim rs As DAO.Recordset = db.OpenRecordset("Select * from Checks where INvoice_ID = '" & _
            Invoice_ID.ToString & "' and PostStatus =1")
            Dim Ttl_Paid As Decimal = 0
            While rs.EOF = False
                ' Strictly later dates win, so of two checks posted on the same day the first read
                ' is kept.
                If tPostDate < rs.Fields("Post_date").Value Then
                    tPostDate = rs.Fields("Post_date").Value
                    Check_Nbr = rs.Fields("Check_Nbr").Value
                End If
                ' Every posted check adds to the total, not only the latest one.
                Ttl_Paid += rs.Fields("Check_Amt").Value
                rs.MoveNext()
            End While
            rs.Close()
            db.Close()
            rs = Nothing
            db = Nothing
            Check_NbrTextBox.Text = Check_Nbr
            ' With no posted checks the date stays at MinValue, and the payment date box is
            ' emptied.
            If tPostDate > #1/1/1900# Then
                PaymentDateTextBox.Text = tPostDate.ToShortDateString
            Else
                PaymentDateTextBox.Text = ""
            End If

            Check_AmtTextBox.Text = Ttl_Paid.ToString("c2")
        Catch ex As Exception

        End Try

    End Sub
End Class
