' Handles the owner, management, insurance, work-order and copy-settings parts of the property
' form through its binding sources, with PropertyBindingSource.Current as the property most edits
' are tied to. Adding an owner writes a link row through Owner_PropertyBindingSource and, for a
' new owner, an owner row through NewOwnerBindingSource, then runs the owner CurrentChanged
' handler directly. Tab clicks push stored state values into the state controls, and the
' work-order list is filtered by the current property's ID plus a status clause. The copy panel
' lists the other properties so one property's management fields can be copied into the current
' one, and deleting hands off to DeleteEverything and then refills the property tables here and on
' frmMain.
Partial Public Class frmProperties
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Add an owner to the property. Happens in two cases- create a new 
    ''' owner and add to the DB, or add a owner that already exists to the 
    ''' property (property reference added to table).
    ''' </summary>
    Private Sub btnNewOwnerOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewOwnerOK.Click
        Dim NewOwnerName As String
        Dim NewOwnerID As Guid

        ' RadioButton1 picks the mode: checked means a new owner typed into txtNewOwner, unchecked
        ' means the owner selected through NewOwnerBindingSource.
        If RadioButton1.Checked Then
            'Adding a new Owner. Get a new guid for it and the name.
            NewOwnerID = Guid.NewGuid
            NewOwnerName = txtNewOwner.Text
        Else
            'Adding a existing Owner. Get the owners ID, and reference from the 
            'datagridview. Have to get it from the row we clicked on.
            NewOwnerID = CType(NewOwnerBindingSource.Current("ID"), Guid)
            NewOwnerName = NewOwnerBindingSource.Current("Name")
        End If

        'The add references to the Owner_Property table to link the owner and the property.
        Owner_PropertyBindingSource.Position = Owner_PropertyBindingSource.IndexOf(Owner_PropertyBindingSource.AddNew())
        ' The link carries the property's Group_ID, both IDs and copies of the owner and property
        ' names.
        Owner_PropertyBindingSource.Current("Group_ID") = PropertyBindingSource.Current("Group_ID")
        Owner_PropertyBindingSource.Current("Property_ID") = PropertyBindingSource.Current("ID")
        Owner_PropertyBindingSource.Current("Owner_ID") = NewOwnerID
        Owner_PropertyBindingSource.Current("OWner_Name") = NewOwnerName
        Owner_PropertyBindingSource.Current("Property_Name") = PropertyBindingSource.Current("Property_name")
        ' For an owner already on file Mono raises the owner's CurrentChanged inside this commit, and the handler's
        ' role write into the row still being added threw. The handler runs once the row is in, below.
        RemoveHandler OwnerBindingSource.CurrentChanged, AddressOf OwnerBindingSource_CurrentChanged1
        ' EndEdit commits the pending AddNew row to the underlying table; before this it is only
        ' an uncommitted edit.
        Owner_PropertyBindingSource.EndEdit()
        AddHandler OwnerBindingSource.CurrentChanged, AddressOf OwnerBindingSource_CurrentChanged1

        'If adding a new owner, the Owner row also has to be added to the owner table- if it's an existing owner, 
        'it is already in the table
        If RadioButton1.Checked Then
            ' Same pattern as the link row: Position moves onto the new owner row before its
            ' fields are set. The ID written here is the Guid already put in the link's Owner_ID,
            ' which ties the two rows together.
            NewOwnerBindingSource.Position = NewOwnerBindingSource.IndexOf(NewOwnerBindingSource.AddNew())
            NewOwnerBindingSource.Current("Group_ID") = PropertyBindingSource.Current("Group_ID")
            NewOwnerBindingSource.Current("ID") = NewOwnerID
            NewOwnerBindingSource.Current("Name") = NewOwnerName
            'this is just to save time, it's a condo, so set role and HOA usually gets the whole year
            'You can manually edit it back if needed
            If frmMain.CheckBookBindingSource.Current("Business") = uBusType.Condo Then
                cmbRole.SelectedIndex = 0 'Owner
            Else
                cmbRole.SelectedIndex = 2 'Management
                NumericUpDown1.Value = 100 'default to 100% for management
            End If
            NewOwnerBindingSource.EndEdit()
        Else 'existing organization, nothing to set
        End If
        ' Mono raises no CurrentChanged when the owner enters the new link's empty owner list, which
        ' left the owner's tabs (Address, Contract...) disabled.
        OwnerBindingSource_CurrentChanged1(OwnerBindingSource, EventArgs.Empty)

        ' The panel closes in both modes once the rows are committed.
        pnlNewOwner.Visible = False

    End Sub

   
    Private Sub txtNewOwner_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNewOwner.TextChanged
        ' enablenewowner runs on each change of the typed name here and on each content click in
        ' OwnerDataGridView, the inputs of the two add modes.
        enablenewowner()
    End Sub

    Private Sub OwnerDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OwnerDataGridView.CellClick

    End Sub

    Private Sub OwnerDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OwnerDataGridView.CellContentClick
        enablenewowner()

    End Sub

    Private Sub OwnerDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OwnerDataGridView.SelectionChanged
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then passes only the property's ID to DeleteEverything, with the
    ''' other three Guid arguments set to Guid.Empty and the "Property" scope. The refills run
    ''' whatever it returns, and answering No changes nothing.
    ''' </summary>
    Public Sub DeleteProperty()
        Dim ErrStr As String
        Dim PropType As String = "property"
        ' Business = 1 switches the prompt and title wording to "community"; any other value keeps
        ' "property".
        If frmMain.CheckBookBindingSource.Current("Business") = 1 Then PropType = "community"

        ErrStr = "Removing this " & PropType & " will remove all units, residents and other information for this " & PropType & vbCrLf _
        & "and delete all general ledger entries related to it." & vbCrLf & vbCrLf _
        & "This cannot be undone, and all records will be deleted."

        ErrStr += vbCrLf & vbCrLf & "Do you really want to remove this " & PropType & "?"
        If MsgBox(ErrStr, vbYesNo, "Delete " & PropType) = vbYes Then
            If DeleteEverything(Guid.Empty, PropertyBindingSource.Current("ID"), Guid.Empty, Guid.Empty, "Property") = True Then
            Else
            End If
            ' frmMain's table is refilled and rebound first, then this form's own copy, so both
            ' property lists drop the removed property.
            frmMain.PropertyTableAdapter.Fill(frmMain._2008dataDataSet._Property)
            frmMain.RebindProperties()
            PropertyTableAdapter.Fill(_2008dataDataSet._Property)
            frmMain.progressbar.Value = 0
            frmMain.StatusStrip1.Refresh()
        End If
    End Sub

    Private Sub UsrState3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsrState3.Load

    End Sub

    Private Sub UsrZip4_ChangeUICues(ByVal sender As System.Object, ByVal e As System.Windows.Forms.UICuesEventArgs) Handles UsrZip4.ChangeUICues

    End Sub

    Private Sub UsrState4_StateChanged(ByVal NewState As String) Handles UsrState4.StateChanged
        Try


            ' Any exception from this write is caught and dropped, so a state change never
            ' surfaces an error from this handler.
            If Not IsDBNull(InsuranceBindingSource.Current) Then
                InsuranceBindingSource.Current("State") = UsrState4.State
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TabControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.Click
        ' Tabs are matched by their Name property, not their caption.
        Dim SelectedTabName As String = TabControl1.SelectedTab.Name

        Select Case SelectedTabName
            Case "Management"
                If Not PropertyBindingSource.Current Is Nothing Then
                    'tabs within a tabpage cause the statechanged event to fire in the control, so this can be called 
                    'before the data is loaded- check for existing data and skip if not found
                    If Not IsDBNull(PropertyBindingSource.Current("mGMT_sTATE")) Then UsrState2.State = PropertyBindingSource.Current("mGMT_sTATE")
                End If


            Case "Insurance"
                EnableInsurance()

            ' Owner and Board share UsrState3. The owner's stored state is used first, then
            ' frmMain's default state, and if both are null UsrState3 keeps whatever it already
            ' showed.
            Case "Owner", "Board"
                If Not OwnerBindingSource.Current Is Nothing Then
                    'this can be called before the data is loaded- check for existing data
                    If Not IsDBNull(OwnerBindingSource.Current("State")) Then
                        UsrState3.State = OwnerBindingSource.Current("State")
                    Else 'no state entered, use default state
                        If Not IsDBNull(frmMain.dbDefaultBindingSource.Current("DefaultState")) Then UsrState3.State = frmMain.dbDefaultBindingSource.Current("DefaultState")
                    End If

                Else 'no owner data, so set to default state by default
                    If Not IsDBNull(frmMain.dbDefaultBindingSource.Current("DefaultState")) Then UsrState3.State = frmMain.dbDefaultBindingSource.Current("DefaultState")
                End If

        End Select

    End Sub

    Private Sub TabControl1_TabIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.TabIndexChanged

    End Sub

    Private Sub Compliance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Compliance.Click

    End Sub

    Private Sub btnCompTick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompTick.Click
        Dim prop As frmMain
        prop = frmMain
        ' The reminder falls one month before the study's anniversary: a study in month 3 of year
        ' Y gives month 2 of year Y+1 as the tickler date, while the message text shows month 3 of
        ' year Y+1 as the due date.
        prop.DisplayTickler(True, DateAdd(DateInterval.Year, 1.0, DateAdd(DateInterval.Month, -1, DateReserveStudyDateTimePicker.Value.Date)), "Reserve Study Due - " & PropertyBindingSource.Current("Property_Name").ToString, "Study due " & DateAdd(DateInterval.Year, 1.0, DateReserveStudyDateTimePicker.Value.Date).ToShortDateString, "Task")
    End Sub

    Private Sub Owner_PropertyDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Owner_PropertyDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Handling DataError stops the DataGridView from showing its default error dialog; the empty
    ''' Try drops the bad value silently.
    ''' </summary>
    Private Sub Owner_PropertyDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Owner_PropertyDataGridView.DataError
        Try


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same as the Owner_Property grid: handling the event keeps the default DataGridView error
    ''' dialog from appearing.
    ''' </summary>
    Private Sub UserFieldsDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles UserFieldsDataGridView.DataError
        Try


        Catch ex As Exception

        End Try
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Index 0 gives a 3-2-4 digit mask and any other index a 2-7 digit mask. The index itself
        ' is stored in Mgmt_TINCD, which CopyMangementfromProp later reads back into ComboBox2 and
        ' so back through this handler.
        If ComboBox2.SelectedIndex = 0 Then
            MskMGMTSSN.Mask = "000-00-0000"
        Else
            MskMGMTSSN.Mask = "00-0000000"
        End If
        PropertyBindingSource.Current("Mgmt_TINCD") = ComboBox2.SelectedIndex
    End Sub

    Private Sub PropertyDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PropertyDataGridView.CellContentClick

    End Sub
    Private Sub btnOwnerLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOwnerLookup.Click
        ' The lookup button works as a toggle: its Checked state shows or hides the owner search
        ' grid.
        OwnerDataGridView1.Visible = btnOwnerLookup.Checked
    End Sub

    Private Sub BindingSource1_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindOwnerBindingSource1.CurrentChanged

    End Sub

    Private Sub OwnerDataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OwnerDataGridView1.CellClick
        'find row in property.
        If e.RowIndex < 0 Then Exit Sub
        ' The clicked row's PropID is matched as text against the ID column; Find returns -1 when
        ' that property isn't in the list, and the lookup grid then stays open.
        Dim idx As Integer = PropertyBindingSource.Find("ID", OwnerDataGridView1.Rows(e.RowIndex).Cells("PropID").Value.ToString)
        If idx > -1 Then
            Me.Cursor = Cursors.WaitCursor
            PropertyBindingSource.Position = idx
            btnOwnerLookup.Checked = False
            OwnerDataGridView1.Visible = False
        End If
        ' The cursor is reset on both the found and not-found paths.
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub OwnerDataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OwnerDataGridView1.CellContentClick

    End Sub
    Public Sub SetWOFilter()
        Dim Filter As String

        ' Builds a RowFilter with the property clause first and the status clause appended; each
        ' status clause starts with "and". For example, "Open" gives Property_ID = '<id>' and
        ' Status = 2. The codes match the CellFormatting text: 0 Closed, 1 Invoiced, 2 Open.
        Select Case cmbShowWO.Text
            Case "All"
                Filter = ""
            Case "Open"
                Filter = "and Status = 2"
            Case "Closed"
                Filter = "and Status = 0"
            Case "Invoiced"
                Filter = "and Status = 1"
        End Select
        'Property_ID
        WorkOrderBindingSource.Filter = "Property_ID = '" & PropertyBindingSource.Current("ID").ToString & "' " & Filter

    End Sub


    Private Sub ToolStripComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbShowWO.Click
    End Sub
    Private Sub WorkOrderDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles WorkOrderDataGridView.CellContentClick

    End Sub

    Private Sub WorkOrderDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles WorkOrderDataGridView.CellFormatting

        ' The StatusDisplay1 cell's shown value is replaced with text taken from the Status1 cell
        ' of the same row, using the same codes as SetWOFilter.
        If WorkOrderDataGridView.Columns(e.ColumnIndex).Name = "StatusDisplay1" Then

            Select Case WorkOrderDataGridView.Rows(e.RowIndex).Cells("Status1").Value
                Case 0 '"Closed"
                    e.Value = "Closed"
                Case 1 '"Invoiced"
                    e.Value = "Invoiced"
                Case 2 '"Open"
                    e.Value = "Open"
            End Select
        End If
    End Sub

    Private Sub cmbShowWO_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbShowWO.SelectedIndexChanged
        SetWOFilter()
    End Sub

    Private Sub btnWo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWo.Click
        If WorkOrderDataGridView.SelectedRows.Count > 0 Then
            ' Only the first selected row is opened, identified by its ID cell as text.
            frmMain.DisplayWorkOrder(False, WorkOrderDataGridView.SelectedRows(0).Cells("ID").Value.ToString, "")
        End If
    End Sub

    Private Sub WorkOrderBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorkOrderBindingSource.CurrentChanged
        ' The open button is enabled only while the filtered list holds at least one work order.
        btnWo.Enabled = WorkOrderBindingSource.Count > 0
    End Sub

    Private Sub Property_NameTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Property_NameTextBox.TextChanged

        ' Only while bNew is set, apostrophes are stripped. The caret is moved to the end because
        ' resetting Text would otherwise leave it at the start.
        If bNew Then
            If Property_NameTextBox.Text.Contains("'") Then
                MsgBox("The apostrophe character ( ' ) isn't valid in property names.", MsgBoxStyle.OkOnly, "Invalid Character")
                Property_NameTextBox.Text = Property_NameTextBox.Text.ToString.Replace("'", "")
                Property_NameTextBox.SelectionStart = Property_NameTextBox.Text.Length
            End If
        End If
    End Sub


    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        lstProps.Items.Clear()


        ' Every property except the current one is listed, compared by name, so any other property
        ' sharing the current name is left out as well.
        For Each Row As DataRowView In Me.PropertyBindingSource
            If Row("Property_Name") <> PropertyBindingSource.Current("Property_Name") Then
                lstProps.Items.Add(Row("Property_Name"))
            End If

        Next
        pnlCopy.Visible = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        pnlCopy.Visible = False
    End Sub

    Private Sub btnCopyCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyCancel.Click
        pnlCopy.Visible = False
    End Sub

    Private Sub lstProps_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstProps.SelectedIndexChanged
        If lstProps.SelectedItem IsNot Nothing Then
            ' Picking a name copies at once. CopyMangementfromProp clears lstProps, which raises
            ' this event again with SelectedItem Nothing, and the guard stops a second copy.
            CopyMangementfromProp(lstProps.SelectedItem.ToString)
        End If
    End Sub

    ''' <summary>
    ''' Copies the management and report fields of the first property with a matching name into this
    ''' form's controls. Null columns are skipped, so the current values stay in place. Mgmt_TINCD
    ''' goes through ComboBox2, whose handler also resets the mask and writes the code into the
    ''' current property.
    ''' </summary>
    Public Sub CopyMangementfromProp(ByVal PropertyNAme As String)
        lstProps.Items.Clear()


        For Each Row As DataRowView In Me.PropertyBindingSource
            If Row("Property_Name") = PropertyNAme Then


                If Not IsDBNull(Row("Mgmt_name")) Then Mgmt_NameTextBox.Text = Row("Mgmt_name")
                If Not IsDBNull(Row("Mgmt_Address")) Then Mgmt_AddressTextBox.Text = Row("Mgmt_Address")
                If Not IsDBNull(Row("Mgmt_City")) Then Mgmt_CityTextBox.Text = Row("Mgmt_City")
                If Not IsDBNull(Row("Mgmt_State")) Then UsrState2.Text = Row("Mgmt_State")
                If Not IsDBNull(Row("Mgmt_Zip")) Then UsrZip2.Zip = Row("Mgmt_Zip")
                If Not IsDBNull(Row("Report_Heading")) Then Report_HeadingTextBox.Text = Row("Report_Heading")
                ' Watermark is loaded into Report_FootingTextBox, and Report_Footing into
                ' TextBox2.
                If Not IsDBNull(Row("Watermark")) Then Report_FootingTextBox.Text = Row("Watermark")
                If Not IsDBNull(Row("Report_Footing")) Then TextBox2.Text = Row("Report_Footing")

                If Not IsDBNull(Row("Mgmt_Phone")) Then Mgmt_PhoneTextBox.Text = Row("Mgmt_Phone")
                If Not IsDBNull(Row("Mgmt_TIN")) Then MskMGMTSSN.Text = Row("Mgmt_TIN")
                If Not IsDBNull(Row("Mgmt_TINCD")) Then
                    ComboBox2.SelectedIndex = Row("Mgmt_TINCD")
                Else
                    ComboBox2.SelectedIndex = 0
                End If
                If Not IsDBNull(Row("Mgmt_Logo")) Then
                    ' The MemoryStream is left open because an Image made by Image.FromStream
                    ' needs its stream for as long as the image is used. WriteValue then pushes
                    ' the image into the picture box's bound field.
                    Dim arrImage As Byte() = Row("Mgmt_Logo")
                    Dim ms As New System.IO.MemoryStream(arrImage)
                    Me.UsrPicBar7.PictureBox1.Image = Image.FromStream(ms)
                    Me.UsrPicBar7.PictureBox1.DataBindings("Image").WriteValue()
                End If
                ' Text set in code doesn't reach the bound row until the box is left.
                For Each c As Control In New Control() {Mgmt_NameTextBox, Mgmt_AddressTextBox, Mgmt_CityTextBox, UsrZip2, Report_HeadingTextBox, Mgmt_PhoneTextBox, MskMGMTSSN}
                    ' DataBindings(0) needs each listed control to have at least one binding.
                    c.DataBindings(0).WriteValue()
                Next
                Exit For
            End If

        Next
        ' The panel closes whether or not a matching name was found.
        pnlCopy.Visible = False

    End Sub
End Class
