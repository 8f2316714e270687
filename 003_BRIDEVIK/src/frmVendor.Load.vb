' Maintains vendors in a form whose tables all live in one dataset, each loaded by its own table
' adapter over the shared DataConnection. Loading ties the year-to-date rows and the checkbook
' list to frmMain's current checkbook, and hides or disables editing for users without vendor
' rights. When the current vendor changes, its user fields and attachments are filtered by its ID
' and the TIN, status, type and state controls are set from the row; those controls then write the
' user's choices back into the same row. A show-filter and a name search narrow and move through
' the vendor list, and toolbar buttons open attachments or reports for the current vendor.
Partial Public Class frmVendor
    Inherits System.Windows.Forms.Form

    Private Sub Vendor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindRelation(VendorYTDBindingSource, "Vendor_VendorYTD")
        BindRelation(VendorInsuranceBindingSource, "Vendor_Insurance")
        BindRelation(InsuranceBindingSource, "Vendor_Insurance")
        ReadCurrencyText(Me)

        ' A single ampersand in a group box caption marks a mnemonic and is not drawn, so it is
        ' doubled: a checkbook named "Smith & Co" then shows as "Smith & Co".
        Me.GroupBox2.Text = "Year to Date Payments for '" & frmMain.CheckBookBindingSource.Current("Checkbook_Name").ToString.Replace("&", "&&") & "'"

        ' The flag holds the label state last applied, so the toolbars are relabeled and the form
        ' resized only when frmMain's menu check differs from it.
        If bMenuAreLabeled <> frmMain.ShowLabelsToolStripMenuItem.Checked Then
            bMenuAreLabeled = frmMain.ShowLabelsToolStripMenuItem.Checked

            modGeneral.UpdateToolbar(Me.VendorBindingNavigator, bMenuAreLabeled)
            modGeneral.UpdateToolbar(Me.BindingNavigator1, bMenuAreLabeled)
            modGeneral.UpdateToolbar(Me.BindingNavigator4, bMenuAreLabeled)
            modGeneral.UpdateToolbar(Me.ToolStrip1, bMenuAreLabeled)

            ' On a main window narrower than 1100 pixels, unless small fonts are set, the form is
            ' maximized; otherwise labeled toolbars get a form 25 pixels taller (525 against 500).
            If frmMain.Width < 1100 And Not gSize.FontSmall Then
                Me.WindowState = FormWindowState.Maximized
            Else
                If bMenuAreLabeled Then
                    Me.Height = 525
                Else
                    Me.Height = 500
                End If
            End If
        End If

        BindingNavigator4.Visible = True
        BindingNavigator1.Visible = True
        ToolStrip1.Visible = True

        ' Constraints are switched off before the fills, so related tables can load in any order,
        ' such as Checks before Vendor, without the parent rows already present.
        Me._2008dataDataSet.EnforceConstraints = False

        ' Every adapter gets the connection string before any Fill below runs, since each fill
        ' opens its adapter's own connection.
        ChecksTableAdapter.Connection.ConnectionString = DataConnection
        VendorTableAdapter.Connection.ConnectionString = DataConnection
        VendorYTDTableAdapter.Connection.ConnectionString = DataConnection

        UserFieldsTableAdapter.Connection.ConnectionString = DataConnection
        AttachmentsTableAdapter.Connection.ConnectionString = DataConnection

        InsuranceTableAdapter.Connection.ConnectionString = DataConnection


        ' Sorts are set before the tables are filled and stay on the binding sources, so rows
        ' loaded later are shown in the same order.
        UserFieldsBindingSource.Sort = "User_Title ASC"


        VendorBindingSource.Sort = "Vendor_Name ASC"

        AttachmentsBindingSource.Sort = "Description ASC"
        ChecksBindingSource.Sort = "Post_date DESC"

        Me.ChecksTableAdapter.Fill(Me._2008dataDataSet.Checks)

        Me.VendorTableAdapter.Fill(Me._2008dataDataSet.Vendor)
        Me.VendorYTDTableAdapter.Fill(Me._2008dataDataSet.VendorYTD)
        BindRelation(VendorYTDBindingSource, "Vendor_VendorYTD")
        ' Year-to-date rows are limited to the current checkbook by comparing Group_Id as quoted
        ' text with its ID; VendorBindingSource_CurrentChanged applies the same filter again.
        VendorYTDBindingSource.Filter = "Group_Id = '" & frmMain.CheckBookBindingSource.Current("ID").ToString & "'"

        Me.UserFieldsTableAdapter.Fill(Me._2008dataDataSet.UserFields)
        Me.AttachmentsTableAdapter.Fill(Me._2008dataDataSet.Attachments)

        Me.InsuranceTableAdapter.Fill(Me._2008dataDataSet.Insurance)
        ' When the selection changes, cmbShow_SelectedIndexChanged runs, filters the vendors by
        ' the text of the second entry and refills the vendor table.
        cmbShow.SelectedIndex = 1
        UsrAcct1.PropertyID = Guid.Empty
        ' If there is no current checkbook, or its ID cannot be assigned, GroupID keeps whatever
        ' value it had and loading continues.
        Try
            UsrAcct1.GroupID = frmMain.CheckBookBindingSource.Current("ID")

        Catch ex As Exception

        End Try

        If My.Settings.OpenAccounts = True Then
            UsrAcct1.Type = usrAcct.uType.AllButTotals
        Else
            UsrAcct1.Type = usrAcct.uType.CheckItem
        End If

        With ToolStripComboBox2
            .Items.Clear()
            .Items.Add("All")

            ' ReDim takes an upper bound, so n checkbooks give n + 1 slots and the last stays
            ' empty; slot i lines up with combo item i + 1, because "All" holds item 0.
            ReDim aryGenIDs(frmMain.CheckBookBindingSource.Count)
            Dim i As Integer = 0
            For Each dr As DataRowView In frmMain.CheckBookBindingSource
                aryGenIDs(i).ID = dr("ID")
                aryGenIDs(i).Name = dr("Checkbook_name")
                .Items.Add(dr("Checkbook_name"))
                i += 1
            Next

            .Text = frmMain.CheckBookBindingSource.Current("Checkbook_name")
        End With

        With LL1
            .Text = "From:"
            .AutoSize = True
            .Name = "LL1"
        End With

        With LL2
            .Text = " to "
            .AutoSize = True
            .Name = "LL2"
        End With

        ' The fiscal dates are assigned as strings, which VB converts to dates under the current
        ' culture.
        With date1.DateTimePicker
            .Value = frmMain.CheckBookBindingSource.Current("Fiscal_Begin").ToString
            .Format = DateTimePickerFormat.Short
            .Width = 85

            .Name = "Date1"
            AddHandler date1.ValueChanged, AddressOf Date1Value_Changed
        End With

        With date2.DateTimePicker
            .Value = frmMain.CheckBookBindingSource.Current("Fiscal_End").ToString
            .Format = DateTimePickerFormat.Short
            .Width = 85

            .Name = "Date2"

            AddHandler date2.ValueChanged, AddressOf Date2Value_Changed
        End With

        With ToolStrip1
            ' Each insert goes just before the item that is currently last: with items A and B the
            ' strip becomes A, date1, " to ", date2, B.
            .Items.Insert(.Items.Count - 1, date1)
            .Items.Insert(.Items.Count - 1, LL2)
            .Items.Insert(.Items.Count - 1, date2)
        End With


        ToolStripComboBox1.Text = "Current Fiscal Year"

        ' Without vendor edit rights, add, delete, save and their separator are hidden, the left
        ' panel is disabled, and so is every tab page below.
        BindingNavigatorAddNewItem.Visible = gUser.Edit_Vendor
        BindingNavigatorDeleteItem.Visible = gUser.Edit_Vendor
        VendorBindingNavigatorSaveItem.Visible = gUser.Edit_Vendor
        BindingNavigatorSeparator.Visible = gUser.Edit_Vendor
        SplitContainer2.Panel1.Enabled = gUser.Edit_Vendor

        If gUser.Edit_Vendor = False Then
            For Each tp As TabPage In TabControl1.TabPages
                tp.Enabled = False
            Next

        End If

        ' Run starts enabled only when the current vendor has attachments;
        ' AttachmentsBindingSource_CurrentChanged keeps it in step after that.
        btnRun.Enabled = AttachmentsBindingSource.Count > 0
        enablebuttons()


    End Sub

    Private Sub StateTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub StateLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Address2TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Address2TextBox.TextChanged

    End Sub

    Private Sub Address2Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Vendor_AccountLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TINcdCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtfytd.TextChanged

    End Sub

    Private Sub DescriptionTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescriptionTextBox.TextChanged

    End Sub

    Private Sub DescriptionLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' The list is in name order, so a vendor given a new name moves in it once its box is left.
    ''' Mono's window keeps the old index, which then holds another vendor: it is moved onto the
    ''' vendor it showed, as .NET's is.
    ''' </summary>
    Private Sub VendorBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles VendorBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemMoved AndAlso e.OldIndex = VendorBindingSource.Position Then VendorBindingSource.Position = e.NewIndex
    End Sub

    Private Sub VendorBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorBindingSource.CurrentChanged
        ' The previous vendor's year-to-date row, which the list still holds here, keeps what was
        ' typed into it (Mono's list moves on without ending its edit, which Save then can't reach).
        VendorYTDBindingSource.EndEdit()
        ' While a row is being added, the handler stops here, so the new row keeps its defaults
        ' and the filters and combos are left as they are.
        If bIsNew = True Then Return
        ' The year-to-date rows shown are the current checkbook's (as set on opening), also after a
        ' delete filtered them by the deleted vendor; values typed went into another checkbook's row.
        VendorYTDBindingSource.Filter = "Group_Id = '" & frmMain.CheckBookBindingSource.Current("ID").ToString & "'"

        ' An empty list leaves no current vendor, so the whole split container is disabled and no
        ' field lookups are made.
        If VendorBindingSource.Current Is Nothing Then
            Try
                SplitContainer2.Enabled = False
            Catch ex As Exception

            End Try
        Else
            SplitContainer2.Enabled = (VendorBindingSource.Count > 0)

            ' Both filters match Vendor_ID as quoted text against the current vendor's ID, so only
            ' that vendor's user fields and attachments stay visible.
            UserFieldsBindingSource.Filter = "Vendor_ID='" & VendorBindingSource.Current("ID").ToString & "'"
            AttachmentsBindingSource.Filter = "Vendor_ID ='" & VendorBindingSource.Current("ID").ToString & "' "
            AttachmentsBindingSource.Sort = "Description ASC"

            ' A null TINcd is written back into the row as False, so the row itself holds a value;
            ' setting the combo text can raise cmbTinType_SelectedIndexChanged, which sets the
            ' mask.
            If IsDBNull(VendorBindingSource.Current("TINcd")) Then VendorBindingSource.Current("TINcd") = False
            If VendorBindingSource.Current("TINcd") = True Then
                cmbTinType.Text = "Tax ID Nbr:"
            Else
                cmbTinType.Text = "Soc Sec Nbr:"
            End If

            If IsDBNull(VendorBindingSource.Current("Status")) Then
                Me.ComboBox1.Text = "Available Globally"
            Else
                ' Status codes follow the cmbShow filters: 0 is tied to the checkbook, 1 to the
                ' property, 9 means inactive, and null or any other value counts as global.
                Select Case VendorBindingSource.Current("Status")
                    Case 0
                        ComboBox1.Text = "Available this Checkbook Only"

                    Case 1
                        Me.ComboBox1.Text = "Available this Property Only"

                    Case 9
                        Me.ComboBox1.Text = "Inactive - do not show for Disbursements"

                    Case Else
                        Me.ComboBox1.Text = "Available Globally"

                End Select
            End If

            ' Defaulting a null Type to "C" gives the type lookup below a first character to read.
            If IsDBNull(VendorBindingSource.Current("Type")) Then VendorBindingSource.Current("Type") = "C"

            If IsDBNull(VendorBindingSource.Current("state")) = False Then
                Me.UsrState1.State = VendorBindingSource.Current("state")
            End If

            ' The button needs the email setting on and text containing both "@" and "."; for
            ' example "a@b" leaves it disabled.
            btnEmail.Enabled = My.Settings.EmailEnabled And Me.EmailTextBox.Text.Contains("@") And Me.EmailTextBox.Text.ToString.Contains(".")

            Dim sType As String = VendorBindingSource.Current("Type").ToString.ToUpper.Substring(0, 1)
            ' Only the first letter counts, upper-cased: "c" becomes Corporation, "N", "I" or an
            ' unknown letter becomes Individual, and cmbType_SelectedIndexChanged writes back the
            ' combo's own letter, so "N" can turn into "I".
            Select Case sType
                Case "C"
                    Me.cmbType.Text = "Corporation"
                Case "O"
                    Me.cmbType.Text = "Other"
                Case "I", "N"
                    Me.cmbType.Text = "Individual"
                Case "D"
                    Me.cmbType.Text = "D/B/A"
                Case Else
                    Me.cmbType.Text = "Individual"
            End Select

            ' This check runs after the state control was set, so a default taken from frmMain
            ' reaches the row but not the control on this pass.
            If IsDBNull(VendorBindingSource.Current("state")) Then
                VendorBindingSource.Current("state") = frmMain.dbDefaultBindingSource.Current("DefaultState")
            End If

            DisplayLedger()
        End If

    End Sub


    Private Sub BindingNavigatorAddNewItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' A chosen file becomes a new attachment row for the current vendor with a fresh GUID; EndEdit
    ''' commits it to the table before Update writes the table's pending changes to the database.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem4.Click
        Dim sFile As String
        Dim sDesc As String

        If (modGeneral.AddAttachement("Find Attachements", sFile, sDesc) = True) Then
            Dim drv As DataRowView = Me.AttachmentsBindingSource.AddNew
            drv("Vendor_ID") = Me.VendorBindingSource.Current("ID")
            drv("File") = sFile
            drv("Date_Update") = Now
            drv("ID") = Guid.NewGuid
            drv("Description") = sDesc
            Me.AttachmentsBindingSource.EndEdit()


            Me.AttachmentsTableAdapter.Update(Me._2008dataDataSet.Attachments)
        End If
    End Sub

    Private Sub AttachmentsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles AttachmentsDataGridView.CellContentClick

    End Sub

    Private Sub AttachmentsDataGridView_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles AttachmentsDataGridView.CellContentDoubleClick
        ' Double-clicking any cell content passes the current attachment's File value to
        ' RunExecute.
        RunExecute(AttachmentsBindingSource.Current("File").ToString, "")
    End Sub



    Private Sub UserFieldsBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserFieldsBindingSource.CurrentChanged

    End Sub

    Private Sub cmbTinType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTinType.SelectedIndexChanged
        ' TINcd is true only for the text "Tax ID Nbr:"; that choice gets the two-seven digit mask
        ' "00-0000000", and any other gets the three-two-four mask, so both take nine digits.
        VendorBindingSource.Current("Tincd") = (cmbTinType.Text = "Tax ID Nbr:")
        If cmbTinType.Text = "Tax ID Nbr:" Then
            Me.MaskedTextBox1.Mask = "00-0000000"

        Else
            Me.MaskedTextBox1.Mask = "000-00-0000"
        End If
    End Sub

    Private Sub cmbType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbType.SelectedIndexChanged
        ' The stored type is the combo text's first letter upper-cased, so "D/B/A" stores "D"; a
        ' non-null value is overwritten only when the letter differs.
        If IsDBNull(VendorBindingSource.Current("Type")) Then
            VendorBindingSource.Current("Type") = cmbType.Text.Substring(0, 1).ToUpper
        Else
            If VendorBindingSource.Current("Type") <> cmbType.Text.Substring(0, 1).ToUpper Then
                VendorBindingSource.Current("Type") = cmbType.Text.Substring(0, 1).ToUpper
            End If
        End If
    End Sub

    Private Sub chkCheckbookonly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub chkPropertyonly_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub UsrState1_StateChanged(ByVal NewState As String) Handles UsrState1.StateChanged
        ' The state stored is the first two characters of the control's text; an entry starting
        ' "TX" stores "TX".
        If VendorBindingSource.Current Is Nothing Then Return
        VendorBindingSource.Current("state") = UsrState1.ComboBox1.Text.Substring(0, 2)

    End Sub

    Private Sub ToolStripComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbShow.Click

    End Sub

    Private Sub VendorBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorBindingNavigator.RefreshItems

    End Sub

    Private Sub cmbShow_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbShow.SelectedIndexChanged

        ' Cases match the combo text exactly, including the double space and trailing space; text
        ' that matches none leaves the filter as it was.
        Select Case cmbShow.Text
            Case "Global"
                Me.VendorBindingSource.RemoveFilter()
            Case "All for this  Checkbook/Property "
                ' The wider case also lets in status -1 rows; if no current property or checkbook
                ' can be read, the exception is swallowed and the old filter stays.
                Try
                    Me.VendorBindingSource.Filter = "((Property_ID = '" & frmMain.PropertyBindingSource.Current("ID").ToString & "' and status=1) or (Group_ID = '" & frmMain.CheckBookBindingSource.Current("ID").ToString & "' and status=0)) or (status = -1)"
                Catch ex As Exception

                End Try
            Case "Only for this Checkbook/Property"
                Me.VendorBindingSource.Filter = "((Property_ID = '" & frmMain.PropertyBindingSource.Current("ID").ToString & "' and status=1) or (Group_ID = '" & frmMain.CheckBookBindingSource.Current("ID").ToString & "' and status=0))"
            Case "Inactive Vendors"
                Me.VendorBindingSource.Filter = "Status = 9"
        End Select
        ' The vendor table is refilled after each filter change, and the binding source shows the
        ' reloaded rows through the new filter.
        Me.VendorTableAdapter.Fill(Me._2008dataDataSet.Vendor)

        enablebuttons()

    End Sub

    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.Click

    End Sub

    Private Sub ToolStripTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.TextChanged
        ' A case-insensitive prefix search runs over the rows in the list's current name order and
        ' moves to the first match: "sm" stops at the first name beginning "Sm". Empty text
        ' matches the first row, and no match leaves the position where it was.
        Dim Acc As String = ToolStripTextBox1.Text
        Dim Len As Integer = Acc.Length
        Dim iPos As Integer = VendorBindingSource.Position

        Dim iRec As Integer = 0
        For Each dr As DataRowView In VendorBindingSource
            If dr("Vendor_name").ToString.Length >= Len Then
                If dr("Vendor_name").ToString.Substring(0, Len).ToUpper = Acc.ToUpper Then
                    VendorBindingSource.Position = iRec
                    VendorBindingSource.ResetBindings(False)
                    Exit For
                End If
            End If
            iRec += 1
        Next

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Each report call passes a report group and a report name; the ledger and label calls
        ' also pass a query built from the current vendor's ID.
        frmMain.DisplayReports("Vendors", "", "", False, -1, -1, -1, False)

    End Sub

    Private Sub Vendor_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' A wait cursor still showing once the form appears is put back to the default.
        If Cursor.Current = Cursors.WaitCursor Then Cursor.Current = Cursors.Default
    End Sub

    Private Sub ChecksDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub ToolStripComboBox1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.Click

    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Changing the ledger period redisplays the current vendor's ledger.
        DisplayLedger()

    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' The ledger query joins checks to their items and keeps only rows with poststatus 1 for
        ' this vendor.
        frmMain.DisplayReports("Vendors", "VendorLedger", "Select checks.*, checkitems.* from checks inner join Checkitems on checks.ID = checkitems.Check_ID where poststatus=1 and Vendor_ID= '" & VendorBindingSource.Current("ID").ToString & "'", False, -1, -1, -1, False)
    End Sub

    Private Sub InactiveCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AttachmentsBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AttachmentsBindingSource.CurrentChanged
        ' This runs on each change of the current attachment, including when the filter switches
        ' to another vendor, so Run follows whether any attachments remain.
        btnRun.Enabled = AttachmentsBindingSource.Count > 0

        If AttachmentsBindingSource.Current Is Nothing Then Return

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        frmMain.DisplayReports("Vendors", "VendorLabel", "Select * from Vendor where ID ='" & VendorBindingSource.Current("ID").ToString & "'", False, -1, -1, -1, False)


    End Sub

    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SplitContainer2_Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer2.Paint

    End Sub
End Class
