' Keeps the property editor's controls and child lists in step with the property row selected in
' PropertyBindingSource, and handles its owners and attachments. When the current property
' changes, its ID filters the binding sources for accounts, user fields, attachments and owner
' links, and null columns are given defaults written back into the row. Owner changes set the TIN
' mask and the role-dependent controls, and the three state controls write their picks back into
' the current row. On first show the form either offers to add a property or, for condo
' checkbooks, computes percentages and stores them on the row. Attachments are added as new rows
' and saved at once through their table adapter.
Imports System.Data.SqlClient

Imports BRIDEVIK.modGeneral
Imports BRIDEVIK.fp
Imports System.Data.OleDb

Partial Public Class frmProperties
    Inherits System.Windows.Forms.Form

    Private Sub PropertyBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PropertyBindingSource.CurrentChanged
        Dim PropertyID As Guid
        If PropertyBindingSource.Current Is Nothing Then
        Else

            ' Every step below needs the row's ID, so a row without one leaves all controls and
            ' filters as they were for the last property.
            If Not IsDBNull(PropertyBindingSource.Current("ID")) Then
                PropertyID = PropertyBindingSource.Current("ID")

                If Not IsDBNull(PropertyBindingSource.Current("State")) Then
                    UsrState1.State = PropertyBindingSource.Current("State")
                End If

                If Not IsDBNull(PropertyBindingSource.Current("mgmt_state")) Then
                    UsrState2.State = PropertyBindingSource.Current("mgmt_state")
                End If
                ' Mgmt_TINCD is used directly as the combo index, so the stored value must be a
                ' valid index into ComboBox2's items.
                If Not IsDBNull(PropertyBindingSource.Current("Mgmt_TINCD")) Then
                    ComboBox2.SelectedIndex = PropertyBindingSource.Current("Mgmt_TINCD")
                Else
                    ComboBox2.SelectedIndex = 0
                End If

                InsuranceBindingSource.Filter = "Tenant_ID = '" & System.Guid.Empty.ToString & "'"

                ' DataView filter syntax needs each GUID as a quoted string, so every ID is turned
                ' into text and wrapped in single quotes.
                OtherAcctsBindingSource.Filter = "Property_ID ='" & PropertyID.ToString & "' and CAM=true" & _
                          " and Unit_ID ='" & System.Guid.Empty.ToString & "'" & _
                          " and tenant_id ='" & System.Guid.Empty.ToString & "'"

                OtherAcctsBindingSource.Sort = "CAM_TITLE ASC"

                UUSerFieldsBindingSource.Filter = "Group_ID = '" & PropertyBindingSource.Current("Group_ID").ToString & "' and Property_ID ='" & PropertyID.ToString & "'and Property = True"
                UUSerFieldsBindingSource.Sort = "User_Title ASC"

                OUserFieldBindingSource.Filter = "Group_ID = '" & PropertyBindingSource.Current("Group_ID").ToString & "' and Property_ID ='" & PropertyID.ToString & "'and Owner = True"
                OUserFieldBindingSource.Sort = "User_Title ASC"

                ' The user fields table is refilled from the database on every property change;
                ' the filters set just above stay on their binding sources and apply to the
                ' refilled rows.
                Me.UserFieldsTableAdapter1.Fill(Me._2008dataDataSet.UserFields)

                AttachmentsBindingSource.Filter = "Property_ID ='" & PropertyID.ToString & "' "
                AttachmentsBindingSource.Sort = "Description ASC"
                SetWOFilter()
                ' mgmt_Format is also used as a combo index; when it is null, index 0 is shown and
                ' 0 is stored, so the row is not left null.
                If Not IsDBNull(PropertyBindingSource.Current("mgmt_Format")) Then
                    cmbFormat.SelectedIndex = PropertyBindingSource.Current("mgmt_Format")
                Else
                    cmbFormat.SelectedIndex = 0
                    PropertyBindingSource.Current("mgmt_Format") = 0
                End If
                ' A null mgmt_Percent is turned into 0 in both the row and the spinner, because
                ' NumericUpDown.Value cannot take a DBNull.
                If IsDBNull(PropertyBindingSource.Current("mgmt_Percent")) Then
                    PropertyBindingSource.Current("mgmt_Percent") = 0
                    NumericUpDown2.Value = 0
                Else
                    NumericUpDown2.Value = PropertyBindingSource.Current("mgmt_Percent")
                End If
                If IsDBNull(PropertyBindingSource.Current("mgmt_Fixed")) Then
                    PropertyBindingSource.Current("mgmt_Fixed") = 0
                End If

                ' Mono keeps the list's position when the filter leaves fewer owners, past the end; the % box's binding
                ' then fails to read the current owner, and the owner list stays on the last property's owners.
                Owner_PropertyBindingSource.Position = 0
                ' Filtering the owner links by this property's ID gives the owner list for this
                ' property; EnableOwner then runs on that filtered list.
                Owner_PropertyBindingSource.Filter = "Property_ID = '" & PropertyBindingSource.Current("ID").ToString & "'"
                EnableOwner()
            End If
        End If

    End Sub

    ''' <summary>
    ''' The list is in name order, so a property given a new name moves in it once its box is left.
    ''' Mono's window keeps the old index, which then holds another property: it is moved onto the
    ''' property it showed, as .NET's is.
    ''' </summary>
    Private Sub PropertyBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles PropertyBindingSource.ListChanged
        ' Only a move of the current item changes the position. Other moves leave it alone, e.g.
        ' item 2 moving to 5 while position is 4 keeps position 4.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemMoved AndAlso e.OldIndex = PropertyBindingSource.Position Then PropertyBindingSource.Position = e.NewIndex
    End Sub

    Private Sub frmProperties_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged

    End Sub

    Private Sub frmProperties_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If xx > 0 Then
        End If
    End Sub

    ''' <summary>
    ''' The wait cursor set while the form loads is cleared here, once the form is first on screen.
    ''' </summary>
    Private Sub Properties_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If Cursor.Current = Cursors.WaitCursor Then
            Cursor.Current = Cursors.Default
        End If
        If PropertyBindingSource.Count = 0 Then
            EnableToolbar()
            If (MsgBox("There are no " & Wordsp & " defined for this checkbook." & vbCrLf & vbCrLf & _
                   "Do you want to add one now?", MsgBoxStyle.YesNo, "Add New " & Wordsp) = MsgBoxResult.Yes) Then
                newproperty()
            End If
        Else
            ' Position 0 is where the list starts anyway, so only a positive DefaultPosition is
            ' applied.
            If DefaultPosition > 0 Then PropertyBindingSource.Position = DefaultPosition
            Dim PercentCommercial As Decimal
            Dim percentrentals As Decimal
            Dim PercentDelinquent As Decimal
            ' The three percentages are computed for condo checkbooks only and only for the
            ' property current at show time.
            If Btype = uBusType.Condo Then
                PercentCommercial = 0
                percentrentals = 0
                PercentDelinquent = 0
                If Not IsDBNull(PropertyBindingSource.Current("Number_Units")) Then

                    PercentCommercial = CountCommercial(PropertyBindingSource.Current("ID"))
                    If PercentCommercial > 0 Then
                        ' The commercial count is divided by the row's Rent_sq_Ft value and scaled
                        ' to a percent.
                        PercentCommercial = (PercentCommercial / PropertyBindingSource.Current("Rent_sq_Ft")) * 100
                    End If
                    percentrentals = CountRentals(PropertyBindingSource.Current("ID"))
                    ' Rentals are a share of Number_Units, with the count of units first passed
                    ' through Max with 1, e.g. 3 rentals in 12 units gives 25.
                    If percentrentals > 0 Then percentrentals = (percentrentals / Max(1, PropertyBindingSource.Current("Number_Units"))) * 100

                    PercentDelinquent = CountDelinquent(PropertyBindingSource.Current("ID"))
                    If PercentDelinquent > 0 Then PercentDelinquent = PercentDelinquent / Max(1, PropertyBindingSource.Current("Number_Units")) * 100
                Else
                    percentrentals = 0
                    PercentCommercial = 0
                    PercentDelinquent = 0
                End If
                PercentCommercialTextBox.Text = PercentCommercial.ToString()
                PercentRentalsTextBox.Text = percentrentals.ToString()
                PercentDelinquentTextBox.Text = PercentDelinquent.ToString()

                ' Writing the results back into the row marks it changed, so they are saved with
                ' the next update of the property table.
                PropertyBindingSource.Current("PercentRentals") = percentrentals
                PropertyBindingSource.Current("PercentCommercial") = PercentCommercial
                PropertyBindingSource.Current("PercentDelinquent") = PercentDelinquent
            End If

        End If
        ' Focus goes to the toolbar text box whether or not a property exists.
        ToolStripTextBox4.Focus()
    End Sub

    Private Sub LotTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TableLayoutPanel6_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Pictures are written before a new property is added, while the current row is still the
        ' one they belong to.
        WritePictures()
        newproperty()
    End Sub

#Region " Code added to this file "
    Sub New()
        ' These fields are set before InitializeComponent, so the singular and plural words are in
        ' place for messages such as the empty-list prompt on show.
        bNew = False
        Words = "Property"
        Wordsp = "Properties"
        bNewIns = False

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
#End Region
    Private Sub MaskedTextBox5_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles MaskedTextBox5.MaskInputRejected

    End Sub

    Private Sub Fax_nbrLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MaskedTextBox1_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles MaskedTextBox1.MaskInputRejected

    End Sub

    Private Sub OwnerBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmbRole.SelectedIndex = 0
        cmbTin.SelectedIndex = 0
        If Not OwnerBindingSource.Current Is Nothing Then
            OUserFieldBindingSource.Filter = "Owner_ID='" & OwnerBindingSource.Current("ID").ToString() & "' and Owner=True"
            OUserFieldBindingSource.Sort = "User_Title ASC"
            If Not IsDBNull(OwnerBindingSource.Current("TINcd")) Then
                ' TINcd may hold a Boolean; CInt(True) is -1 in VB, so Math.Abs turns it into
                ' index 1, and False gives 0.
                cmbTin.SelectedIndex = Math.Abs(CInt(OwnerBindingSource.Current("TINcd")))
            End If
        End If

    End Sub

    Private Sub BindingNavigatorAddNewItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton15.Click
        Dim strDescription As String
        Dim strFile As String
        ' Nothing is added unless the attachment dialog returns True, which also supplies the file
        ' path and description.
        If AddAttachement("Find Attachements", strFile, strDescription) Then
            Dim drv As DataRowView = AttachmentsBindingSource.AddNew()
            ' Mono leaves Current where it was, and EndEdit below commits only the current row.
            AttachmentsBindingSource.Position = AttachmentsBindingSource.IndexOf(drv)
            drv("Property_ID") = PropertyBindingSource.Current("ID")
            drv("File") = strFile
            drv("Date_Update") = Now()
            ' The key is made on the client, so the row has its ID before it reaches the database.
            drv("ID") = Guid.NewGuid()
            drv("Description") = strDescription
            AttachmentsBindingSource.EndEdit()

            ' Update sends every pending change in the Attachments table, not only the new row.
            Me.AttachmentsTableAdapter.Update(Me._2008dataDataSet.Attachments)
        End If
    End Sub

    Private Sub AttachmentsDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles AttachmentsDataGridView.CellContentClick

    End Sub

    Private Sub AttachmentsDataGridView_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles AttachmentsDataGridView.CellContentDoubleClick
        ' Opens the file named in the selected attachment row with an empty argument string.
        RunExecute(AttachmentsBindingSource.Current("File").ToString(), "")
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RunExecute(AttachmentsBindingSource.Current("File").ToString(), "")
    End Sub
    Private Sub cmbTin_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTin.SelectedIndexChanged
        ' Index 0 is the SSN format, nine digits as 3-2-4; any other index gives the 2-7 format.
        If cmbTin.SelectedIndex = 0 Then
            'ssn
            MskSSN.Mask = "000-00-0000"
        Else
            MskSSN.Mask = "00-0000000"
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRole.SelectedIndexChanged
        ' Choosing the Owner role hides the title fields and shows the percent spinner and its
        ' labels; any other role does the reverse.
        TitleLabel.Visible = Not cmbRole.Text = "Owner"
        TitleTextBox.Visible = TitleLabel.Visible
        NumericUpDown1.Visible = Not TitleLabel.Visible
        Label19.Visible = Not TitleLabel.Visible
        Label13.Visible = Not TitleLabel.Visible
        ' The role is stored as the combo index on the current owner-property link row, so the
        ' combo's item order defines the stored values.
        Owner_PropertyBindingSource.Current("Role") = cmbRole.SelectedIndex
    End Sub

    Private Sub OwnerBindingSource_CurrentChanged1(ByVal sender As Object, ByVal e As System.EventArgs) Handles OwnerBindingSource.CurrentChanged
        ' Any exception in this handler, such as when there is no current owner link, is dropped
        ' and the rest of the steps are skipped.
        Try
            EnableOwner()

            ' A True TINCD selects the second TIN format, while null or False selects the SSN
            ' format.
            If Not IsDBNull(OwnerBindingSource.Current("TINCD")) AndAlso OwnerBindingSource.Current("TINCD") = True Then
                cmbTin.SelectedIndex = 1
            Else
                cmbTin.SelectedIndex = 0
            End If
            Dim Role As Integer = 0
            If Not IsDBNull(Owner_PropertyBindingSource.Current("Role")) Then Role = Owner_PropertyBindingSource.Current("Role")
            cmbRole.SelectedIndex = Role
            ' VB's And evaluates all three parts; the button is enabled only when email is
            ' switched on and the address contains both "@" and ".".
            btnemail.Enabled = My.Settings.EmailEnabled And EmailTextBox.Text.Contains("@") And EmailTextBox.Text.Contains(".")
            OUserFieldBindingSource.Filter = "Owner_ID = '" & OwnerBindingSource.Current("ID").ToString & "' and Owner = true"
            If IsDBNull(OwnerBindingSource.Current("State")) Then
                ' An owner with no state takes the default state from the main form's settings
                ' row; otherwise the state control shows the stored one.
                OwnerBindingSource.Current("State") = frmMain.dbDefaultBindingSource.Current("DefaultState")
            Else
                UsrState3.State = OwnerBindingSource.Current("State")
            End If

        Catch ex As Exception
        End Try

    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        ' Opens the Properties report through the main form's report display.
        frmMain.DisplayReports("Properties", "", "", False, -1, -1, -1, False)

    End Sub

    Private Sub UserFieldsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles UserFieldsDataGridView.CellContentClick

    End Sub

    Private Sub Owner_PropertyBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Owner_PropertyBindingSource.CurrentChanged

    End Sub

    Private Sub UsrState1_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsrState1.SizeChanged

    End Sub

    Private Sub UsrState1_StateChanged(ByVal NewState As String) Handles UsrState1.StateChanged
        Try
            ' The chosen state is written straight into the current property row; any error while
            ' writing is dropped.
            If Not IsDBNull(PropertyBindingSource.Current) Then PropertyBindingSource.Current("state") = UsrState1.State
        Catch ex As Exception
        End Try

    End Sub

    Private Sub UsrState2_StateChanged(ByVal NewState As String) Handles UsrState2.StateChanged
        Try
            If Not IsDBNull(PropertyBindingSource.Current) Then PropertyBindingSource.Current("mgmt_state") = UsrState2.State
        Catch ex As Exception
        End Try

    End Sub

    Private Sub UsrState3_StateChanged(ByVal NewState As String) Handles UsrState3.StateChanged
        Try
            ' Owner state goes into the owner row, not the owner-property link row.
            If Not IsDBNull(OwnerBindingSource.Current) Then OwnerBindingSource.Current("State") = UsrState3.State
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRun.Click
        ' With no attachment selected there is no file to run, so the click does nothing.
        If IsNothing(AttachmentsBindingSource.Current) Then Exit Sub
        RunExecute(AttachmentsBindingSource.Current("File").ToString(), "")

    End Sub

    Private Sub AttachmentTextBox_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If LeasesBindingSource.Current("Attachement") > "" Then
            RunExecute(LeasesBindingSource.Current("Attachement").ToString, "")
        End If
    End Sub

    Private Sub AttachmentTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' EndEdit commits the pending edit to the table first, so that Update sees it and sends it
        ' to the database.
        Me.LeasesBindingSource.EndEdit()
        Me.LeasesTableAdapter.Update(Me._2008dataDataSet.Leases)
    End Sub


End Class
