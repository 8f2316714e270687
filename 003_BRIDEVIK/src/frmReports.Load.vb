' Drives the report-selection form. On Load it sizes the window, reshapes the report tree for the
' checkbook's business type and the license flags, points the table adapters at the shared
' connection and fills the dataset. Picking a tree node sets ReportName, switches between the
' options panel and the info label, and calls FormatInterface; option combos then adjust the range
' controls for particular reports. On Shown, the values given through SetType, SetSubType, SetOpt
' and SetOptInd pick the starting node and option, so they take effect only if set before the form
' is shown. The global gSQL is cleared on Load and on each node selection, taken from oSql on
' Shown, and shown in lblSql on every activation.
Imports DAO

Imports System.Data.OleDb
Imports CrystalDecisions.Shared
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing

Imports System.Web

Imports Microsoft.Office.Interop

Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its Panel1 sets the bounds that pnlFavorites is laid over on Load and on Resize.
    ''' </summary>
    Public WithEvents SplitContainer5 As System.Windows.Forms.SplitContainer

    ''' <summary>
    ''' Number of the option combo (1, 2 or 3) that Reports_Shown sets from SetOptInd; any other
    ''' value sets none, and a negative value skips the step.
    ''' </summary>
    Public Property SetOpt() As Integer
        Get
            Return iOpt
        End Get
        Set(ByVal NewType As Integer)
            iOpt = NewType
        End Set
    End Property
    ''' <summary>
    ''' Index applied to the combo chosen by SetOpt in Reports_Shown; a negative value skips it, and
    ''' an index past the combo's items raises ArgumentOutOfRangeException.
    ''' </summary>
    Public Property SetOptInd() As Integer
        Get
            Return iOptind
        End Get
        Set(ByVal NewType As Integer)
            iOptind = NewType
        End Set
    End Property

    ''' <summary>
    ''' Key of the top-level tree node that Reports_Shown selects and expands; a key that matches no
    ''' node leaves nothing selected.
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
    ''' Key of a child under the SetType node; when it is non-empty Reports_Shown also selects it
    ''' and takes any pending oSql.
    ''' </summary>
    Public Property SetSubType() As String
        Get
            Return SubType
        End Get
        Set(ByVal value As String)
            SubType = value
        End Set

    End Property

    ''' <summary>
    ''' Copies gSQL into lblSql each time the form is activated, so a value put into gSQL while
    ''' another window had focus shows when this form returns.
    ''' </summary>
    Private Sub frmReports_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        If (gSQL > "") Then
            lblSql.Text = gSQL
        Else
            lblSql.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Releases the loaded Crystal report when the form closes; no report may have been loaded,
    ''' hence the Nothing check.
    ''' </summary>
    Private Sub frmReports_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If Not (reportDocument1 Is Nothing) Then
            reportDocument1.Close()

        End If

    End Sub

    Private Sub Reports_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Static bShowLabels As Boolean
        Static bFirstLoad As Boolean = True

        pnlbilling.Visible = False
        pnlbilling.Visible = False
        pnlFavorites.Visible = False
        ' The favorites panel covers the left pane, minus 108 pixels of width; frmReports_Resize
        ' keeps that width in step.
        pnlFavorites.Left = SplitContainer5.Panel1.Left
        pnlFavorites.Top = SplitContainer5.Panel1.Top
        pnlFavorites.Height = SplitContainer5.Height
        pnlFavorites.Width = SplitContainer5.Panel1.Width - 108
        ' The window is sized on the first Load and when the main menu's label setting differs
        ' from the value last seen in this static.
        If bFirstLoad OrElse bShowLabels <> frmMain.ShowLabelsToolStripMenuItem.Checked Then
            bFirstLoad = False
            bShowLabels = frmMain.ShowLabelsToolStripMenuItem.Checked
            ' A main window narrower than 1100 pixels without small fonts maximizes this form;
            ' otherwise only the height is set, 30 pixels taller when toolbar labels are shown.
            If frmMain.Width < 1100 And Not gSize.FontSmall Then
                WindowState = FormWindowState.Maximized
            Else
                If bShowLabels Then
                    Height = 530
                Else
                    Height = 500

                End If

            End If

        End If

        If My.Settings.UseSeparatePreview = True Then
            Width = 580
            SplitContainer2.SplitterDistance = 317
        Else
            Width = 1000
            SplitContainer2.SplitterDistance = 317
        End If

        ' Clears any SQL left from an earlier report so it is not applied to a new one.
        gSQL = ""

        ' For a condo checkbook the Properties branch is cloned to index 2 and the original,
        ' shifted to index 7 by the insert, is removed. The clone is then renamed, and rental-only
        ' reports are dropped. These indexes depend on the tree's design-time order.
        If frmMain.CheckBookBindingSource.Current("business") = uBusType.Condo Then
            TreeView1.Nodes.Insert(2, TreeView1.Nodes("Properties").Clone)
            TreeView1.Nodes(7).Remove()
            TreeView1.Nodes(2).Name = "Properties"
            TreeView1.Nodes(2).Text = "Communities"
            With TreeView1.Nodes("Properties")
                .Nodes("OwnerList").Text = "Board List"
                .Nodes("OwnerDirectory").Text = "Board Directory"
                .Nodes("OwnerLabels").Text = "Board Labels"
                .Nodes("PropertyList").Text = "Community List"
                .Nodes("Node38").Remove()
                .Nodes("Node37").Remove()
                .Nodes("Node33").Remove()
                .Nodes("VacantUnits").Remove()
                .Nodes("FutureVacancies").Remove()
                .Nodes("incomeperunit").Remove()
            End With
            ' Same swap for the Tenants branch: the clone goes in at index 6, the original is
            ' pushed to index 9 and removed, and the clone is relabelled for members with
            ' lease-only reports removed.
            TreeView1.Nodes.Insert(6, TreeView1.Nodes("Tenants").Clone)
            TreeView1.Nodes(9).Remove()
            TreeView1.Nodes(6).Name = "Tenants"
            TreeView1.Nodes("Tenants").Text = "Members"
            With TreeView1.Nodes("Tenants")
                .Nodes("Recap").Text = "Assessement Recap"
                .Nodes("Detail").Text = "Assessment Detail"
                .Nodes("Roll").Text = "Assessment Roll"
                .Nodes("Summary").Text = "Assessment Summary"
                .Nodes("Delinquent").Text = "Delinquent Members"
                .Nodes("Tenant Labels").Text = "Member Labels"
                .Nodes("Tenant Ledger").Text = "Member Ledger"
                .Nodes("TenantList").Text = "Member List"
                .Nodes("Increases").Remove()
                .Nodes("LeaseExpiration").Remove()
                .Nodes("SecurityDeposits").Remove()

            End With

        End If
        ' Tracking reports are removed from the Standard and Express editions.
        If gSerialrecord.Edition = Edition.STANDARD Or gSerialrecord.Edition = Edition.EXPRESS Then
            With TreeView1.Nodes("Tenants")
                .Nodes("TrackingDetails").Remove()
                .Nodes("TrackingHistory").Remove()
                .Nodes("TrackingSummary").Remove()
            End With

        End If
        ' Without the lockbox feature its report node under Tenants is removed.
        If Not gSerialrecord.lockbox Then
            With TreeView1.Nodes("Tenants")
                .Nodes("Node57").Remove()
            End With

        End If
        ' Without the reports feature the whole Custom branch is removed.
        If Not (gSerialrecord.Reports) Then
            TreeView1.Nodes("Custom").Remove()
        End If
        ' Turning off constraint checks lets each table be filled by its own query, including the
        ' FillUniqueBy ones, without the dataset's keys and relations raising errors on the loaded
        ' rows.
        Me._2008dataDataSet.EnforceConstraints = False
        ' Every adapter gets the shared connection string before any Fill runs below.
        Me.TenantTableAdapter.Connection.ConnectionString = DataConnection
        Me.PropertyTableAdapter.Connection.ConnectionString = DataConnection
        Me.UnitTableAdapter.Connection.ConnectionString = DataConnection
        Me.Owner_PropertyTableAdapter.Connection.ConnectionString = DataConnection
        Me.VendorTableAdapter.Connection.ConnectionString = DataConnection
        Me.VIOLATIONSTableAdapter.Connection.ConnectionString = DataConnection
        Me.ReceiptsTableAdapter.Connection.ConnectionString = DataConnection
        Me.TChargeTableAdapter.Connection.ConnectionString = DataConnection
        Me.ReportsTableAdapter.Connection.ConnectionString = DataConnection
        Me.TenantTableAdapter.Fill(Me._2008dataDataSet.Tenant)
        Me.PropertyTableAdapter.Fill(Me._2008dataDataSet._Property)
        Me.UnitTableAdapter.Fill(Me._2008dataDataSet.Unit)
        Me.Owner_PropertyTableAdapter.Fill(Me._2008dataDataSet.Owner_Property)
        Me.VendorTableAdapter.Fill(Me._2008dataDataSet.Vendor)
        Me.VIOLATIONSTableAdapter.Fill(Me._2008dataDataSet.VIOLATIONS)
        Me.ReceiptsTableAdapter.FillUniqueBy(Me._2008dataDataSet.Receipts)
        Me.TChargeTableAdapter.FillUniqueBy(Me._2008dataDataSet.TCharge)
        Me.ReportsTableAdapter.Fill(Me._2008dataDataSet.Reports)
        Me.ReportsBindingSource.Sort = "GroupName Asc, Order ASC"

        lblinfo.Text = "Select a report from the listing at left.  "
        ' The property selector is scoped to the current group, and its first entry is chosen only
        ' when it has entries; setting index 0 on an empty list throws.
        UsrPropSelect1.Group = guGroupID

        If UsrPropSelect1.ComboBox1.Items.Count > 0 Then
            UsrPropSelect1.ComboBox1.SelectedIndex = 0
        End If

        CrystalReportViewer1.ShowRefreshButton = False
        CrystalReportViewer1.ShowTextSearchButton = False
        CrystalReportViewer1.ShowParameterPanelButton = False


        ' Changing Checked here raises ckSeparatePreview_CheckedChanged, which resizes and
        ' recentres the form.
        ckSeparatePreview.Checked = My.Settings.UseSeparatePreview
        SplitContainer1.IsSplitterFixed = True
        SplitContainer2.IsSplitterFixed = True
        ' A minimum of 1 on both range pickers is why cmbOpt2_SelectedIndexChanged clamps the
        ' values it assigns.
        NumericUpDown1.Minimum = 1
        NumericUpDown2.Minimum = 1

        SplitContainer2.SplitterDistance = 317
        CrystalReportViewer1.ShowLogo = False
        CrystalReportViewer1.Visible = Not ckSeparatePreview.Checked
        SplitContainer2.Panel2Collapsed = ckSeparatePreview.Checked


        ' Both account pickers are limited to the current group and property.
        UsrAcct1.GroupID = guGroupID
        UsrAcct1.PropertyID = guPropertyID
        UsrAcct2.GroupID = guGroupID
        UsrAcct2.PropertyID = guPropertyID
        LoadFavoriteReports()
    End Sub

    Private Sub TreeView1_AfterExpand(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterExpand

    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        gSQL = ""
        lblReport.Text = e.Node.Text
        Dim bShowOptions As Boolean
        ' Top-level nodes are headings and hide the options panel, except Ad Hoc, Ticklers and
        ' Custom Reports, which are reports themselves.
        If e.Node.Parent Is Nothing And e.Node.Text <> "Ad Hoc" And e.Node.Text <> "Ticklers" And e.Node.Text <> "Custom Reports" Then
            bShowOptions = False
        Else

            bShowOptions = True
        End If
        ' Reports on a Custom node while that feature is off show a notice instead of options.
        If e.Node.Text = "Custom" And Not gSerialrecord.Reports Then

            lblinfo.Text = "Custom Reports are not enabled."
            bShowOptions = False
        Else

            If e.Node.Text.Contains("Favorite Reports") Then

                selectFavorites()
            ElseIf e.Node.Text = "Ad Hoc" And gSerialrecord.Edition = Edition.EXPRESS Then
                lblinfo.Text = "Ad Hoc Reporting is not available in the Express Edition."
                bShowOptions = False
            ElseIf e.Node.Text = "Print Checks" Then
                lblinfo.Text = "Use the 'Print Checks' screen to print checks."
                frmMain.DisplayCheckPrinting("")
                bShowOptions = False
            Else

                lblinfo.Text = "Select a report from the listing at left.  "
                ' A posting date past the fiscal year end means the year has not been closed, so a
                ' warning is added to the info text.
                If frmMain.CheckBookBindingSource.Current("Fiscal_End") < gPostingDate Then
                    lblinfo.Text = lblinfo.Text & vbCrLf & vbCrLf & "Warning: Some reports may not be accurate until" & vbCrLf & "the previous year is closed."
                End If

            End If

        End If
        ' ReportName must be set before FormatInterface, and it is the value the option handlers
        ' below test to decide which controls to change.
        ReportName = e.Node.Text
        Call FormatInterface()

        ' Exactly one of the options panel and the info label is visible.
        Panel1.Visible = bShowOptions
        lblinfo.Visible = Not bShowOptions
    End Sub

    Private Sub frmReports_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDoubleClick

    End Sub

    Private Sub frmReports_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Keeps the favorites panel pinned to the top left of the left pane, 108 pixels narrower
        ' than it.
        pnlFavorites.Width = SplitContainer5.Panel1.Width - 108
        pnlFavorites.Top = 0
        pnlFavorites.Left = 0
        pnlFavorites.Height = SplitContainer2.Height

    End Sub

    Private Sub Reports_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Drops a wait cursor left by whatever opened the form.
        If Cursor.Current = Cursors.WaitCursor Then Cursor.Current = Cursors.Default
        ' The string indexer returns Nothing for an unknown key, so the Expand call is guarded.
        TreeView1.SelectedNode = TreeView1.Nodes.Item(SetType)
        If Not TreeView1.SelectedNode Is Nothing Then TreeView1.SelectedNode.Expand()

        If SetSubType > "" Then
            ' If the SetType key matched nothing, reading its Nodes throws; the error is dropped
            ' and the selection stays as it was.
            Try
                TreeView1.SelectedNode = TreeView1.Nodes.Item(SetType).Nodes(SetSubType)

            Catch ex As Exception
            End Try


            ' The pending oSql is used once, only when a sub-report was requested, and cleared so
            ' a later opening does not reuse it.
            If oSql > "" Then

                gSQL = oSql
                lblSql.Text = oSql
                oSql = ""
            End If

        End If

        ' Reapplies the preview layout from the checkbox, after the node selection above has run.
        SplitContainer2.Panel2Collapsed = ckSeparatePreview.Checked
        If ckSeparatePreview.Checked = True Then
            Width = 580
            SplitContainer2.SplitterDistance = 317
        Else
            Width = 1000
            SplitContainer2.SplitterDistance = 317
        End If

        ' Both SetOpt and SetOptInd must be zero or more for a preselected option to be applied.
        If iOpt > -1 Then
            If iOptind > -1 Then
                Select Case iOpt
                    Case 1
                        cmbOpt1.SelectedIndex = iOptind
                    Case 2
                        cmbOpt2.SelectedIndex = iOptind
                    Case 3
                        cmbopt3.SelectedIndex = iOptind
                End Select

            End If

        End If
        ' A checkbook with no property leaves the property list empty, with nothing to select.
        If iPropIndex > -1 AndAlso iPropIndex < UsrPropSelect1.ComboBox1.Items.Count Then
            UsrPropSelect1.ComboBox1.SelectedIndex = iPropIndex
            ' The consolidate choice saved in bCons is restored only when that checkbox is shown
            ' for the current report.
            If ckConsolidate.Visible Then ckConsolidate.Checked = bCons
        End If
        CrystalReportViewer1.Visible = Not ckSeparatePreview.Checked


        SplitContainer1.SplitterDistance = 250
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub cmbOpt2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOpt2.SelectedIndexChanged
        ' Next deposit number for the group, read for every Deposit Slip option change and used as
        ' a default.
        Dim nd As Long
        If ReportName.Contains("Deposit Slip") Then
            nd = GetNextDepositNumber(guGroupID)
            lblEnd.Visible = Not cmbOpt2.Text = "Undeposited"
            If cmbOpt2.Text = "Date Entered" Or cmbOpt2.Text = "Date Posted" Then
                lblStart.Text = "Starting Date:"
                lblEnd.Text = "Ending Date:"
            ElseIf cmbOpt2.Text = "Deposit Number" Then
                lblStart.Text = "Start Number:"
                lblEnd.Text = "End Number:"
                ' The default range covers the two deposits before the next number, e.g. next 120
                ' gives 118 to 119. Both pickers have a Minimum of 1, and a value below it raises
                ' ArgumentOutOfRangeException, so each value is held at 1 or more.
                NumericUpDown1.Value = Math.Max(1L, nd - 2)
                NumericUpDown2.Value = Math.Max(1L, nd - 1)
            ElseIf cmbOpt2.Text = "Undeposited" Then
                ' For Undeposited only the next number is shown, with CheckBox1 and no end value.
                lblStart.Text = "Next Number:"
                NumericUpDown1.Value = nd
            End If
            ' Date options show the two date pickers, Deposit Number shows both number pickers,
            ' and Undeposited shows one number picker.
            CheckBox1.Visible = cmbOpt2.Text = "Undeposited"
            dtEnd.Visible = cmbOpt2.Text.Contains("Date")
            lblEnd.Visible = Not cmbOpt2.Text = "Undeposited"
            dtStart.Visible = dtEnd.Visible
            dtEnd.Enabled = cmbOpt2.Text.Contains("Date")
            dtStart.Enabled = dtEnd.Enabled
            NumericUpDown1.Visible = Not (cmbOpt2.Text.Contains("Date"))
            NumericUpDown2.Visible = (cmbOpt2.Text = "Deposit Number")

        ElseIf ReportName.Contains("Profit and Loss") Then
            UsrAcct1.Enabled = cmbOpt2.Text = "Custom Accounts"
            UsrAcct2.Enabled = cmbOpt2.Text = "Custom Accounts"

        End If

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, btnSql.Click
        ' For a custom or ad hoc report the button ("..." / "Open...") picks its definition file,
        ' which PreviewReport reads from TextBox4; TextBox3 shows it.
        If sender Is Button1 And (ReportName = "Custom Reports" Or ReportName = "Ad Hoc") Then
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.InitialDirectory = IO.Path.Combine(guReportsPath, "User")
            If OpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then
                TextBox3.Text = OpenFileDialog1.FileName
                TextBox4.Text = OpenFileDialog1.FileName
                Button2.Enabled = True
            End If
            Exit Sub
        End If
        ' Button1 on a billing report opens the billing options; any other case, including btnSql,
        ' opens the query builder modally.
        If sender Is Button1 And ReportName.Contains("Billing") Then
            ShowBillingOptions()
            Exit Sub
        End If
        frmQueryBuilder.ShowDialog(Me)
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' An empty argument asks PreviewReport for its normal preview path.
        PreviewReport("")
    End Sub

    Private Sub UsrPropSelect1_SelectionChanged(ByVal Selection As Integer) Handles UsrPropSelect1.SelectionChanged
        ' A new property selection rebuilds the filter and then the from/to limits, in that order.
        Call SetFilter()
        Call SetToFrom()

        ' Consolidate and page-break choices only make sense across several properties: All, or
        ' Selected with more than one.
        If ckConsolidate.Visible Then ckConsolidate.Enabled = UsrPropSelect1.ComboBox1.Text.Contains("All") Or (UsrPropSelect1.ComboBox1.Text.Contains("Selected") And UsrPropSelect1.Props.Count > 1)
        If ckPageBreak.Visible Then ckPageBreak.Enabled = UsrPropSelect1.ComboBox1.Text.Contains("All") Or (UsrPropSelect1.ComboBox1.Text.Contains("Selected") And UsrPropSelect1.Props.Count > 1)
        If ReportName.Contains("Work Order") Then

            ' Work order number ranges cannot be used with the Global selection.
            NumericUpDown1.Enabled = Not UsrPropSelect1.ComboBox1.Text.Contains("Global")
            NumericUpDown2.Enabled = NumericUpDown1.Enabled
        End If

    End Sub

    Private Sub cmbLimits_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLimits.SelectedIndexChanged
        Call SetToFrom()

    End Sub

    Private Sub cmbSortField_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSortField.SelectedIndexChanged
        ' A new sort field resets the limit to its first choice before the from/to values are
        ' rebuilt.
        cmbLimits.SelectedIndex = 0
        Call SetToFrom()
    End Sub

    ''' <summary>
    ''' Validates the active control, ends the pending edit on the binding source, then writes
    ''' Tenant changes back through the adapter.
    ''' </summary>
    Private Sub TenantBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ValidateActive(Me)
        Me.TenantBindingSource.EndEdit()
        Me.TenantTableAdapter.Update(Me._2008dataDataSet.Tenant)


    End Sub

    Private Sub ckSeparatePreview_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckSeparatePreview.CheckedChanged
        SplitContainer2.Panel2Collapsed = ckSeparatePreview.Checked

        If ckSeparatePreview.Checked = True Then
            Width = 580
            SplitContainer2.SplitterDistance = 317
        Else
            Width = 1000
            ' With the built-in viewer the left pane narrows to 250 so the preview gets more room.
            SplitContainer2.SplitterDistance = 250
        End If
        CrystalReportViewer1.Visible = Not ckSeparatePreview.Checked


        SplitContainer1.SplitterDistance = 250
        ' Centres the form vertically in the main window's client band between the toolbar and the
        ' status strip; with the status strip at 700, the toolbar ending at 50 and a height of
        ' 530, Top is (700 - 50 - 530) * 0.5 = 60.
        Me.Top = (frmMain.StatusStrip1.Top - (frmMain.ToolStrip1.Top + frmMain.ToolStrip1.Height) - Me.Height) * 0.5

        ' When the tickler panel is shown the form is centred in the space to its left; with a
        ' main window 1200 wide and this form 580 wide, Left is (1200 - 580) * 0.5 = 310.
        If frmMain.pnlTickler.Visible Then
            Me.Left = (frmMain.pnlTickler.Left - Me.Width) * 0.5
        Else
            Me.Left = (frmMain.Width - Me.Width) * 0.5
        End If

    End Sub

    Private Sub ReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbOpt4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOpt4.SelectedIndexChanged

        ' Sets the Operating Statement date range from the chosen period and the checkbook's
        ' fiscal dates.
        If ReportName = "Operating Statement" Then
            Dim sd As Date
            Dim ed As Date
            Select Case cmbOpt4.Text
                ' The previous fiscal year is the current fiscal begin and end each moved back one
                ' year, and its end date is locked.
                Case "Previous Fiscal Year"
                    sd = DateAdd(DateInterval.Year, -1, frmMain.CheckBookBindingSource.Current("Fiscal_Begin"))
                    ed = DateAdd(DateInterval.Year, -1, frmMain.CheckBookBindingSource.Current("Fiscal_end"))
                Case Else
                    ' A posting date earlier than the fiscal begin means the current fiscal year
                    ' has not started yet, so the range starts a year earlier; the range ends at
                    ' the posting date.
                    If gPostingDate < frmMain.CheckBookBindingSource.Current("Fiscal_Begin") Then
                        sd = DateAdd(DateInterval.Year, -1, frmMain.CheckBookBindingSource.Current("Fiscal_Begin"))
                    Else
                        sd = frmMain.CheckBookBindingSource.Current("Fiscal_Begin")
                    End If
                    ed = gPostingDate
            End Select

            dtStart.Value = sd
            dtEnd.Value = ed
            dtEnd.Enabled = Not cmbOpt4.Text = "Previous Fiscal Year"
            ' The start date is editable only for Date Range, and the end date for every choice
            ' except Previous Fiscal Year.
            dtStart.Enabled = cmbOpt4.Text = "Date Range"

        End If

    End Sub

End Class
