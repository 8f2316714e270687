Partial Public Class frmOptions
    Inherits System.Windows.Forms.Form

    Dim bUserChanging As Boolean = False
    Dim bInit As Boolean = True 'used to suppress userchanging when loading form
    Dim strPanel As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmOptions_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            My.Settings.Save() 'This saves the form size to the application's settings.
            frmMain.EnableMenus()

            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            ' The window is hidden before the database work so it vanishes at once while the wait
            ' cursor covers the save. A failed save is reported; other exceptions here are swallowed.
            Me.Hide()
            Try
                ' An empty gBRIDEVIKDatabase means no connection. Nothing is stamped or saved, and the
                ' main window's defaults are not reloaded either.
                If (gBRIDEVIKDatabase = "") Then 'If not connected to database then don't try to save to database
                Else
                    Try
                        'Save updates to User, Steps, and Control
                        If Not IsNothing(Me.UserBindingSource.Current) Then
                            ' Only the current row of each source gets the stamp. Other edited
                            ' rows in the same table are saved without a new Date_Update or
                            ' Updated_by.
                            Me.UserBindingSource.Current("Date_Update") = Now()
                            Me.UserBindingSource.Current("Updated_by") = gUser.Name()
                        End If
                        If Not IsNothing(Me.ViolationMasterBindingSource.Current) Then
                            Me.ViolationMasterBindingSource.Current("Updated_by") = gUser.Name()
                            Me.ViolationMasterBindingSource.Current("Date_Update") = Now()
                        End If
                        If Not IsNothing(Me.ViolationRulesBindingSource.Current) Then
                            Me.ViolationRulesBindingSource.Current("Date_Update") = Now()
                            Me.ViolationRulesBindingSource.Current("Updated_by") = gUser.Name()
                        End If
                        ' This has no Nothing check. With no default row it throws, and the Catch
                        ' below then skips every Update, so no table is saved.
                        Me.dbDefaultBindingSource.Current("Updated_by") = gUser.Name()
                        Me.dbDefaultBindingSource.Current("Date_Update") = Now()


                        ' Validate commits the value still in the focused control, and EndEdit
                        ' pushes each pending row edit into the DataSet. Without these, Update
                        ' would not see the last change.
                        ValidateActive(Me)
                        Me.UserBindingSource.EndEdit()
                        Me.ViolationMasterBindingSource.EndEdit()
                        Me.ViolationRulesBindingSource.EndEdit()
                        Me.dbDefaultBindingSource.EndEdit()
                        ' The updates run in this order. If one fails, the rest are skipped
                        ' and the error is shown to the user.
                        Me.UserTableAdapter.Update(Me._2008dataDataSet.Users)
                        Me.ViolationRulesTableAdapter.Update(Me._2008dataDataSet.ViolationRules)
                        Me.ViolationMasterTableAdapter.Update(Me._2008dataDataSet.ViolationMaster)
                        Me.dbDefaultTableAdapter.Update(Me._2008dataDataSet.dbDefault)

                        ' The table is refilled after saving so this form's copy holds what the
                        ' database now has.
                        Me.dbDefaultTableAdapter.Fill(Me._2008dataDataSet.dbDefault)


                    Catch ex As Exception
                        MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If
                ' Any non-empty string compares greater than "". The main window keeps its own
                ' DataSet, so its dbDefault has to be filled separately to pick up the change.
                If (gBRIDEVIKDatabase > "") Then 'Reload one table that might never have been used
                    frmMain.dbDefaultTableAdapter.Fill(frmMain._2008dataDataSet.dbDefault)
                End If

                InitPaths()


                frmMain.EnableInterface()

            Catch ex As Exception
            End Try
            Me.Cursor = System.Windows.Forms.Cursors.Default
        Catch ex As Exception
        End Try
        ' This runs outside every Try, so menus come back even when the save or reload below
        ' throws.
        frmMain.EnableMenus()
    End Sub

    Private Sub Options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Static keeps the last label setting applied by this form instance. Toolbars and height
        ' are recomputed on the first Load and when the main menu's Show Labels check differs from it.
        Static bShowLabels As Boolean
        Static bFirstLoad As Boolean = True

        CenterPanel(SplitContainer5, Me.pnlEvent, 0.5)

        Me.pnlEvent.Visible = False

        If gBRIDEVIKDatabase Is Nothing Then
            TreeView1.Nodes.Remove(TreeView1.Nodes.Item("data"))
        End If

        'Make nav toolbars visible
        Me.BindingNavigator1.Visible = True
        Me.BindingNavigator2.Visible = True
        Me.BindingNavigator3.Visible = True
        Me.BindingNavigator4.Visible = True

        If bFirstLoad OrElse bShowLabels <> frmMain.ShowLabelsToolStripMenuItem.Checked Then
            bFirstLoad = False
            'MATS - make options window shorter if we are showing both tabs and labels
            ' accounts for menu changes
            bShowLabels = frmMain.ShowLabelsToolStripMenuItem.Checked
            UpdateToolbar(BindingNavigator1, bShowLabels)
            UpdateToolbar(BindingNavigator2, bShowLabels)
            UpdateToolbar(BindingNavigator3, bShowLabels)
            UpdateToolbar(BindingNavigator4, bShowLabels)

            ' A main window narrower than 1100 without small fonts maximizes this form. Otherwise
            ' the height is fixed at 525 with labels or 500 without.
            If frmMain.Width < 1100 And Not gSize.FontSmall Then
                Me.WindowState = FormWindowState.Maximized
            Else
                If bShowLabels Then
                    Me.Height = 525
                Else
                    Me.Height = 500
                End If
            End If

        End If

        'Update text in step screen headers
        Label25.Text = "Create Steps to be used in defining the process for tracking Events such as Architectural Requests, Delinquencies, Bankruptcies, Evictions, etc."
        Label24.Text = "Use the Steps defined on the Steps screen to define the process for the Events you want to track for tenants/members.  Each Event is comprised of up to 10 steps to ensure that the process for each tenant/member is consistent and appropriate." & vbCrLf & vbCrLf & "  Examples: Architectural Review, Parking Violation, Delinquency"

        'User items
        Me._2008dataDataSet.EnforceConstraints = False
        ' The designer's connection string is replaced before every Fill so the adapters read the
        ' currently chosen database.
        dbDefaultTableAdapter.Connection.ConnectionString = DataConnection()
        ' Constraints are turned off just above, so this Fill and the ones below do not throw on
        ' rows that break the typed DataSet's rules.
        dbDefaultTableAdapter.Fill(Me._2008dataDataSet.dbDefault)

        With cmbStep.Items
            .Clear()
        End With

        ' Without a current checkbook the Data node is dropped and the user, step and event tables
        ' are never filled. On closing their stamps are then skipped, since they have no current
        ' row.
        If frmMain.CheckBookBindingSource.Current Is Nothing Then
            ' The node may already be gone from the removal above, so it is looked up first.
            If Not IsNothing(TreeView1.Nodes("Data")) Then
                TreeView1.Nodes("Data").Remove()
            End If
        Else
            Me.UserTableAdapter.Connection.ConnectionString() = DataConnection()
            Me.ViolationMasterTableAdapter.Connection.ConnectionString() = DataConnection()
            Me.ViolationRulesTableAdapter.Connection.ConnectionString() = DataConnection()
            Me.ViolationRulesTableAdapter.Fill(Me._2008dataDataSet.ViolationRules)
            Me.ViolationMasterTableAdapter.Fill(Me._2008dataDataSet.ViolationMaster)
            Me.UserTableAdapter.Fill(Me._2008dataDataSet.Users)

            ' Without a current property only UsrAcct1.GroupID is set. The other controls and all
            ' PropertyID and Type values stay as they were.
            UsrAcct1.GroupID = frmMain.CheckBookBindingSource.Current("ID")
            If Not IsNothing(frmMain.PropertyBindingSource.Current) Then
                UsrAcct1.PropertyID = frmMain.PropertyBindingSource.Current("ID")

                UsrAcct1.Type = usrAcct.uType.Income
                UsrAcct2.GroupID = frmMain.CheckBookBindingSource.Current("ID")
                UsrAcct2.PropertyID = frmMain.PropertyBindingSource.Current("ID")
                UsrAcct2.Type = usrAcct.uType.Income
                UsrAcct3.GroupID = frmMain.CheckBookBindingSource.Current("ID")
                UsrAcct3.PropertyID = frmMain.PropertyBindingSource.Current("ID")
                UsrAcct3.Type = usrAcct.uType.Income
            End If

            'Populate the step combobox
            With cmbStep.Items
              ' Steps are listed by RuleName in binding order, which only works after
              ' ViolationRules is filled above.
              For Each rvRow As DataRowView In Me.ViolationRulesBindingSource
                .Add(rvRow.Item("RuleName"))
              Next
            End With
        End If

        'Finish by selecting the cover tab
        Tabcontrol1.SelectTab(Tabcontrol1.TabPages("pnlCover"))
        lblCover.Text = "Global Defaults"
        lblCoverDetail.Text = "These settings change the way BRIDEVIK functions." & vbCrLf & vbCrLf & "Select a category in the tree to affect changes."

        TreeView1.Nodes("Global").ExpandAll()
        If gBRIDEVIKDatabase > "" Then
            If Not IsNothing(TreeView1.Nodes("Data")) Then
                TreeView1.Nodes("Data").ExpandAll()
            End If
        End If
        ' When gPostingDate equals this value the picker shows today instead.
        If gPostingDate = "#12:00:00 AM#" Then
            DateTimePicker2.Value = Now.ToShortDateString
        Else
            DateTimePicker2.Value = gPostingDate
        End If


        'MATS - fill the checkbook combobox with checkbooks from the database using the position ofcheckbook in the database
        Dim i1 As Integer

        ' Position is saved before the loop and put back after it, so the main window's current
        ' checkbook stays where it was.
        i1 = frmMain.CheckBookBindingSource.Position

        ' reset the comboboxes
        With ComboBox1
            .Items.Clear()

            For Each rvCheckBook As DataRowView In frmMain.CheckBookBindingSource
                .Items.Add(rvCheckBook.Item("CheckBook_NAme"))
            Next

            ' The text is copied from the main window's dropdown, so the box opens on the main
            ' window's selection.
            .Text = frmMain.ddCheckbooks.ComboBox.Text
        End With

        ' setup the combobox slection
        If My.Settings.MoveInApplication Then
            cmbMovein.Text = "Application"
        Else
            cmbMovein.Text = "Active"
        End If

        ' There is no Case Else, so any other value leaves ComboBox3's text unchanged.
        Select Case My.Settings.BackgroundImage
            Case tBackgroundImage.custom
                ComboBox3.Text = "Custom"
            Case tBackgroundImage.BRIDEVIKDefault
                ComboBox3.Text = "Default"
            Case tBackgroundImage.BRIDEVIK2007
                ComboBox3.Text = "BRIDEVIK 2007"
            Case tBackgroundImage.BRIDEVIKClassic
                ComboBox3.Text = "BRIDEVIK Classic"
            Case tBackgroundImage.gray
                ComboBox3.Text = "Gray"
        End Select

        ' reset the position of the default checkbook grid
        frmMain.CheckBookBindingSource.Position = i1


        
        Dim i2 As Integer

        ' Same save and restore as for checkbooks, so the main window's current property is kept.
        i2 = frmMain.PropertyBindingSource.Position

        ' reset the comboboxes
        With ComboBox2
            .Items.Clear()

            For Each rvProperty As DataRowView In frmMain.PropertyBindingSource
                .Items.Add(rvProperty.Item("Property_Name"))
            Next

            .Text = frmMain.ddProperties.ComboBox.Text

        End With

        ' reset the position of the default property grid
        frmMain.PropertyBindingSource.Position = i2

        EnableUser()

        ' Cleared only at the very end, so every change made during Load happens while bInit is
        ' still True.
        bInit = False

    End Sub


    Private Sub UsersDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles UsersDataGridView.CellContentClick

    End Sub


    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
    End Sub


    Private Sub TreeView1_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick

        ' Each node is named after its tab page; the two group nodes show the cover page.
        Tabcontrol1.SelectedTab = If(Tabcontrol1.TabPages(e.Node.Name), pnlCover)
    End Sub

    Private Sub AutoUpdateCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AutoUpdateLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Upd_TenantCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Upd_AccountCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Upd_OwnerCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Upd_OwnerLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RuleNameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RuleNameTextBox.TextChanged
    End Sub

    Private Sub DaysTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FineTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FineTextBox.TextChanged

    End Sub

    ' An empty Fine box is a step with no fine (Null), which the box's Decimal binding can't parse:
    ' the failed binding kept the window from closing (Mono validates every box on closing).
    Private Sub FineTextBox_Parse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If e.Value.ToString = "" Then e.Value = DBNull.Value
    End Sub

    ' The days the box shows are written: Mono's box can keep its old Value after a one-key change
    ' (a rewrite of the same text leaves its changing-text flag set, which swallows the next change).
    Private Sub NumericUpDown2_Parse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If IsNumeric(NumericUpDown2.Text) Then e.Value = CDec(NumericUpDown2.Text)
    End Sub

    ' Add new: the new step is made Current (Mono's AddNew leaves Current on the row before).
    Private Sub BindingNavigatorAddNewItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem1.Click
        ViolationRulesBindingSource.Position = ViolationRulesBindingSource.IndexOf(ViolationRulesBindingSource.AddNew())
    End Sub

    Private Sub FineLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub STEP6Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ViolationMasterDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ViolationMasterDataGridView.CellContentClick

    End Sub

    Private Sub ViolationMasterBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViolationMasterBindingSource.CurrentChanged
        'Add logic to populate the events
        If Not IsNothing(Me.ViolationMasterBindingSource.Current) Then
            ' A new event row has no ID yet, so it gets a GUID before UpdateEvents uses it.
            If IsDBNull(Me.ViolationMasterBindingSource.Current("ID")) Then
                Me.ViolationMasterBindingSource.Current("ID") = System.Guid.NewGuid()
            End If
            UpdateEvents()
        End If
    End Sub

    Private Sub BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' This saves only the steps table. Users, events and defaults wait for the form to close.
        ValidateActive(Me)
        ' Mono's EndEdit doesn't pull the bound boxes into the step as .NET's does (the account the
        ' box shows), so they are written first.
        WriteBindings(ViolationRulesBindingSource)
        Me.ViolationRulesBindingSource.EndEdit()
        Me.ViolationRulesTableAdapter.Update(Me._2008dataDataSet.ViolationRules)

    End Sub

    Private Sub BindingNavigatorSaveItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorSaveItem1.Click

        ' This saves only the events table. Steps, users and defaults are not written here.
        ValidateActive(Me)
        Me.ViolationMasterBindingSource.EndEdit()
        Me.ViolationMasterTableAdapter.Update(Me._2008dataDataSet.ViolationMaster)

    End Sub


    Private Sub SplitContainer1_Panel2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer1.Paint

    End Sub

End Class
