' Lets a user browse, create and save properties together with their owner links, owners, other
' accounts, user fields, attachments and insurance, all held in one dataset. Form1_Load points
' every table adapter at DataConnection, fills the tables, adds the picture bindings and applies
' the user's edit rights. newproperty adds a row keyed by a fresh Guid, writes it to the database
' at once and refills, landing on the row by ID. SaveProperties stamps the update date and user,
' writes the picture bars, commits every binding source, sends each table through its adapter,
' refills only on success and then reloads the main form's property list. The shared flag bNew is
' set by newproperty, read by EnableToolbar and SaveProperties, and cleared at the end of
' SaveProperties; every close of the form runs SaveProperties.
Imports System.Data
Partial Public Class frmProperties
    Inherits System.Windows.Forms.Form

    Private i As Integer
    ''' <summary>
    ''' Holds the label setting last applied to the toolbars; it is written only in
    ''' Properties_Activated and compared there with the main form's check.
    ''' </summary>
    Private bShowLabels As Boolean
    Private bp As Boolean

    ''' <summary>
    ''' Every button needs the user's Edit_Property right; Cancel also needs no unsaved new
    ''' property, the detail panel needs at least one property, and Delete ends with the value set
    ''' by the second assignment, which also requires no pending new row. Any exception is caught
    ''' and ignored, leaving the buttons as they were.
    ''' </summary>
    Public Sub EnableToolbar()
        Try
            Me.BindingNavigatorDeleteItem.Enabled = (Me.PropertyBindingSource.Count > 0) And gUser.Edit_Property
            Me.btnCancel.Enabled = (Not bNew) And gUser.Edit_Property
            Me.btnSave.Enabled = gUser.Edit_Property
            Me.BindingNavigatorDeleteItem.Enabled = (Me.PropertyBindingSource.Count > 0) And (Not bNew) And gUser.Edit_Property
            Me.SplitContainer3.Panel2.Enabled = Me.PropertyBindingSource.Count > 0
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mono writes a binding only when its control is validated, which a picture box never is, and
    ''' not before the position moves, as .NET does: the bars' pictures (found with Find Image,
    ''' pasted or deleted) are written to the property on Save and before Add new, the navigator, a
    ''' click or a key in the list moves to another property. The list's RowLeave comes too late
    ''' for this: it is also raised when a refill has already put another property under the bars.
    ''' </summary>
    Private Sub WritePictures() Handles BindingNavigatorMoveFirstItem4.Click, BindingNavigatorMovePreviousItem4.Click, BindingNavigatorMoveNextItem4.Click, BindingNavigatorMoveLastItem4.Click, PropertyDataGridView.MouseDown, PropertyDataGridView.PreviewKeyDown
        ' The seven bars are named one by one, with UsrPicBar7 holding Mgmt_Logo rather than a
        ' numbered picture; a bar added to the form must be listed here and bound in Form1_Load,
        ' or its picture is never written to the row.
        For Each pb As usrPicBar In New usrPicBar() {UsrPicBar1, UsrPicBar2, UsrPicBar3, UsrPicBar4, UsrPicBar5, UsrPicBar6, UsrPicBar7}
            ' WriteValue pushes the PictureBox's current Image through the binding into whichever
            ' row of PropertyBindingSource is current at that moment.
            pb.PictureBox1.DataBindings("Image").WriteValue()
        Next
    End Sub

    ''' <summary>
    ''' Mono's binding makes no picture of an empty (Null) column and leaves the bar on the one it
    ''' showed before, another property's: the bar is emptied, as .NET's shows that column.
    ''' </summary>
    Private Sub PictureShown(ByVal sender As Object, ByVal e As BindingCompleteEventArgs)
        ' Both tests must hold: the failure must come from pushing the row's value into the
        ' control (ControlUpdate), not from writing the control back to the row. The cast holds
        ' because this handler is attached only to the seven PictureBox bindings made in
        ' Form1_Load.
        If e.BindingCompleteState <> BindingCompleteState.Success And e.BindingCompleteContext = BindingCompleteContext.ControlUpdate Then CType(e.Binding.Control, PictureBox).Image = Nothing
    End Sub

    Public Sub SaveProperties()
        Dim Position As Integer
        ' The current row is read late-bound and indexed by column name; ID is taken before
        ' anything is saved because after the refills Current may be another row, and ID is what
        ' finds this one again.
        Dim i As Object = Me.PropertyBindingSource.Current()
        Dim ID As Object = i("ID")
        ' Converting the short date string back to a date drops the time, so a save at 3:45 PM
        ' stamps that day at midnight; the owner link below gets Now with its time kept.
        i("Date_Update") = CDate(Now.ToShortDateString())
        Dim bm As Object = Me.PropertyBindingSource.Current()
        bm("Updated_By") = gUser.Name()
        ' The owner link is stamped only when one is current; a property with no linked owners
        ' skips this.
        If IsNothing(Me.Owner_PropertyBindingSource.Current) = False Then
            Dim bq As Object = Me.Owner_PropertyBindingSource.Current()
            bq("Date_Update") = Now()
            Dim br As Object = Me.Owner_PropertyBindingSource.Current()
            br("Updated_By") = gUser.Name()
        End If
        ' Only a property added by newproperty and not yet saved gets its user fields and CAM
        ' fields created here, and the tabs that newproperty disabled are enabled again.
        If bNew Then
            AddNewRecordUserFields(CType(Me.PropertyBindingSource.Current, DataRowView), "Property")
            AddNewRecordCamFields(CType(Me.PropertyBindingSource.Current, DataRowView), "Property")
            Me.TabControl1.Enabled = True
        End If 'end new
        ValidateActive(Me)
        ' Pictures are written before EndEdit so they are part of the row that gets committed and
        ' sent.
        WritePictures()
        ' ListChanged events are switched off on all eight sources while rows are committed and
        ' tables refilled; they are switched back on after the Try, so they return whether or not
        ' the save failed.
        Me.PropertyBindingSource.RaiseListChangedEvents = False
        Me.AttachmentsBindingSource.RaiseListChangedEvents = False
        Me.OwnerBindingSource.RaiseListChangedEvents = False
        Me.Owner_PropertyBindingSource.RaiseListChangedEvents = False
        Me.OUserFieldBindingSource.RaiseListChangedEvents = False
        Me.OtherAcctsBindingSource.RaiseListChangedEvents = False
        Me.UUSerFieldsBindingSource.RaiseListChangedEvents = False
        Me.InsuranceBindingSource.RaiseListChangedEvents = False
        Dim saved As Boolean = False
        Try
            ' Writes what the link's bound boxes hold (the default % a new owner gets) as .NET's EndEdit does.
            WriteBindings(Me.Owner_PropertyBindingSource, True)
            ' EndEdit commits each source's pending edit into its DataTable; the adapters below
            ' send only rows whose RowState shows a change.
            Me.PropertyBindingSource.EndEdit()
            Me.AttachmentsBindingSource.EndEdit()
            Me.OwnerBindingSource.EndEdit()
            Me.Owner_PropertyBindingSource.EndEdit()
            Me.OUserFieldBindingSource.EndEdit()
            Me.OtherAcctsBindingSource.EndEdit()
            Me.UUSerFieldsBindingSource.EndEdit()
            Me.InsuranceBindingSource.EndEdit()
            ' The adapters run one after another; an exception stops at that adapter, so tables
            ' already sent stay written and the rest keep their pending changes.
            Me.PropertyTableAdapter.Update(Me._2008dataDataSet._Property)
            Me.OtherAcctsTableAdapter.Update(Me._2008dataDataSet.OtherAccts)
            Me.Owner_PropertyTableAdapter.Update(Me._2008dataDataSet.Owner_Property)
            Me.OwnerTableAdapter.Update(Me._2008dataDataSet.Owner)
            Me.UserFieldsTableAdapter1.Update(Me._2008dataDataSet.UserFields)
            Me.UserFieldsTableAdapter2.Update(Me._2008dataDataSet.UserFields)
            Me.AttachmentsTableAdapter.Update(Me._2008dataDataSet.Attachments)
            Me.LeasesTableAdapter.Update(Me._2008dataDataSet.Leases)
            Me.InsuranceTableAdapter.Update(Me._2008dataDataSet.Insurance)
            saved = True
        Catch ex As Exception
            ' After a failure no refill runs, so the tables keep the user's unsent edits on
            ' screen.
            MessageBox.Show(ex.Message)
        End Try
        ' The refills sit outside the Try and run only when every Update succeeded. Afterward
        ' the tables hold only what the database returns.
        If saved Then
        Me.PropertyTableAdapter.Fill(Me._2008dataDataSet._Property)
        Me.OtherAcctsTableAdapter.Fill(Me._2008dataDataSet.OtherAccts)
        Me.Owner_PropertyTableAdapter.Fill(Me._2008dataDataSet.Owner_Property)
        Me.OwnerTableAdapter.Fill(Me._2008dataDataSet.Owner)
        Me.UserFieldsTableAdapter1.Fill(Me._2008dataDataSet.UserFields)
        Me.UserFieldsTableAdapter2.Fill(Me._2008dataDataSet.UserFields)
        Me.AttachmentsTableAdapter.Fill(Me._2008dataDataSet.Attachments)
        Me.InsuranceTableAdapter.Fill(Me._2008dataDataSet.Insurance)
        End If
        Me.PropertyBindingSource.RaiseListChangedEvents = True
        Me.AttachmentsBindingSource.RaiseListChangedEvents = True
        Me.OwnerBindingSource.RaiseListChangedEvents = True
        Me.Owner_PropertyBindingSource.RaiseListChangedEvents = True
        Me.OUserFieldBindingSource.RaiseListChangedEvents = True
        Me.OtherAcctsBindingSource.RaiseListChangedEvents = True
        Me.UUSerFieldsBindingSource.RaiseListChangedEvents = True
        Me.InsuranceBindingSource.RaiseListChangedEvents = True
        ' The list is in name order, so a property named anew moves in it: the form is moved back
        ' onto its property by ID.
        Me.PropertyBindingSource.Position = Me.PropertyBindingSource.Find("ID", ID)
        ' The main form's position is kept as an index, not an ID, and put back after its table is
        ' refilled.
        Position = frmMain.PropertyBindingSource.Position
        Me.PropertyDataGridView.Refresh()
        frmMain.SuspendLayout()
        ' The main form fills its own dataset, so the saved name and fields only show there after
        ' this refill.
        frmMain.PropertyTableAdapter.Fill(frmMain._2008dataDataSet._Property)
        frmMain.PropertyBindingSource.Position = Position
        frmMain.RebindProperties()
        frmMain.ResumeLayout()
        ' bNew is cleared here whatever the Updates did, so the next save treats the row as an
        ' existing one.
        bNew = False
    End Sub

    ''' <summary>
    ''' enable is true whenever an insurance row is current; Save and Delete also need Count above
    ''' zero, Add is off while a new insurance row is pending (bNewIns), and every insurance field
    ''' follows enable.
    ''' </summary>
    Public Sub EnableInsurance()
        Dim enable As Boolean = False
        If Me.InsuranceBindingSource.Current Is Nothing Then
        Else
            enable = True
        End If
        Me.btnInsAdd.Enabled = Not bNewIns
        Me.btnInsSave.Enabled = enable And (Me.InsuranceBindingSource.Count > 0)
        Me.btnInsDel.Enabled = enable And (Me.InsuranceBindingSource.Count > 0)
        Me.ComboBox1.Enabled = enable
        Me.Insurance_CoTextBox.Enabled = enable
        Me.Policy_NbrTextBox.Enabled = enable
        Me.AddressTextBox.Enabled = enable
        Me.Address1TextBox.Enabled = enable
        Me.CityTextBox2.Enabled = enable
        Me.UsrState4.ComboBox1.Enabled = enable
        Me.UsrZip4.Enabled = enable
        Me.Policy_Expiration_DateDateTimePicker.Enabled = enable
        Me.AgentTextBox.Enabled = enable
        Me.Insured_ValueTextBox.Enabled = enable
        Me.Annual_CostTextBox.Enabled = enable
        Me.EmailTextBox1.Enabled = enable
        Me.MaskedTextBox6.Enabled = enable
        Me.MaskedTextBox7.Enabled = enable
        Me.Insurance_Co_PhoneTextBox.Enabled = enable
        Me.NotesTextBox.Enabled = enable

    End Sub


    ''' <summary>
    ''' The new property is inserted into the database immediately, before the user types anything;
    ''' later edits reach it through SaveProperties as an update of that row.
    ''' </summary>
    Public Sub newproperty()
        bNew = True
        Me.Cursor = Cursors.WaitCursor
        Me.Enabled = False
        Dim NextID As Guid
        ' The Guid is kept in NextID because the refill below replaces the row objects and only
        ' Find on ID locates the new row again.
        NextID = System.Guid.NewGuid
        ' AddNew returns the new row view and IndexOf gives its position, so Current below is that
        ' row while it is still in edit.
        PropertyBindingSource.Position = PropertyBindingSource.IndexOf(PropertyBindingSource.AddNew())

        With PropertyBindingSource
            .Current("ID") = NextID
            .Current("Group_ID") = GroupID
            ' Words is set in Form1_Load by business type, so under MobileHome the row is named
            ' "New Park" and under Condo "New Community".
            .Current("Property_Name") = ("New " + Words)
            Property_NameTextBox.Text = "New " + Words
            ' The main form's DefaultState is copied to all four state pickers only when it is not
            ' DBNull; otherwise they keep what they showed.
            If Not IsDBNull(frmMain.dbDefaultBindingSource.Current("DefaultState")) Then
                Me.UsrState1.State = frmMain.dbDefaultBindingSource.Current("DefaultState")
                Me.UsrState2.State = Me.UsrState1.State
                Me.UsrState3.State = Me.UsrState1.State
                Me.UsrState4.State = Me.UsrState1.State
            End If
        End With
        Me.AutoBillCheckBox.Checked = False
        Me.AutoLateCheckBox.Checked = False
        ' A new property starts with auto bill and auto late off and 3 grace days.
        Me.NumericUpDown3.Value = 3
        ' The default grace days go to the row too: Mono writes a bound box only when it is left.
        PropertyBindingSource.Current("DefaultGraceDays") = Me.NumericUpDown3.Value
        ' The tabs stay disabled until SaveProperties runs with bNew still set.
        Me.TabControl1.Enabled = False
        CopyGLaccounts(GroupID, NextID, _2008dataDataSet)
        With PropertyBindingSource
            ' EndEdit commits the new row with ListChanged silenced, so bound grids are not
            ' redrawn mid-method.
            .RaiseListChangedEvents = False
            .EndEdit()
            .RaiseListChangedEvents = True

        End With
        ' Update inserts the row, then Fill reloads the table, so the position is found again by
        ' ID rather than kept.
        Me.PropertyTableAdapter.Update(_2008dataDataSet._Property)
        Me.PropertyTableAdapter.Fill(Me._2008dataDataSet._Property)
        PropertyBindingSource.Position = PropertyBindingSource.Find("ID", CType(NextID, Object))
        Me.Enabled = True
        EnableToolbar()
        EnableInsurance()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Wraps gGroupid; newproperty stamps new rows with it and passes it to CopyGLaccounts together
    ''' with the new ID.
    ''' </summary>
    Public Property GroupID() As Guid
        Get
            Return gGroupid
        End Get
        Set(ByVal Value As Guid)
            gGroupid = Value
        End Set
    End Property

    ''' <summary>
    ''' Backed by DefaultPosition; inside SaveProperties a local variable named Position hides this
    ''' property.
    ''' </summary>
    Public Property Position() As Integer
        Get
            Return DefaultPosition
        End Get
        Set(ByVal Value As Integer)
            DefaultPosition = Value
        End Set
    End Property

    Private Sub DecimalToCurrencyString(ByVal sender As Object, ByVal cevent As ConvertEventArgs)
        ' The method converts only to string type. Test this using the DesiredType.
        If cevent.DesiredType IsNot GetType(String) Then Return
        On Error Resume Next  ' If the conversion fails, return the cevent.Value unformatted.
        ' With a culture using the dollar sign, 1234.5 becomes "$1,234.50"; the format follows the
        ' current thread's culture.
        cevent.Value = CDec(cevent.Value).ToString("c")
        ' The cevent.Value is returned to the bound control.
    End Sub

    Private Sub CurrencyStringToDecimal(ByVal sender As Object, ByVal cevent As ConvertEventArgs)
        ' The method converts to Decimal type only
        If cevent.DesiredType IsNot GetType(Decimal) Then Return
        ' Converts using the NumberStyles.Currency and the CultureInfo of the 
        'executing thread.
        cevent.Value = Decimal.Parse(cevent.Value.ToString, _
            Globalization.NumberStyles.Currency, Nothing)
    End Sub


    ''' <summary>
    ''' Commits and sends only the Property table, without the date and user stamps, picture writes
    ''' or other tables that SaveProperties handles.
    ''' </summary>
    Private Sub PropertyBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ValidateActive(Me)

        Me.PropertyBindingSource.EndEdit()
        Me.PropertyTableAdapter.Update(Me._2008dataDataSet._Property)

    End Sub

    ''' <summary>
    ''' bShowLabels holds the label setting last applied. The toolbars are rebuilt on the first activation
    ''' and when the main form's Show Labels check differs from it.
    ''' </summary>
    Private Sub Properties_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' A Static local keeps its value between calls on this form instance, so the rebuild is
        ' forced only on the first activation.
        Static bFirst As Boolean = True
        If bFirst OrElse bShowLabels <> frmMain.ShowLabelsToolStripMenuItem.Checked Then
            bFirst = False
            bShowLabels = frmMain.ShowLabelsToolStripMenuItem.Checked
            UpdateToolbar(PropertyBindingNavigator, bShowLabels)
            UpdateToolbar(BindingNavigator3, bShowLabels)
            UpdateToolbar(BindingNavigator5, bShowLabels)
            UpdateToolbar(BindingNavigator1, bShowLabels)
            UpdateToolbar(BindingNavigator2, bShowLabels)
            UpdateToolbar(BindingNavigator7, bShowLabels)
            ' The form is maximized when the main form is narrower than 1100 pixels and small
            ' fonts are not in use; otherwise it gets 530 pixels with labels and 500 without, 30
            ' more for labeled buttons.
            If frmMain.Width < 1100 And Not gSize.FontSmall Then
                Me.WindowState = FormWindowState.Maximized
            Else
                If bShowLabels Then
                    Me.Height = 530
                Else
                    Me.Height = 500
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' The form is hidden before saving, so its reloads are not visible. Every close saves, and
    ''' EnableMenus runs even when the save throws; the error is shown.
    ''' </summary>
    Private Sub Properties_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Me.Hide()
            SaveProperties()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        frmMain.EnableMenus()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReadCurrencyText(Me)
        ' The business type of the current checkbook picks the wording: Condo gives Community,
        ' Communities and board captions, MobileHome gives Park and Parks, and any other type
        ' leaves Words and the captions as designed.
        Me.Btype = GetBusiness(frmMain.CheckBookBindingSource.Current("ID"))
        ' tp keeps the Compliance page so it can be added back after removal; TabPages.Item
        ' returns Nothing when no page with that name is present.
        tp = Me.TabControl1.TabPages.Item("Compliance")
        Me.TabPage5.Text = "Name"
        xx = Me.Width
        yy = Me.Height

        If Btype = uBusType.Condo Then
            Words = "Community"
            Wordsp = "Communities"
            Me.Text = Wordsp
            Me.PropertyDataGridView.Columns(0).HeaderText = "Communities"
            Me.lblAgent.Text = "Contact:"
            Me.lblAgentPhone.Text = "Contact Phone:"
            Me.RadioButton1.Text = "New Board Member:"
            Me.RadioButton2.Text = "Existing Board Member:"
            Me.Owner.Text = "Board"
            Me.Label4.Text = "Add New or Existing Board Member to this Community"
        ElseIf Btype = uBusType.MobileHome Then
            Words = "Park"
            Wordsp = "Parks"
            Me.Text = Wordsp
            Me.PropertyDataGridView.Columns(0).HeaderText = "Parks"

        Else

        End If

        If Btype = uBusType.Condo Then


            ' The page is added back only when it is missing and a kept page exists, so repeated
            ' loads never add it twice.
            If IsNothing(TabControl1.TabPages.Item("Compliance")) Then
                If Not IsNothing(tp) Then
                    TabControl1.TabPages.Add(tp)
                    TabControl1.TabPages.Item("Compliance").Show()

                End If
            End If
            Label20.Text = "Requirements for reserve studies and occupancy ratios are established b many states for HOAs or Condominium Associations, and lenders such as the FHA may set additional standards. This page allows you to track key figures essential to compliance."

        Else
            If Not IsNothing(TabControl1.TabPages.Item("Compliance")) Then
                TabControl1.TabPages.Remove(TabControl1.TabPages.Item("Compliance"))
            End If
        End If
        Me.BindingNavigator1.Visible = True
        Me.BindingNavigator2.Visible = True
        Me.BindingNavigator3.Visible = True
        Me.BindingNavigator5.Visible = True
        Me.BindingNavigator7.Visible = True
        ' Every adapter is pointed at DataConnection before any Fill runs.
        Me.OtherAcctsTableAdapter.Connection.ConnectionString = DataConnection
        Me.UserFieldsTableAdapter1.Connection.ConnectionString = DataConnection
        Me.UserFieldsTableAdapter2.Connection.ConnectionString = DataConnection
        Me.AttachmentsTableAdapter.Connection.ConnectionString = DataConnection
        Me.OwnerTableAdapter.Connection.ConnectionString = DataConnection
        Me.PropertyTableAdapter.Connection.ConnectionString = DataConnection
        Me.Owner_PropertyTableAdapter.Connection.ConnectionString = DataConnection
        Me.InsuranceTableAdapter.Connection.ConnectionString = DataConnection
        Me.WorkOrderTableAdapter.Connection.ConnectionString = DataConnection
        ' With constraints off, the fills below raise no constraint errors whatever order they run
        ' in or whatever rows they bring.
        _2008dataDataSet.EnforceConstraints = False

        Me.PropertyTableAdapter.Fill(Me._2008dataDataSet._Property)

        Me.AttachmentsTableAdapter.Fill(Me._2008dataDataSet.Attachments)
        Me.OtherAcctsTableAdapter.Fill(Me._2008dataDataSet.OtherAccts)

        Me.UserFieldsTableAdapter1.Fill(Me._2008dataDataSet.UserFields)
        Me.UserFieldsTableAdapter2.Fill(Me._2008dataDataSet.UserFields)
        Me.Owner_PropertyTableAdapter.Fill(Me._2008dataDataSet.Owner_Property)
        Me.OwnerTableAdapter.Fill(Me._2008dataDataSet.Owner)
        Me.InsuranceTableAdapter.Fill(Me._2008dataDataSet.Insurance)
        Me.WorkOrderTableAdapter.Fill(Me._2008dataDataSet.WorkOrder)


        ' Formatting is enabled so the binding can convert each stored picture column into an
        ' Image. Mono's Binding constructor drops it, which the collection's Add sets: an empty
        ' column then fails to format without a throw, and PictureShown empties the bar.
        AddHandler UsrPicBar1.PictureBox1.DataBindings.Add("Image", Me.PropertyBindingSource, "Picture1", True).BindingComplete, AddressOf PictureShown

        AddHandler UsrPicBar2.PictureBox1.DataBindings.Add("Image", Me.PropertyBindingSource, "Picture2", True).BindingComplete, AddressOf PictureShown
        AddHandler UsrPicBar3.PictureBox1.DataBindings.Add("Image", Me.PropertyBindingSource, "Picture3", True).BindingComplete, AddressOf PictureShown
        AddHandler UsrPicBar4.PictureBox1.DataBindings.Add("Image", Me.PropertyBindingSource, "Picture4", True).BindingComplete, AddressOf PictureShown
        AddHandler UsrPicBar5.PictureBox1.DataBindings.Add("Image", Me.PropertyBindingSource, "Picture5", True).BindingComplete, AddressOf PictureShown
        AddHandler UsrPicBar6.PictureBox1.DataBindings.Add("Image", Me.PropertyBindingSource, "Picture6", True).BindingComplete, AddressOf PictureShown

        AddHandler UsrPicBar7.PictureBox1.DataBindings.Add("Image", Me.PropertyBindingSource, "Mgmt_Logo", True).BindingComplete, AddressOf PictureShown


        If frmMain.CheckBookBindingSource.Current("business") = uBusType.Condo Then

            Me.TabControl1.TabPages.Item("Owner").Text = "Board"

        End If

        ' Linked owners are listed by Owner_Name, ascending.
        Me.Owner_PropertyBindingSource.Sort = "Owner_Name Asc"


        ' Without Edit_Property the add, save, cancel and delete buttons are hidden and every tab
        ' is disabled; Edit_Owner separately governs the owner buttons and panel.
        Me.SplitContainer4.Panel1.Enabled = gUser.Edit_Property
        Me.BindingNavigatorAddNewItem.Visible = gUser.Edit_Property
        Me.btnCancel.Visible = gUser.Edit_Property
        Me.btnSave.Visible = gUser.Edit_Property
        Me.BindingNavigatorDeleteItem.Visible = gUser.Edit_Property
        Me.ToolStripSeparator5.Visible = gUser.Edit_Property
        If Not gUser.Edit_Property Then
            For Each t As TabPage In Me.TabControl1.TabPages
                t.Enabled = False
            Next
        End If
        Me.BindingNavigatorSeparator11.Visible = gUser.Edit_Owner
        Me.BindingNavigatorAddNewItem3.Visible = gUser.Edit_Owner
        Me.BindingNavigatorDeleteItem3.Visible = gUser.Edit_Owner
        Me.ToolStripSeparator2.Visible = gUser.Edit_Owner
        Me.SplitContainer1.Panel2.Enabled = gUser.Edit_Owner
        Me.OwnerDataGridView1.Visible = False
        Me.PropertyDataGridView.Visible = True
        Me.pnlNewOwner.Visible = False
        CenterPanel(Me.TabControl1, Me.pnlNewOwner, 0.5)
        ' With no property rows the load ends here, skipping the state picker, work order filter
        ' and column hiding.
        If PropertyBindingSource.Current Is Nothing Then Return
        If Not IsDBNull(Me.PropertyBindingSource.Current("state")) Then
            Me.UsrState1.State = Me.PropertyBindingSource.Current("state")
        End If
        Me.cmbShowWO.SelectedIndex = 0
        ' The filter is built by putting the group Guid in quotes inside the expression.
        Me.FindOwnerBindingSource1.Filter = "Group_ID = '" + guGroupID.ToString + "'"
        Me.WorkOrderDataGridView.Columns("Status1").Visible = False
        Me.WorkOrderDataGridView.Columns("ID").Visible = False

    End Sub

    Private Sub Managers_PhoneLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Managers_PhoneTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Zip_CodeTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Zip_CodeLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Rent_Sq_FtLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Bldg_Sq_FtLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Mgmt_NameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Mgmt_NameLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Minimum_Cash_BalTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub Mgmt_FeesTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mgmt_FeesTextBox.TextChanged

    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        ' The node's text picks a set of columns on the property row: a node "Fire" binds
        ' Fire_Insurance_Co, Fire_Expiration, Fire_Value, Fire_Policy and Fire_Phone, while
        ' "Renters" uses the prefix "rental_".
        Me.lblIns.Text = e.Node.Text.ToString + " Insurance"
        Dim prefix As String
        If e.Node.Text.ToString = "Renters" Then
            prefix = "rental_"
        Else
            prefix = e.Node.Text.ToString + "_"
        End If
        Dim fldCo As String
        Dim fldEx As String
        Dim fldPh As String
        Dim fldVal As String
        Dim fldPol As String
        Dim bind As Binding
        If prefix <> "" Then
            fldCo = prefix & "Insurance_Co"
            fldEx = prefix & "Expiration"
            fldVal = prefix & "Value"
            fldPol = prefix & "Policy"
            fldPh = prefix & "Phone"
            ' Old bindings are cleared first because adding a second binding for the same control
            ' property throws an ArgumentException.
            Me.Insurance_Co_PhoneTextBox.DataBindings.Clear()
            Me.Policy_NbrTextBox.DataBindings.Clear()
            Me.Insurance_Co_PhoneTextBox.DataBindings.Clear()
            Me.Insurance_CoTextBox.DataBindings.Clear()
            Me.Policy_Expiration_DateDateTimePicker.DataBindings.Clear()
            Me.Insured_ValueTextBox.DataBindings.Clear()
            bind = New Binding("Text", Me.PropertyBindingSource, fldCo)
            ' NullValue makes a DBNull column show as empty text in the box.
            bind.NullValue = ""
            Me.Insurance_CoTextBox.DataBindings.Add(bind)
            bind = New Binding("Text", Me.PropertyBindingSource, fldPh)
            bind.NullValue = ""
            Me.Insurance_Co_PhoneTextBox.DataBindings.Add(bind)
            bind = New Binding("Text", Me.PropertyBindingSource, fldPol)
            Me.Policy_NbrTextBox.DataBindings.Add(bind)
            bind = New Binding("Value", Me.PropertyBindingSource, fldEx)
            Me.Policy_Expiration_DateDateTimePicker.DataBindings.Add(bind)
            bind = New Binding("Text", Me.PropertyBindingSource, fldVal)
            ' A DBNull insured value shows as 0, and the Parse and Format handlers below show the
            ' value as currency text and read it back as a Decimal.
            bind.NullValue = 0
            AddHandler bind.Parse, AddressOf CurrencyStringToDecimal
            AddHandler bind.Format, AddressOf DecimalToCurrencyString
            Me.Insured_ValueTextBox.DataBindings.Add(bind)

        End If
    End Sub
End Class
