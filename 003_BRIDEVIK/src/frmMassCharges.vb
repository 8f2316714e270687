' Creates a one-time charge or credit for many tenants at once, using the current checkbook and a
' property scope chosen in UsrPropSelect1. Charges_Shown calls INIT and StartCharge. StartCharge
' adds a bound TCharge row that displays the entry, and updateformat and Enablesaved set which
' controls are shown or enabled. On save, finishcharge selects the active tenants with DAO and
' calls BuildCharge once per tenant. BuildCharge writes a separate Tcharge record for each tenant,
' stamps the bound row and refreshes that tenant's ledger balance. The bUpdating and bInit flags
' stop re-entrant layout passes and handlers from firing during loading.
Imports DAO

Public Class frmMassCharges

    ''' <summary>
    ''' Set through SetNew before the form is shown; finishcharge writes records only when it is
    ''' True, and Charges_Shown starts a new entry only then.
    ''' </summary>
    Private bSetNew As Boolean = False
    ''' <summary>
    ''' True while Charges_Load fills the tables, so TChargeBindingSource_CurrentChanged ignores the
    ''' position changes the fills cause.
    ''' </summary>
    Private bInit As Boolean = False
    ''' <summary>
    ''' Guard that keeps updateformat from re-entering itself when the control changes it makes
    ''' raise events that call it again.
    ''' </summary>
    Private bUpdating As Boolean
    ''' <summary>
    ''' Ceiling for a credit amount; txtboxCredit_Validating lowers larger credits to this value
    ''' unless the credit type is a prepayment.
    ''' </summary>
    Public MaxCredit As Decimal
    Public Structure chargeinfo
        Public ID As Long
        Public Amount As Decimal
        Public Amountpd As Decimal
        Public Description As String
        Public GUID As System.Guid
        Public dtPosting As Date
    End Structure

    ''' <summary>
    ''' Searched by Description in BuildCharge to find the ID stored as CAMID for a non-prepaid
    ''' credit type.
    ''' </summary>
    Public aryCharge() As chargeinfo
    

    ''' <summary>
    ''' True once StartCharge begins an entry; most controls are enabled or shown only when this is
    ''' set.
    ''' </summary>
    Private IsNew As Boolean = False

    ''' <summary>
    ''' Remembered so that Save &amp; New, Add New and Cancel restart with the same Recurring
    ''' argument.
    ''' </summary>
    Private bRecurring As Boolean
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Initing As Boolean = False

    ''' <summary>
    ''' Runs only when bSetNew is set. Builds a Jet SQL query for active tenants (Status = 0) in the
    ''' scope chosen in UsrPropSelect1, then calls BuildCharge for each one and advances the
    ''' progress bar. The Finally block closes both recordsets and the database even if a tenant
    ''' fails partway.
    ''' </summary>
    Private Sub finishcharge()
        'write all of the records 
        Dim descript As String
        Dim db As Database
        Dim t As DAO.DBEngine = New DBEngine
        Dim Tenants As DAO.Recordset, tcharge As DAO.Recordset
        ' Set before OpenDatabase so that the engine opens the database with this workgroup
        ' information file.
        t.SystemDB = "System.mdw"
        If bSetNew Then
            db = t.OpenDatabase(gBRIDEVIKDatabase)
            Dim strSQL = "Select * from Tenant where Status = 0 and "
            If UsrPropSelect1.ComboBox1.Text.Contains("All Properties") Then
                ' Single quotes are doubled so that an ID cannot end the SQL string literal early.
                strSQL = strSQL & " Group_Id = '" & frmMain.CheckBookBindingSource.Current("ID").ToString.Replace("'", "''") & "'"
            ElseIf UsrPropSelect1.ComboBox1.Text.Contains("Current Property") Then
                strSQL = strSQL & " Property_Id = '" & frmMain.PropertyBindingSource.Current("ID").ToString.Replace("'", "''") & "'"
            Else
                Dim cnt As Integer = 0
                ' Example: selected properties A and B produce "(Property_ID ='A' or Property_ID
                ' ='B')". descript starts as Nothing, which VB concatenates as an empty string.
                For Each G As String In UsrPropSelect1.Props
                    If cnt > 0 Then descript = descript & " or "
                    descript = (descript & " Property_ID  ='" & Replace(G, "'", "''") & "'")

                    cnt += 1
                Next
                ' With no properties selected, the literal False is appended, so the query returns
                ' no tenants and no charges are written.
                strSQL = strSQL & If(cnt > 0, "(" & descript & ")", "False")
            End If
            Try
            Tenants = db.OpenRecordset(strSQL)
            tcharge = db.OpenRecordset("Tcharge")
            lblStatus.Text = ""
            lblStatus.Visible = True
            ' A dynaset counts only the records visited so far, so visit them all first.
            If Not Tenants.EOF Then
                Tenants.MoveLast()
                Tenants.MoveFirst()
            End If
            ' RecordCount is accurate here only because of the MoveLast/MoveFirst above; with no
            ' rows, both the maximum and the loop count are zero.
            Me.ProgressBar1.Maximum = Tenants.RecordCount
            Me.ProgressBar1.Visible = True
            Me.ProgressBar1.Value = 0
            Do Until Tenants.EOF
                Me.ProgressBar1.Value += 1
                lblStatus.Text = "Creating " & cmbCharge.Text & " for " & Tenants.Fields("Displayname").Value.ToString
                lblStatus.Refresh()
                Me.BuildCharge(Tenants, tcharge)
                Tenants.MoveNext()
            Loop
            Finally
            If Not Tenants Is Nothing Then Tenants.Close()
            If Not tcharge Is Nothing Then tcharge.Close()
            db.Close()
            End Try
        End If

        Tenants = Nothing
        tcharge = Nothing
        db = Nothing
        t = Nothing
    End Sub

    ''' <summary>
    ''' Must be set before the form is shown, because Charges_Shown reads it to choose between
    ''' new-entry mode and edit mode.
    ''' </summary>
    Public Property SetNew() As Boolean
        Get
            Return bSetNew
        End Get
        Set(ByVal Value As Boolean)
            bSetNew = Value
        End Set
    End Property
    ''' <summary>
    ''' Sets the visibility, enabled state and labels of the controls from IsNew and from whether
    ''' cmbCharge reads "Credit". It does nothing while another pass is running or while there is no
    ''' current TCharge row.
    ''' </summary>
    Public Sub updateformat()

        If bUpdating Then Exit Sub
        If TChargeBindingSource.Current Is Nothing Then Exit Sub
        bUpdating = True
        Dim bIsPending As Boolean = False

        ' These are set again after the IsNew block, so in edit mode the date, text and post
        ' controls end up disabled.
        Chg_DateDateTimePicker.Enabled = IsNew
        UsrPropSelect1.Enabled = IsNew
        txtboxCredit.Visible = True
        BindingNavigatorAddNewItem.Visible = IsNew And gUser.Edit_Receivables

        If IsNew Then
            BindingNavigatorSaveItem.Text = "&Save && Close"
            Chg_DateDateTimePicker.Visible = True
            Chg_DateDateTimePicker.Value = gPostingDate
            bIsPending = True
            Chg_DateDateTimePicker.Enabled = bIsPending
            cmbCharge.Visible = IsNew
            cmbCharge.Enabled = IsNew

            DescriptionTextBox.ReadOnly = Not IsNew
            txtboxCredit.ReadOnly = Not IsNew
            ' cmbType and UsrAcct1 occupy the same position (see Charges_Load), so exactly one of
            ' them is visible: the type list for credits, the account picker for charges.
            cmbType.Visible = (cmbCharge.Text = "Credit")
            UsrAcct1.Visible = Not cmbType.Visible 'show the account Selector
            UsrAcct1.Enabled = bIsPending
            LBLpOST.Visible = Not IsNew
            Post_DateTextBox.Visible = Not IsNew
            btnSaveAndNew.Visible = IsNew
            btnSaveAndNew.Enabled = False
            BindingNavigatorDeleteItem.Visible = IsNew
            BindingNavigatorSaveItem.Visible = IsNew
            BindingNavigatorSaveItem.Enabled = False
            UsrAcct1.Enabled = IsNew
            ' For credits, UsrAcct2 selects the account stored in Cr_Account by BuildCharge.
            UsrAcct2.Enable = (bIsPending And cmbCharge.Text = "Credit")
            UsrAcct2.Enabled = UsrAcct2.Enable
        End If

        UsrAcct2.Visible = (cmbCharge.Text = "Credit")
        Label8.Visible = IsNew
        Label7.Visible = UsrAcct2.Visible And IsNew
        Label3.Visible = UsrAcct2.Visible And IsNew
        If cmbCharge.Text = "Credit" Then
            Label1.Text = "Account to Credit:" 'show the account which is being credited
            Label8.Text = "Charge where the Credit is applied"
        Else
            Label1.Text = "Account:"
            Label8.Text = "Where the Income from the Charge is applied"
        End If

        txtboxCredit.Enabled = True
        cmbCharge.Enabled = IsNew
        DescriptionTextBox.Enabled = IsNew
        ckPost.Enabled = IsNew
        Chg_DateDateTimePicker.Enabled = IsNew
        ' Without receivables-edit rights, the whole SplitContainer2 panel is disabled, whatever
        ' the settings above.
        If Not gUser.Edit_Receivables Then SplitContainer2.Enabled = False
        ' Called last, so Enablesaved has the final say on the Save, Save & New, Add New and
        ' Delete buttons.
        Enablesaved()
        bUpdating = False
    End Sub
    ''' <summary>
    ''' Adds a new bound TCharge row and makes it current, then resets the amount, description and
    ''' type fields. The property selector is pointed at the group of the current main-form
    ''' property. bUpdating is cleared before updateformat so the layout pass runs even if an
    ''' earlier one was interrupted.
    ''' </summary>
    Public Sub StartCharge(ByVal Recurring As Boolean)
        bRecurring = Recurring
        IsNew = True
        ' The bound row shows the entry and takes its stamps; the charges themselves are written
        ' per tenant through DAO (BuildCharge).
        TChargeBindingSource.Position = TChargeBindingSource.IndexOf(TChargeBindingSource.AddNew())
        UsrPropSelect1.Enabled = True
        UsrPropSelect1.Group = frmMain.PropertyBindingSource.Current("Group_ID")

        txtboxCredit.Text = "$0.00"
        DescriptionTextBox.Text = ""
        cmbType.SelectedIndex = 0
        bUpdating = False
        updateformat()


    End Sub

    ''' <summary>
    ''' Shows the wait cursor and sets Initing only while it runs. It reads the current checkbook
    ''' ID, but nothing else in the method uses it.
    ''' </summary>
    Public Sub INIT()
        Dim ID As System.Guid = frmMain.CheckBookBindingSource.Current("ID")

        Me.Cursor = Cursors.WaitCursor
        Initing = True
        Me.SuspendLayout()

        Me.ResumeLayout()
        Initing = False
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Validates the active control and commits the property edit before the table adapter writes
    ''' Property changes back to the database.
    ''' </summary>
    Private Sub PropertyBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ValidateActive(Me)
        Me.PropertyBindingSource.EndEdit()
        Me.PropertyTableAdapter.Update(Me._2008dataDataSet._Property)

    End Sub

    Private Sub Charges_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Static, so it keeps the last ShowLabels state across activations. The toolbar is rebuilt
        ' and the form resized (525 with labels, 500 without) only when that state has changed.
        Static bShowLabelsChecked As Boolean
        If bShowLabelsChecked <> frmMain.ShowLabelsToolStripMenuItem.Checked Then
            bShowLabelsChecked = frmMain.ShowLabelsToolStripMenuItem.Checked
            UpdateToolbar(BindingNavigator1, bShowLabelsChecked)
            If bShowLabelsChecked Then Me.Height = 525 Else Me.Height = 500
        End If
    End Sub

    Private Sub Charges_ContextMenuChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ContextMenuChanged

    End Sub

    Private Sub frmMassCharges_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Hides the form and turns the main menus back on.
        Me.Hide()
        frmMain.EnableMenus()
    End Sub

    Private Sub frmMassCharges_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave

    End Sub

    ''' <summary>
    ''' Points every table adapter at DataConnection and fills the dataset with constraints off. It
    ''' filters the Charges list to open group-level charges (empty tenant GUID, type 3 or above 5,
    ''' AmtApplied less than Charge) and OtherAccts to the CAM rows of the current property. It then
    ''' builds the credit-type list that BuildCharge later parses.
    ''' </summary>
    Private Sub Charges_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        bInit = True
        Me._2008dataDataSet.EnforceConstraints = False
        Me.TenantTableAdapter.Connection.ConnectionString = DataConnection
        Me.UnitTableAdapter.Connection.ConnectionString = DataConnection
        Me.PropertyTableAdapter.Connection.ConnectionString = DataConnection
        Me.TChargeTableAdapter.Connection.ConnectionString = DataConnection
        Me.OtherAcctsTableAdapter.Connection.ConnectionString = DataConnection
        Me.TenantBindingSource.RaiseListChangedEvents = False

        Me.UnitTableAdapter.Fill(Me._2008dataDataSet.Unit)
        Me.TenantTableAdapter.Fill(Me._2008dataDataSet.Tenant)
        Me.PropertyTableAdapter.Fill(Me._2008dataDataSet._Property)
        Me.TChargeTableAdapter.Fill(Me._2008dataDataSet.TCharge)
        Me.OtherAcctsTableAdapter.Fill(Me._2008dataDataSet.OtherAccts)

        ' The Post checkbox starts from the database default Autopost setting.
        ckPost.Checked = frmMain.dbDefaultBindingSource.Current("Autopost")

        Me.UsrAcct1.GroupID = frmMain.CheckBookBindingSource.Current("ID")
        Me.UsrAcct2.GroupID = frmMain.CheckBookBindingSource.Current("ID")
        Me.UsrAcct1.Type = usrAcct.uType.All
        ' The account pickers are placed in cmbCharge's column; UsrAcct1 shares Label1's row, and
        ' cmbType is then laid exactly over it.
        Me.UsrAcct1.Top = Label1.Top
        Me.UsrAcct1.Left = cmbCharge.Left

        Me.UsrAcct2.Type = usrAcct.uType.All
        Me.UsrAcct2.Left = cmbCharge.Left

        cmbType.Left = UsrAcct1.Left
        cmbType.Top = UsrAcct1.Top

        ' List-changed events are paused while the filter is replaced, so bound controls are
        ' notified once rather than during the change.
        Me.Charges.RaiseListChangedEvents = False
        Me.Charges.Filter = "group_id = '" & frmMain.CheckBookBindingSource.Current("ID").ToString & _
                        "' and Tenant_id ='" & Guid.Empty.ToString & _
                        "' and (type > 5 OR TYPE = 3) and AmtApplied < Charge"
        Me.Charges.RaiseListChangedEvents = True

        Me.OtherAcctsBindingSource.Filter = "group_id = '" & frmMain.CheckBookBindingSource.Current("ID").ToString & _
                               "' and Property_id ='" & frmMain.PropertyBindingSource.Current("ID").ToString & _
                               "' and Tenant_id ='" & Guid.Empty.ToString & "' and CAM"

        Dim i As Long = 0
        Dim ptype As String = "Rent"
        ' Condo businesses label prepayments "Assessment"; BuildCharge matches both "Prepaid Rent"
        ' and "Prepaid Assessment".
        If frmMain.CheckBookBindingSource.Current("Business") = uBusType.Condo Then ptype = "Assessment"
        With cmbType
            .Items.Clear()
            .Items.Add("Prepaid " & ptype)
            Dim sStr As String
            Dim r As DataRowView
            OtherAcctsBindingSource.MoveFirst()
            For Each r In Me.OtherAcctsBindingSource
                ' Example: MasterID 12 with title "Water" gives "Prepaid CAM 12:Water";
                ' BuildCharge reads the ID back from the text before the colon.
                sStr = "Prepaid CAM " & r("MasterID").ToString & ":" & r("CAM_TITLE")
                .Items.Add(sStr)
                i += 1
            Next
            .SelectedIndex = 0
        End With
        bInit = False
        UsrPropSelect1.ShowGlobal = False
        UsrPropSelect1.Enabled = True
        If Me.cmbType.Items.Count > 0 Then cmbType.SelectedIndex = 0
    End Sub

    Private Sub Charges_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Me.Scroll

    End Sub


    ''' <summary>
    ''' Restores the default cursor, selects the first charge kind and sets the title. In new mode
    ''' it also runs INIT and starts an entry with Recurring set to False.
    ''' </summary>
    Private Sub Charges_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If Cursor.Current Is Cursors.WaitCursor Then Cursor.Current = Cursors.Default
        If Me.cmbCharge.Items.Count > 0 Then cmbCharge.SelectedIndex = 0
        Dim txt As String = "One-Time Charge or Credit"
        If SetNew Then
            INIT()
            txt = "New " & txt

            StartCharge(False)
            Enablesaved()
        Else
            txt = "Edit or Reverse " & txt
        End If
        Me.Text = txt

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    ''' <summary>
    ''' Any change between Charge and Credit re-runs the layout, which swaps the account pickers and
    ''' labels.
    ''' </summary>
    Private Sub cmbCharge_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCharge.SelectedIndexChanged
        If IsNew Then
            If cmbCharge.Text = "Charge" Then
            Else

            End If

        End If
        updateformat()
    End Sub

    ''' <summary>
    ''' For an existing row, it filters the tenant list to that row's tenant and sets cmbCharge from
    ''' the row's type. Changes caused while loading, or with no current row, are skipped.
    ''' </summary>
    Private Sub TChargeBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TChargeBindingSource.CurrentChanged
        If TChargeBindingSource.Current Is Nothing Or bInit Then Exit Sub
        If Not IsNew Then
            TenantBindingSource.Filter = "id = '" + TChargeBindingSource.Current("tENANT_id").ToString() + "'"

            Dim Type As Object = TChargeBindingSource.Current("type")
            ' This double negation is True when Type is -1 or 2. Those types are shown as credits
            ' with their Cr_Account; every other type is shown as a charge.
            If Not (Not Type = -1 AndAlso Not Type = 2) Then
                cmbCharge.Text = "Credit"
                Me.UsrAcct2.Account = TChargeBindingSource.Current("Cr_Account")
            Else
                cmbCharge.Text = "Charge"
                If Not IsDBNull(TChargeBindingSource.Current("Account")) Then Me.UsrAcct1.Account = TChargeBindingSource.Current("Account")
            End If
            ' A row with no charge date gets the current time, so the date picker bound to it has
            ' a value to show.
            If IsDBNull(TChargeBindingSource.Current("CHG_DATE")) Then TChargeBindingSource.Current("CHG_DATE") = Now()
        End If

        updateformat()
    End Sub

    Private Sub PropertyBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertyBindingSource.CurrentChanged

        If PropertyBindingSource Is Nothing Then
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The node's Tag, or its Name when Tag is empty, holds the tenant GUID as text; nodes with
    ''' neither, and root nodes, are ignored. New Guid throws a FormatException if that text is not
    ''' a GUID.
    ''' </summary>
    Private Sub TreeView1_NodeMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs)
        If e.Node.Text = "" Or (e.Node.Tag = "" And e.Node.Name = "") Then Exit Sub
        If e.Node.Parent Is Nothing Then Exit Sub
        Dim ident As String, sTenantGUID As Guid
        If Not e.Node.Tag = "" Then ident = e.Node.Tag.ToString Else ident = e.Node.Name.ToString

        sTenantGUID = New Guid(ident)
        sTenantGUID = New Guid(ident)
        Dim position As Integer
        Dim propid As Integer
        Dim sProperty As Guid

        ' The filter is removed first so that Find can see every tenant, not only the one a
        ' previous filter left.
        Me.TenantBindingSource.RemoveFilter()
        position = TenantBindingSource.Find("ID", sTenantGUID.ToString)
        If position > -1 Then
            TenantBindingSource.Position = position
            If TenantBindingSource.Current Is Nothing Then Exit Sub
            sProperty = New Guid(TenantBindingSource.Current("Property_ID").ToString)
            PropertyBindingSource.RemoveFilter()
            propid = PropertyBindingSource.Find("ID", sProperty)
            PropertyBindingSource.Position = propid
            If TenantBindingSource.Current("DisplayName") Is Nothing Then
            Else
            End If
            ' Copies the tenant's identity and names onto the bound entry row and sets its charge
            ' date to the global posting date.
            With TChargeBindingSource
                .Current("Tenant_Name") = TenantBindingSource.Current("Displayname").ToString
                .Current("uNIT_NBR") = TenantBindingSource.Current("Unit_nbr").ToString
                .Current("Property_name") = PropertyBindingSource.Current("Property_name").ToString
                .Current("Property_ID") = sProperty
                .Current("Group_ID") = PropertyBindingSource.Current("Group_ID")
                .Current("Tenant_id") = sTenantGUID
                .Current("CHG_DATE") = gPostingDate

            End With

        End If
        If IsNew Then
            updateformat()
        End If

    End Sub

    ''' <summary>
    ''' In new mode the form closes after all tenant records are written.
    ''' </summary>
    Private Sub BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorSaveItem.Click
        finishcharge()
        If IsNew Then Me.Close()
    End Sub

    Private Sub btnSaveAndNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndNew.Click
        finishcharge()
        StartCharge(bRecurring)
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        StartCharge(bRecurring)
    End Sub

    Private Sub TChargeDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub


    Private Sub TenantBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TenantBindingSource.CurrentChanged

    End Sub

    Private Sub txtboxDebit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Enablesaved()
    End Sub

    Private Sub cmbType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbType.SelectedIndexChanged
        If Me.cmbCharge.Text = "Credit" Then
        End If
    End Sub

    Private Sub DescriptionTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DescriptionTextBox.TextChanged
        Enablesaved()
    End Sub

    Private Sub txtboxCredit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtboxCredit.TextChanged
        Enablesaved()
    End Sub
    ''' <summary>
    ''' Recomputes button states. Save is enabled only in new mode with a numeric amount; Save &amp;
    ''' New and Add New are always hidden; Delete follows Add New's Enabled state.
    ''' </summary>
    Public Sub Enablesaved()
        Me.btnSaveAndNew.Visible = False
        Me.BindingNavigatorSaveItem.Enabled = (IsNumeric(txtboxCredit.Text) And IsNew)
        Me.btnCancel.Enabled = IsNew
        BindingNavigatorAddNewItem.Visible = False
        Me.BindingNavigatorDeleteItem.Enabled = BindingNavigatorAddNewItem.Enabled

    End Sub

    ''' <summary>
    ''' For a credit of any type other than a prepayment, an amount above MaxCredit is lowered to
    ''' MaxCredit. Example: with MaxCredit 50, entering 75 for "Late Charge" gives "$50.00". The
    ''' amount is then reformatted as currency, and non-numeric text becomes "$0.00".
    ''' </summary>
    Private Sub txtboxCredit_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtboxCredit.Validating
        If cmbCharge.Text = "Credit" Then
            If cmbType.Text <> "Prepayment" Then
                If IsNumeric(Me.txtboxCredit.Text) Then
                    If CDec(txtboxCredit.Text) > MaxCredit And Not cmbType.Text.Contains("Prepaid") Then
                        txtboxCredit.Text = MaxCredit.ToString("c2")
                    End If
                End If
            End If
        End If
        If IsNumeric(Me.txtboxCredit.Text) Then txtboxCredit.Text = CDec(txtboxCredit.Text).ToString("c2") Else txtboxCredit.Text = "$0.00"
    End Sub

    ''' <summary>
    ''' Removes the current row and commits the edit. Update writes the deletion to the database,
    ''' and Fill reloads TCharge so the grid matches the stored data.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Me.TChargeBindingSource.RemoveCurrent()
        Me.SuspendLayout()
        ValidateActive(Me)
        Me.TChargeBindingSource.EndEdit()
        Me.TChargeTableAdapter.Update(Me._2008dataDataSet.TCharge)
        Me.TChargeTableAdapter.Fill(Me._2008dataDataSet.TCharge)
        Me.ResumeLayout()
    End Sub


    Public Sub SetFilter()
    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SetFilter()
    End Sub

    Private Sub ToolStripComboBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SetFilter()
    End Sub

    ''' <summary>
    ''' Drops the pending edit and starts a new blank entry; any exception from either call is
    ''' caught and ignored.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            TChargeBindingSource.CancelEdit()
            StartCharge(bRecurring)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnVoid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripSeparator3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CurrentProperty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SetFilter()

    End Sub

    Private Sub AllProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SetFilter()
    End Sub

    Private Sub ToolStripComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Tenant_NameLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Adds and writes one Tcharge record for the tenant at tenrs's current position. Charges go
    ''' into Charge with the UsrAcct1 account; credits go into Payment with a "CR-" description and
    ''' an account chosen from the credit type. It then stamps the bound entry row and refreshes the
    ''' tenant's ledger balance. The return value DD is never assigned, so it is Nothing, and
    ''' finishcharge ignores it.
    ''' </summary>
    Private Function BuildCharge(ByRef tenrs As DAO.Recordset, ByRef tcharge As DAO.Recordset) As Object
        Dim s As String
        Dim DD As Object

        Dim Propguid As Guid
        Dim acctnum As String
        'get the current Property
        Dim posting As Date = Me.Chg_DateDateTimePicker.Value

        Dim position As Integer
        Dim tenantguid As Guid
        Dim type As ChargeType
        With tcharge
            .AddNew()
            Propguid = frmMain.CheckBookBindingSource.Current("ID")
            ' IDs are stored wrapped as "{guid {...}}". The seven-character "{guid {" prefix is
            ' why Substring(7, 36) below extracts the 36-character GUID from an ID read back in
            ' this form.
            .Fields("ID").Value = "{guid {" & System.Guid.NewGuid.ToString & "}}"
            .Fields("Group_ID").Value = "{guid {" & Propguid.ToString & "}}"
            .Fields("Property_ID").Value = tenrs.Fields("Property_ID").Value.ToString
            .Fields("Unit_ID").Value = tenrs.Fields("Unit_ID").Value.ToString
            .Fields("Tenant_ID").Value = tenrs.Fields("ID").Value.ToString
            .Fields("Tenant_Name").Value = tenrs.Fields("Displayname").Value.ToString
            .Fields("Unit_nbr").Value = tenrs.Fields("Unit_nbr").Value.ToString
            .Fields("Property_Name").Value = FindPropertyname(tenrs.Fields("Property_ID").Value.ToString.Substring(7, 36))
            ' Payment, Charge and CAMID start at zero; only the branch for the selected kind sets
            ' the amount field it uses.
            .Fields("Payment").Value = 0
            .Fields("Charge").Value = 0
            .Fields("CAMID").Value = 0
            If cmbCharge.Text = "Credit" Then
                .Fields("Payment").Value = CDec(txtboxCredit.Text)
                If DescriptionTextBox.Text.Trim = "" Then
                    s = "CR-" & cmbType.Text

                Else
                    s = "CR-" & DescriptionTextBox.Text.Trim
                End If
                ' The description is cut to 30 characters; for example, "CR-" plus a 40-character
                ' description keeps only the first 27 characters of that description.
                If s.Length > 30 Then s = s.Substring(0, 30)
                .Fields("Description").Value = s

                Select Case cmbType.Text
                    Case "Prepaid Rent", "Prepaid Assessment"
                        type = ChargeType.Credit
                        acctnum = GetDefaultAccount(Propguid, AcctType.PrePaid)
                        ' If GetDefaultAccount returns "0" for the prepaid account type, the
                        ' default rent account is used instead.
                        If acctnum = "0" Then acctnum = GetDefaultAccount(Propguid, AcctType.Rent)
                        .Fields("CAMID").Value = -1 'now we are using  identifier to prepayment
                        ' A prepayment is recorded with AmtApplied equal to minus the payment.
                        .Fields("AmtApplied").Value = -.Fields("paYMENT").Value
                        .Fields("Cr_Account").Value = UsrAcct2.Account.Trim 'the account is cr debit if result is negative on the Aging

                    Case Else
                        If cmbType.Text.Contains("Prepaid CAM") Then
                            ' Example: "Prepaid CAM 12:Water" has its colon at position 15.
                            ' Substring(0, 14) gives "Prepaid CAM 12", Substring(11) gives " 12",
                            ' and Val ignores the leading space to return 12.
                            Dim c As Integer = InStr(cmbType.Text, ":") 'Prepaid CAM1: assessment
                            s = cmbType.Text.Substring(0, c - 1)
                            s = s.Substring(11)
                            .Fields("CAMID").Value = Val(s)
                            position = OtherAcctsBindingSource.Find("MasterID", Val(s))
                            If position > -1 Then
                                OtherAcctsBindingSource.Position = position

                                ' The CAM row's PrepaidAccount is used when it is set; otherwise
                                ' its regular Account is used. If MasterID is not found, acctnum
                                ' stays Nothing and no account field is written.
                                If Not IsDBNull(OtherAcctsBindingSource.Current("PrepaidAccount")) Then
                                    acctnum = OtherAcctsBindingSource.Current("PrepaidAccount").ToString.Trim()
                                Else
                                    acctnum = OtherAcctsBindingSource.Current("Account").ToString.Trim()
                                End If
                            End If
                            .Fields("AmtApplied").Value = -.Fields("paYMENT").Value
                            type = ChargeType.Credit
                            .Fields("Cr_Account").Value = UsrAcct2.Account.Trim
          
                        Else
                            type = ChargeType.Credit
                            Dim i As Long
                            '"Cleaning Deposit", "Last Months Deposit", "Late Charge", "Security Deposit", "Cam", "taxes"}
                            acctnum = Nothing
                            For i = 0 To UBound(aryCharge) - 1
                                If aryCharge(i).Description = cmbType.Text Then
                                    .Fields("CAMID").Value = aryCharge(i).ID
                                    ' This also changes the filter on the form's Charges list to
                                    ' the matched record number.
                                    Charges.Filter = "Recnum = " & aryCharge(i).ID
                                    Exit For
                                End If
                            Next
                            .Fields("Cr_Account").Value = UsrAcct2.Account.Trim
                            If ckPost.Checked Then
                                Dim ntmp As Decimal
                                ' The sum of AmtApplied and Payment is passed through Min together
                                ' with Charge, which was set to 0 for this record above.
                                ntmp = .Fields("AmtApplied").Value + .Fields("Payment").Value
                                ntmp = Min(.Fields("Charge").Value, ntmp)
                                .Fields("AmtApplied").Value = ntmp
                            End If
                        End If
                 
                End Select
            Else
                .Fields("Description").Value = DescriptionTextBox.Text
                acctnum = UsrAcct1.Account.Trim
                .Fields("Cr_Account").Value = UsrAcct2.Account
                type = ChargeType.OneTime
                .Fields("Charge").Value = CDec(txtboxCredit.Text)
            End If
            ' Converting through ToShortDateString drops the time of day, so only the date is
            ' stored.
            .Fields("Chg_Date").Value = CDate(Me.Chg_DateDateTimePicker.Value.ToShortDateString)
            If Not acctnum Is Nothing Then .Fields("account").Value = acctnum.Trim
            .Fields("Type").Value = type
            ' Unposted, as the posting list finds it (PostStatus = 0), unless posted below.
            .Fields("poststatus").Value = 0
            If ckPost.Checked Then
                ' Accrual posting runs while the new record is still pending, before Update writes
                ' it, so PostAccrualCharges sees its final amounts and accounts.
                If frmMain.CheckBookBindingSource.Current("Accounting_Method") > 0 Then
                    PostAccrualCharges(tcharge, posting)
                End If
                .Fields("Post_Date").Value = CDate(posting.ToShortDateString)
                .Fields("poststatus").Value = 1
            End If
            .Update()
        End With
        ' The last tenant's account and type are echoed to UsrAcct1 and the bound row, so the form
        ' shows what was written.
        If Not acctnum Is Nothing Then
            Me.UsrAcct1.Account = acctnum
            Me.TChargeBindingSource.Current("account") = acctnum.Trim
        End If
        Me.TChargeBindingSource.Current("Type") = type
        ' The charge itself was posted from its DAO record above; the bound row is only stamped.
        If ckPost.Checked Then
            Me.TChargeBindingSource.Current("Post_Date") = CDate(posting.ToShortDateString)
            Me.TChargeBindingSource.Current("poststatus") = 1
        End If
        Me.TChargeBindingSource.Current("Date_Update") = CDate(Now.ToShortDateString)
        Me.TChargeBindingSource.Current("Updated_By") = gUser.Name
        ' The ledger of the tenant just charged is refreshed.
        tenantguid = New Guid(tenrs.Fields("ID").Value.ToString.Substring(7, 36))
        Call UpdateTenantLedgerBalance(tenantguid, True, "", False)
        Enablesaved()
        Return DD
    End Function


    Private Sub BindingNavigator1_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigator1.RefreshItems

    End Sub
End Class
