' The partial usrTenant control saves the current tenant and its related tables, starts entry of a
' new tenant, and switches its controls between view and edit modes. SaveTenant writes the
' picture, default values and audit fields into the current row. It then sends the tenant, lease,
' unit and violation tables to the database in that order, then the later tables, and reloads the
' list filtered to the saved tenant. Setting SetNew to True picks a group, reloads tenants and
' adds a blank row. The next SaveTenant applies new-tenant defaults while bNew is still set and
' clears it afterwards.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.Compatibility
Imports System.Windows.forms
Imports System.IO
Imports System.Drawing
Partial Public Class usrTenant
    Inherits UserControl

    ''' <summary>
    ''' Runs with list events off and bLoading set, so bound handlers can tell a save from user
    ''' edits. Any exception reaches the outer Catch, which turns list events back on and calls
    ''' HandleError. bLoading is cleared after either path.
    ''' </summary>
    Public Sub SaveTenant()

        Dim bs As BindingSource
        Try
            If IsDBNull(TenantBindingSource.Current) Then Exit Sub
            bs = TenantBindingSource

            bs.RaiseListChangedEvents = False
            bLoading = True
            ' The tenant ID is read before any row changes and is later passed to AddClose for a
            ' new tenant.
            Dim tid As Guid = bs.Current("ID")

            Dim ms As New MemoryStream
            Dim pic() As Byte


            Try

                ' The picture is encoded as JPEG into memory and its bytes go into the Picture
                ' column. If there is no image, or encoding fails, the Catch sets the column to
                ' Nothing.
                UsrPicBar1.PictureBox1.Image.Save(ms, Imaging.ImageFormat.Jpeg)
                ' The array is sized to the stream length, so a 5,000-byte stream gives indices 0
                ' to 4999. Position is reset because Save leaves the stream at its end.
                ReDim pic(ms.Length - 1)
                ms.Position = 0
                ms.Read(pic, 0, ms.Length)

                bs.Current("Picture") = pic
            Catch ex As Exception
                bs.Current("Picture") = Nothing
            End Try

            ' A blank display name is built first, because the charge-name update below reads the
            ' displayname box.
            If bs.Current("displayname").ToString = "" Then
                CreateDisplayName(True)
            End If


            'update chargename tables with the display name

            UpdateTChargeName(bs.Current("ID"), displayname.Text)

            'changed by

            bs.Current("Updated_by") = gUser.Name
            ' Only the short date is stored here, so the time of the update is dropped.
            bs.Current("Date_Update") = Now.ToShortDateString
            bs.Current("Updated_by") = gUser.Name
            bs = Nothing 'tenant binding source

            ' New-tenant block: sets status 0 and no loan in both the row and the boxes. It then
            ' copies address and billing defaults from the tenant's property, found by filtering
            ' PropertyBindingSource to its Property_ID.
            If bNew Then
                TenantBindingSource.Current("Status") = 0
                TenantBindingSource.Current("loan") = False
                cmbStatus.Text = "Active"
                CheckBox1.Checked = 0
                Me.PrintPropertyCheckBox.Checked = False
                cbLoan.Checked = False
                If Not PropertyBindingSource Is Nothing Then
                    PropertyBindingSource.RaiseListChangedEvents = False
                    ' List events are off while the filter changes, so bound controls are not
                    ' refreshed partway through. The GUID is quoted as a string, giving "ID =
                    ' '<guid>'".
                    PropertyBindingSource.Filter = "ID = '" + TenantBindingSource.Current("Property_ID").ToString + "'"
                    PropertyBindingSource.RaiseListChangedEvents = True
                    Debug.Print(PropertyBindingSource.Current("PRoperty_Name"))

                    ' Each default goes into the row as well as into its box, as the ZIP code does: Mono's
                    ' EndEdit carries no box into the row, and a box on a tab not yet shown isn't bound yet.
                    If Not IsDBNull(PropertyBindingSource.Current("Address_1")) Then AddressTextBox.Text = PropertyBindingSource.Current("Address_1") : TenantBindingSource.Current("Address") = PropertyBindingSource.Current("Address_1")
                    If Not IsDBNull(PropertyBindingSource.Current("Address_2")) Then AddressTextBox2.Text = PropertyBindingSource.Current("Address_2") : TenantBindingSource.Current("Address2") = PropertyBindingSource.Current("Address_2")
                    If Not IsDBNull(PropertyBindingSource.Current("City")) Then CityTextBox.Text = PropertyBindingSource.Current("City") : TenantBindingSource.Current("City") = PropertyBindingSource.Current("City")
                    If Not IsDBNull(PropertyBindingSource.Current("State")) Then UsrState1.State = PropertyBindingSource.Current("State") : TenantBindingSource.Current("State") = PropertyBindingSource.Current("State")
                    If Not IsDBNull(PropertyBindingSource.Current("Zip_code")) Then
                        ' The ZIP box gets the value without hyphens, so "12345-6789" shows as
                        ' "123456789". The row keeps the property's value as it is.
                        UsrZip2.Zip = PropertyBindingSource.Current("Zip_code").ToString.Replace("-", "")
                        TenantBindingSource.Current("Zip_Code") = PropertyBindingSource.Current("Zip_Code")
                    End If

                    'grace period

                    If Not IsDBNull(PropertyBindingSource.Current("DefaultGraceDays")) Then
                        ' Grace days, late fee and square footage are copied only when the
                        ' property's value is above zero. A zero or null leaves the tenant's own
                        ' value.
                        If PropertyBindingSource.Current("DefaultGraceDays") > 0 Then
                            NumericUpDown3.Value = PropertyBindingSource.Current("DefaultGraceDays") : TenantBindingSource.Current("GraceDays") = PropertyBindingSource.Current("DefaultGraceDays")

                        End If
                    End If
                    If Not IsDBNull(PropertyBindingSource.Current("DefaultLateFee")) Then
                        If PropertyBindingSource.Current("DefaultLateFee") > 0 Then
                            Late_FeeTextBox.Text = PropertyBindingSource.Current("DefaultLateFee") : TenantBindingSource.Current("Late_Fee_Charge") = PropertyBindingSource.Current("DefaultLateFee")
                        End If
                    End If
                    If Not IsDBNull(PropertyBindingSource.Current("Rent_Sq_Ft")) Then
                        If PropertyBindingSource.Current("Rent_Sq_Ft") > 0 Then
                            Unit_sqftTextBox.Text = PropertyBindingSource.Current("Rent_Sq_Ft") : TenantBindingSource.Current("Unit_sqft") = PropertyBindingSource.Current("Rent_Sq_Ft")
                        End If
                    End If
                End If


                ComboBox1.SelectedIndex = 0
                cmbRentType.Text = "Monthly"
                ' Move-in date is the posting date. The next due date is one month after the
                ' posting date, passed through FirstOfMonth, and is written to both picker and
                ' row.
                MoveInDateDateTimePicker.Value = gPostingDate : TenantBindingSource.Current("MoveInDate") = MoveInDateDateTimePicker.Value
                Date_Next_DueDateTimePicker.Value = FirstOfMonth(DateAdd(DateInterval.Month, 1, gPostingDate)) : TenantBindingSource.Current("Date_Next_Due") = Date_Next_DueDateTimePicker.Value

                'add user fields

                AddNewRecordUserFields(TenantBindingSource.Current, "Tenant")
                AddNewRecordCamFields(TenantBindingSource.Current, "Tenant")


                ' tGroup is the group chosen when SetNew was set to True. The unit's property and
                ' ID and the tenant ID captured at the start go with it.
                AddClose(tGroup, UnitBindingSource.Current("Property_ID"),
                 UnitBindingSource.Current("ID"), tid)
                ' The binding source goes through a local variable and is assigned back, so
                ' whatever bds holds after AddAlternates becomes the control's source.
                Dim bds As BindingSource = Me.TenantAlternatesBindingSource
                AddAlternates(TenantBindingSource.Current, bds, Me._2008dataDataSet)
                Me.TenantAlternatesBindingSource = bds
                ' Clearing bNew makes later saves skip the defaults above.
                bNew = 0
            End If

            ValidateActive(Me)
            ' The ID is kept before EndEdit and the refill, because the reload filters on it.
            Dim vid As Guid = TenantBindingSource.Current("ID")
            Me.TenantBindingSource.EndEdit()

            TenantBindingSource.RaiseListChangedEvents = False
            ' A failed tenant, lease, unit or violation update stops the save: the edits stay on
            ' screen, not read over. A failed update of a later table does not stop the ones after it.
            Try
                Me.TenantTableAdapter.Update(Me._2008dataDataSet.Tenant)

            Catch ex As Exception
                ' List events are restored before rethrowing. The outer Catch then calls
                ' HandleError as well, so the user sees this message first.
                TenantBindingSource.RaiseListChangedEvents = True
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save Tenant")
                Throw
            End Try

            Me.LeasesBindingSource.EndEdit()
            Try

                Me.LeasesTableAdapter.Update(Me._2008dataDataSet.Leases)
            Catch ex As Exception
                TenantBindingSource.RaiseListChangedEvents = True
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save Tenant")
                Throw
            End Try


            Me.UnitBindingSource.EndEdit()
            Try
                Me.UnitTableAdapter.Update(Me._2008dataDataSet.Unit)
            Catch ex As Exception
                TenantBindingSource.RaiseListChangedEvents = True
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save Tenant")
                Throw
            End Try


            Me.VIOLATIONSBindingSource.EndEdit()
            Try
                Me.VIOLATIONSTableAdapter.Update(Me._2008dataDataSet.VIOLATIONS)
            Catch ex As Exception
                TenantBindingSource.RaiseListChangedEvents = True
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save Tenant")
                Throw
            End Try

            Me.UserFieldsBindingSource.EndEdit()
            Try
                Me.UserFieldsTableAdapter.Update(Me._2008dataDataSet.UserFields)
            Catch ex As Exception
            End Try
            Me.OtherAcctsBindingSource.EndEdit()
            Try
                Me.OtherAcctsTableAdapter.Update(Me._2008dataDataSet.OtherAccts)
            Catch ex As Exception

            End Try
            Me.EmploymentAlternateBindingSource.EndEdit()

            Me.TenantAlternatesBindingSource.EndEdit()
            Try
                Me.TenantAlternatesTableAdapter.Update(Me._2008dataDataSet.TenantAlternates)

            Catch ex As Exception

            End Try

            ' The filter is set before the refill so that, after reloading, the list shows only
            ' the saved tenant. With list events off, Mono keeps the position through the filter
            ' (a new tenant's, past the one-row list), so the list is first moved to its top.
            TenantBindingSource.MoveFirst()
            TenantBindingSource.RemoveFilter()
            Me.TenantBindingSource.Filter = "ID='" + vid.ToString + "'"


            ' The tenant table is refilled with the one-tenant filter already set, so only the
            ' saved tenant's row stays visible.
            Me.TenantTableAdapter.Fill(Me._2008dataDataSet.Tenant)

            ' ResetBindings(False) refreshes the values in the bound controls without treating the
            ' columns as changed.
            Me.TenantBindingSource.ResetBindings(False)
            Me.TenantBindingSource.MoveFirst()

            Me.TenantAlternatesTableAdapter.Fill(Me._2008dataDataSet.TenantAlternates)
            Me.OtherAcctsTableAdapter.Fill(Me._2008dataDataSet.OtherAccts)
            Me.UserFieldsTableAdapter.Fill(Me._2008dataDataSet.UserFields)
            Me.VIOLATIONSTableAdapter.Fill(Me._2008dataDataSet.VIOLATIONS)
            Me.UnitTableAdapter.Fill(Me._2008dataDataSet.Unit)

            Debug.Print(TenantBindingSource.Current("ID").ToString)
            Me.TenantBindingSource.RaiseListChangedEvents = True

            ' SetNew disables the tab control for a new tenant, and the first successful save
            ' enables it again.
            If Me.TabControl1.Enabled = False Then Me.TabControl1.Enabled = True

            ' Only raised when every step above completed. The outer Catch skips it.
            RaiseEvent SaveCompleted()
        Catch ex As Exception
            TenantBindingSource.RaiseListChangedEvents = True
            HandleError(ex)
        End Try
        bLoading = False

    End Sub

    ''' <summary>
    ''' The getter returns bNew. Setting False only clears the flag. Setting True chooses tGroup
    ''' from the current tenant's Group_ID, or from the checkbook's ID when there is no current
    ''' tenant or the Group_ID is null. If that choice throws, tGroup keeps its previous value.
    ''' </summary>
    Public Property SetNew() As Boolean
        Get
            Return bNew
        End Get
        Set(ByVal st As Boolean)
            bNew = st

            If bNew Then
                Try
                    ' The filter is removed because SaveTenant leaves the list filtered to a
                    ' single tenant.
                    Me.TenantBindingSource.RemoveFilter()
                    If Me.TenantBindingSource.Current Is Nothing Then
                        tGroup = frmMain.CheckBookBindingSource.Current("ID")
                    Else
                        If Not IsDBNull(Me.TenantBindingSource.Current("Group_ID")) Then
                            tGroup = Me.TenantBindingSource.Current("Group_ID")
                        Else
                            tGroup = frmMain.CheckBookBindingSource.Current("ID")
                        End If

                    End If
                Catch ex As Exception

                End Try
                ' The first tab is shown and all tabs are locked until the new tenant is saved.
                TabControl1.SelectedIndex = 0
                TabControl1.Enabled = 0

                TenantBindingSource.RaiseListChangedEvents = False
                Me.TenantTableAdapter.Fill(Me._2008dataDataSet.Tenant)
                TenantBindingSource.RaiseListChangedEvents = True
                ' AddNew returns the new row, and IndexOf finds its place so Position moves onto
                ' it before Initializerecord fills it.
                TenantBindingSource.Position = TenantBindingSource.IndexOf(TenantBindingSource.AddNew())
                Initializerecord(TenantBindingSource.Current, True)

            End If
        End Set


    End Property

    ''' <summary>
    ''' Sets Enabled to the argument on each direct child control, so True enables them. Nested
    ''' controls follow their parent's Enabled state. An error on one control is ignored so the rest
    ''' are still set, and the cursor goes back to the default.
    ''' </summary>
    Public Sub DisableInterface(ByVal Enable As Boolean)
        Dim ctrl As Control

        For Each ctrl In Controls

            Try
                ctrl.Enabled = Enable
            Catch ex As Exception

            End Try
        Next
        UseWaitCursor = False
        Cursor = Cursors.Default
        Debug.Print(Cursor.ToString)
    End Sub


    ''' <summary>
    ''' Does nothing with no tenant binding source or while a new tenant is pending. Otherwise it
    ''' sorts charges newest first and compares the tenant's Current_Balance with the current
    ''' charge's Balance. When the two differ it calls updatefromUSR(False, True). Errors are
    ''' ignored.
    ''' </summary>
    Public Sub UpdateFinancial()
        Dim tsort As String
        If TenantBindingSource Is Nothing Or bNew Then : Exit Sub


        Else


            Try
                If Not TChargeBindingSource Is Nothing And Not TenantBindingSource.Current Is Nothing Then

                    If Not TChargeBindingSource.Current Is Nothing Then
                        tsort = TChargeBindingSource.Sort
                        If tsort <> "Post_Date Desc, Type Asc, Recnum Desc" Then TChargeBindingSource.Sort = "Post_Date Desc, Type Asc, Recnum Desc"
                        If TenantBindingSource.Current("Current_Balance") <> TChargeBindingSource.Current("Balance") Then updatefromUSR(False, True)
                        ' The original sort is put back only if it differed from the forced one.
                        If tsort <> TChargeBindingSource.Sort Then TChargeBindingSource.Sort = tsort
                    End If
                End If

            Catch ex As Exception

            End Try


        End If
    End Sub
    ''' <summary>
    ''' Adds history only when bRecordON is set and bStepChange is not. A non-empty entry is
    ''' prefixed with a 12-hour "MM/dd/yyyy hh:mm" stamp and ten spaces. Each entry goes on top, so
    ''' the newest is first.
    ''' </summary>
    Public Sub AddHistory(ByVal strin As String)
        If bRecordON And Not bStepChange Then
            Dim uname As Object = ""
            Dim addin As Object = Now.ToString("MM/dd/yyyy hh:mm") + Space(10)

            If strin > "" Then

                uname = addin + strin + vbCrLf
                HistoryTextBox.Text = uname + HistoryTextBox.Text
                HistoryTextBox.Refresh()

            End If
        End If
    End Sub

    ''' <summary>
    ''' bEditing makes a nested call return at once, for example one raised by a visibility change
    ''' below. NewItem shows the rule combo in place of the title box. Editable swaps each read-only
    ''' text box for its picker or combo and enables saving. It also disables adding while an item
    ''' is being edited.
    ''' </summary>
    Private Sub EnableViolations(ByVal Editable As Boolean, ByVal NewItem As Boolean)
        If bEditing Then : Exit Sub
        End If

        bEditing = True
        Me.RuleNameComboBox.Visible = NewItem
        TITLETextBox.Visible = Not NewItem

        ONjournalBindingNavigatorSaveItem.Enabled = Editable
        ToolStripButton1.Enabled = Editable
        BindingNavigatorAddNewItem1.Enabled = Not Editable
        ComboBox4.Visible = Editable
        StatusTextBox.Visible = Not Editable


        cmbStep.Visible = Editable
        StepTextBox.Visible = Not Editable
        FineTextBox.ReadOnly = Not Editable
        UsrAcct1.Enabled = Editable
        LetterTextBox.ReadOnly = Not Editable
        Date_Next_InspectDateTimePicker.Visible = Editable
        Date_Next_InspectTextBox.Visible = Not Editable
        Date_Next_StepDateTimePicker.Visible = Editable
        Date_Next_StepTextBox.Visible = Not Editable
        Date_CreatedDateTimePicker.Visible = Editable
        Date_CreatedTextBox.Visible = Not Editable
        btnBrowse.Enabled = Editable
        CommentsTextBox.Enabled = Editable
        HistoryTextBox.Enabled = Editable
        bEditing = False

    End Sub

    ''' <summary>
    ''' Makes the rent, late, tax and CAM due amounts editable when Enabled is True.
    ''' </summary>
    Private Sub EnableChargeDue(ByVal Enabled As Boolean)
        Rent_DueTextBox.ReadOnly = Not Enabled
        Late_DueTextBox.ReadOnly = Not Enabled
        TxtTaxDue.ReadOnly = Not Enabled
        OtherAcctsDataGridView.Columns("CamDue").ReadOnly = Not Enabled
    End Sub

    Private Sub SetAccrual()
        Dim value As Boolean = False
        ' value is True when the checkbook's Accounting_Method is not 1. The due amounts are
        ' therefore editable only for method 1 or when there is no current checkbook.
        If Not IsNothing(CheckBookBindingSource.Current) Then value = Not CheckBookBindingSource.Current("Accounting_Method") = 1
        EnableChargeDue(Not value)
    End Sub
End Class
