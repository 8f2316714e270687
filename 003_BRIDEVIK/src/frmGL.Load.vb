' Runs the general ledger account form. On load it points every table adapter at the shared
' connection, fills the dataset, filters each binding source to the current group, builds the
' property list and adds two hidden date pickers to the transaction navigator. Selecting a tree
' node, clicking a tab or using the budget spread button recalculates the shown totals through
' SetGLFilters, UpdateEverything and TtlTab. Adding an account takes two steps: the navigator's
' add button resets and centers pnlNewAccount, then btnAdd writes the account through DAO once
' with Guid.Empty as the property and once per property, refills GLAccts and rebuilds the tree.
' The initing and isnew flags are raised around these bulk changes so the binding-source handler
' skips the events they cause.
Partial Public Class frmGL
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only indexes 1 to 4 are filled by GL_Load, as column positions 84, 259, 434 and 609 (a step
    ''' of 175); index 0 is left at zero.
    ''' </summary>
    Private AryCol(4) As Integer
    ''' <summary>
    ''' Filled by GL_Load at indexes 1 to 4 as row positions 35, 65, 95 and 125 (a step of 30);
    ''' index 0 is left at zero.
    ''' </summary>
    Private Aryrow(4) As Integer
    ''' <summary>
    ''' Set True when the add-account panel opens and back to False once btnAdd has written the
    ''' account.
    ''' </summary>
    Private bNew As Boolean = False
    ''' <summary>
    ''' Start-date picker. GL_Load inserts it hidden into BindingNavigator1 at index 2, and its
    ''' changes go to DateValue_Changed.
    ''' </summary>
    Private date1 As New ToolStripMonthCalendar
    Private date2 As New ToolStripMonthCalendar
    Private lblTo As New ToolStripLabel

    ''' <summary>
    ''' initing stays True for the whole load, so handlers that check it, such as
    ''' GLAcctsBindingSource_CurrentChanged, ignore the events that filling and filtering raise. It
    ''' is cleared only on the last line.
    ''' </summary>
    Private Sub GL_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        initing = True

        Label109.Text = "Select whether the new account will be a new category like 'Income' or 'Expense' or belongs under " & _
                        "another account like 'Lock Repairs' under 'Expense'."

        'set the newwindowstyle in case the toolbar has changed
        If m <> frmMain.ShowLabelsToolStripMenuItem.Checked Then
            ' m is shared state that remembers the last toolbar-label setting, so both navigators
            ' are rebuilt only when the main form's Show Labels option has changed since the last
            ' load.
            m = frmMain.ShowLabelsToolStripMenuItem.Checked
            UpdateToolbar(GLAcctsBindingNavigator, m)
            UpdateToolbar(BindingNavigator1, m)

        End If

        ' With labels shown the toolbars are taller, so the form gets 25 extra pixels (525 instead
        ' of 500).
        If m = True Then
            Me.Height = 525
        Else
            Me.Height = 500
        End If

        'center elements
        CenterPanel(Me, pnlHolder, 0.5)
        CenterPanel(Me, pnlChangeStart, 0.5)
        CenterPanel(Me, pnlNewAccount, 0.5)


        'set default allowable area
        Dim I, J As Integer
        ' Worked values: I = 3 gives 84 + 2 * 175 = 434.
        For I = 1 To 4
            AryCol(I) = 84 + ((I - 1) * 175)
        Next

        ' Worked values: J = 4 gives 35 + 3 * 30 = 125.
        For J = 1 To 4
            Aryrow(J) = 35 + ((J - 1) * 30)
        Next

        ' Constraints are turned off before any fill, so the tables can be loaded one at a time
        ' and GLAccts can be filled by two adapters without constraint errors stopping the load.
        Me._2008dataDataSet.EnforceConstraints = False
        ' Each adapter's connection string must be set before its Fill call below, or the fill
        ' would use the connection string built into the adapter.
        Me.TransTableAdapter.Connection.ConnectionString = DataConnection
        Me.PropertyTableAdapter.Connection.ConnectionString = DataConnection
        Me.CheckBookTableAdapter.Connection.ConnectionString = DataConnection
        Me.GLAcctsTableAdapter.Connection.ConnectionString = DataConnection

        Me.TreeTableAdapter.Connection.ConnectionString = DataConnection


        TransTableAdapter.Fill(Me._2008dataDataSet.Trans)
        Me.GLAcctsTableAdapter.Fill(Me._2008dataDataSet.GLAccts)
        Me.PropertyTableAdapter.Fill(Me._2008dataDataSet._Property)
        Me.CheckBookTableAdapter.Fill(Me._2008dataDataSet.CheckBook)
        Me.TransTableAdapter.Fill(Me._2008dataDataSet.Trans)

        ' TreeTableAdapter fills the same GLAccts table that GLAcctsTableAdapter filled just
        ' above, so both adapters load their rows into one table.
        Me.TreeTableAdapter.Fill(Me._2008dataDataSet.GLAccts)

        'we only grab property 00 default records from the default table. So restrict to just property_id of zeros


        DefaultsBindingsource.Filter = "Group_ID ='" & guGroupID.ToString & _
        "' and property_id = '" & System.Guid.Empty.ToString & _
        "' and defaultcash =true"

        PropertyBindingSource.Filter = "Group_ID ='" & guGroupID.ToString & "'"
        TransBindingSource.Filter = "Group_ID ='" & guGroupID.ToString & "'"

        ' The tree source shows only the group's rows whose Property_ID is Guid.Empty, the same
        ' restriction used for the defaults above.
        TreeBindingsource.Filter = "Group_ID ='" & guGroupID.ToString & _
        "' and property_id = '" & System.Guid.Empty.ToString & "'"


        ' This filter compares the CheckBook ID column, not a Group_ID column, with the current
        ' group ID.
        CheckBookBindingSource.Filter = "ID ='" & guGroupID.ToString & "'"

        ' The newest transactions are listed first.
        TransBindingSource.Sort = "Trans_Date desc"

        'set all the filter values

        SetGLFilters()


        cmbProperty.Items.Clear()

        ' The sort must be set before the loop below, because the loop enumerates the binding
        ' source in its current sort order.
        PropertyBindingSource.Sort = "Property_Name ASC"

        ' The first two items are fixed: a consolidated choice and a separator line. Property
        ' names therefore start at index 2 of cmbProperty.
        cmbProperty.Items.Add("Consolidated (All Properties)")
        cmbProperty.Items.Add("_________________________")

        For Each r As DataRowView In PropertyBindingSource
            cmbProperty.Items.Add(r.Item("Property_name").ToString)
        Next


        BindingNavigator1.Visible = True

        ArrangeFields()

        UsrAcct1.GroupID = guGroupID
        UsrAcct1.Type = usrAcct.uType.All

        UsrAcct2.GroupID = guGroupID
        UsrAcct2.Type = usrAcct.uType.All
        UsrAcct2.Enable = True

        ' New accounts can be entered only when the user has Edit_Accounting and the edition is
        ' not EXPRESS. Otherwise the whole panel is disabled.
        pnlNewAccount.Enabled = gUser.Edit_Accounting And gSerialrecord.Edition <> Edition.EXPRESS

        With date1
            .DateTimePicker.Format = DateTimePickerFormat.Short
            .AutoSize = False
            .Width = 90
            .Alignment = ToolStripItemAlignment.Left
            .ControlAlign = ContentAlignment.MiddleLeft
            .ToolTipText = "Select a Start Date"
            ' Both pickers report to the same DateValue_Changed handler, so that handler runs when
            ' either end of the range changes.
            AddHandler date1.ValueChanged, AddressOf DateValue_Changed
            .Visible = False
        End With

        With lblTo
            .Alignment = ToolStripItemAlignment.Left
            .Text = " to "
            .Visible = False
        End With

        With date2
            .Alignment = ToolStripItemAlignment.Left
            .DateTimePicker.Format = DateTimePickerFormat.Short
            .AutoSize = False
            .Width = 90
            .ControlAlign = ContentAlignment.MiddleLeft
            .ToolTipText = "Select an End Date"
            AddHandler date2.ValueChanged, AddressOf DateValue_Changed
            .Visible = False
        End With

        ' The insert order places start date, " to " and end date at positions 2, 3 and 4 of the
        ' navigator. All three stay hidden until other code shows them.
        BindingNavigator1.Items.Insert(2, date1)
        BindingNavigator1.Items.Insert(3, lblTo)
        BindingNavigator1.Items.Insert(4, date2)


        initing = False

    End Sub


    Private Sub Prev_Budg_FebTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Prev_Budg_FebLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Property_IDTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Property_IDLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, _
                      ByVal e As System.Windows.Forms.TreeViewEventArgs) _
                      Handles TreeView1.AfterSelect


        ' Filters are reset before the account is set and UpdateEverything runs, so the update
        ' works on the filtered data.
        SetGLFilters()

        ' For a child node, the parent node's Name becomes UsrAcct1's account. A root node has no
        ' parent, so UsrAcct1 keeps its previous account.
        If Not IsNothing(e.Node.Parent) Then UsrAcct1.Account = e.Node.Parent.Name
        UpdateEverything()
    End Sub

    Private Sub TreeView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreeView1.Click

    End Sub

    Private Sub TreeView1_NodeMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick


    End Sub

    Private Sub Fiscal_Start_BalanceLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub YTD_TotalTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentBalanceTextBox.TextChanged

    End Sub

    Private Sub MTD_TotalTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YTD_TotalTextBox.TextChanged
        ' Current balance = YTD total + fiscal start balance, shown as currency. For example, a
        ' YTD of 150 and a start balance of 1000 show $1,150.00. It is recalculated only when the
        ' YTD text changes, and text CDec cannot convert throws here.
        CurrentBalanceTextBox.Text = (CDec(YTD_TotalTextBox.Text) + CDec(Fiscal_Start_BalanceTextBox.Text)).ToString("c2")
    End Sub

    Private Sub MTD_TotalLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GLAcctsComboBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Actuals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Actuals.Click

    End Sub

    Private Sub Actuals_Layout(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles Actuals.Layout


    End Sub

    Private Sub Actuals_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Actuals.Resize

    End Sub

    Private Sub Hist_JanLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabControl1_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles TabControl1.Click

        ' sender is read late-bound. Each tab name maps to the name TtlTab expects, for example
        ' History to PreviousActuals and Projected to ProjBudget. Any other tab name does nothing.
        Select Case sender.selectedtab.name

            Case "Actuals"
                TtlTab("Actuals")

            Case "History"
                TtlTab("PreviousActuals")

            Case "Budget"
                TtlTab("Budget")

            Case "PrevBudget"
                TtlTab("PreviousBudget")

            Case "Projected"
                TtlTab("ProjBudget")

        End Select

    End Sub

    Private Sub TabControl1_Layout(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles TabControl1.Layout


    End Sub

    Private Sub TextBox1_BindingContextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Panel3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel3.Paint

    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GLAcctsBindingNavigator_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GLAcctsBindingNavigator.Validated

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub TextBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub GLAcctsBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GLAcctsBindingSource.CurrentChanged
        ' The guards skip the event while the form is hidden, while GL_Load is running, or while
        ' btnAdd is adding an account, and also when the sender is not a BindingSource or it has
        ' no current row.
        If Me.Visible = False Or initing Or isnew = True Then Exit Sub
        If sender.GetType().Name <> "BindingSource" Then Exit Sub
        If IsNothing(sender.Current) Then Exit Sub
    End Sub

    Private Sub GLAcctsBindingSource_CurrentItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GLAcctsBindingSource.CurrentItemChanged

    End Sub

    Private Sub GLAcctsBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GLAcctsBindingSource.PositionChanged

    End Sub


    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub TextBox19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub TextBox20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub TextBox21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub TextBox22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub TextBox24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub TextBox25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub TextBox26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox27_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblq4.Click

    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblq3.Click

    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblq2.Click

    End Sub

    Private Sub TextBox10_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MaskedTextBox1_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click


        ' The annual figure is divided by 12 and rounded to cents. For example, 1000 gives 83.33,
        ' so the twelve months total 999.96, not the full annual amount. Text CDec cannot convert
        ' throws before the prompt appears.
        Dim Annualto12 As Decimal = Math.Round(CDec(txtAnnual.Text.ToString) / 12, 2)
        Dim msg As String = "This will spread the Annual Total to 12 months evenly, resulting" & vbCrLf & _
        "in twelve months of $" & Annualto12.ToString() & vbCrLf & _
        vbCrLf & _
        "Do you want to spread this amount?"

        ' MsgBox returns vbYes or vbNo. Only vbYes overwrites the twelve Budg_ month boxes.
        Dim changer As Integer = MsgBox(msg, vbYesNo, "Budget")

        If changer = vbYes Then
            Budg_JanTextBox.Text = Annualto12.ToString("c2")
            Budg_FebTextBox.Text = Annualto12.ToString("c2")
            Budg_MarTextBox.Text = Annualto12.ToString("c2")
            Budg_AprTextBox.Text = Annualto12.ToString("c2")
            Budg_MayTextBox.Text = Annualto12.ToString("c2")
            Budg_JunTextBox.Text = Annualto12.ToString("c2")
            Budg_JulTextBox.Text = Annualto12.ToString("c2")
            Budg_AugTextBox.Text = Annualto12.ToString("c2")
            Budg_SepTextBox.Text = Annualto12.ToString("c2")
            Budg_OctTextBox.Text = Annualto12.ToString("c2")
            Budg_NovTextBox.Text = Annualto12.ToString("c2")
            Budg_DecTextBox.Text = Annualto12.ToString("c2")
        End If
        ' The budget total is recalculated whether or not the user agreed to the spread.
        TtlTab("Budget")

    End Sub

    Private Sub txtAnnual_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAnnual.TextChanged


    End Sub

    Private Sub History_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles History.Click

    End Sub

    Private Sub Label29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAt.Click

    End Sub

    Private Sub TextBox65_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Last_Budget_UpdateLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Last_Hist_UpdateDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Last_Hist_UpdateLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox102_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prevannual.TextChanged

    End Sub

    Private Sub Label107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TableLayoutPanel4_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub TransDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TransDataGridView.CellContentClick

    End Sub

    Private Sub TextBox14_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles q2.TextChanged

    End Sub

    Private Sub TextBox13_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox2_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox3_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox4_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox5_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox6_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox7_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub TextBox9_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox11_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox12_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox37_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox38_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox39_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox40_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox41_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox42_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox43_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox44_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox45_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox46_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox47_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox48_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox49_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox50_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox51_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox52_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox53_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox54_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox55_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox56_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox57_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox58_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox59_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox60_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabControl1_TabIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.TabIndexChanged

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

        ProgressBar1.Value = 0
        ' btnAdd stays disabled from the moment the panel opens. Nothing in this handler enables
        ' it again.
        btnAdd.Enabled = False
        bNew = True
        AccountTextBox.Text = ""
        DescriptionTextBox1.Text = ""
        With pnlNewAccount
            ' The panel is made a direct child of the form so it can be centered over the whole
            ' form, whatever container held it before.
            .Parent = Me
            ' The allowed account length comes from the main form's current checkbook row
            ' (Num_Digits), so that row must exist when the add button is clicked.
            AccountTextBox.MaxLength = frmMain.CheckBookBindingSource.Current("Num_Digits")

            ' Centered by integer conversion of the halved gap. For example, a 500-pixel form and
            ' a 200-pixel panel give Top = 150.
            .Top = (Me.Height - .Height) / 2
            .Left = (Me.Width - .Width) / 2
            .Visible = True
        End With


    End Sub

    Private Sub GL_LocationChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.LocationChanged

    End Sub

    Private Sub frmGL_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        ' Fields are arranged again on resize only once the form is visible, so resize events
        ' raised before it is shown do not run ArrangeFields.
        If Me.Visible = True Then ArrangeFields()

    End Sub

    Private Sub GL_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        ' Clears a wait cursor that may still be set from opening the form.
        If Cursor.Current = Cursors.WaitCursor Then Cursor.Current = Cursors.Default

        ' The property box starts on the main form's current property. When there is none, the
        ' text is set to "Consolidated".
        If Not frmMain.PropertyBindingSource.Current Is Nothing Then

            cmbProperty.Text = frmMain.PropertyBindingSource.Current("Property_Name")

        Else
            cmbProperty.Text = "Consolidated"
        End If

    End Sub


#Region "btnAdd Handler"

    Private Sub btnAdd_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Dim str As String
        Dim db As DAO.Database
        Dim dbs As DAO.DBEngine
        Dim rs As DAO.Recordset
        Dim rsParent As DAO.Recordset = Nothing
        Dim rsprop As DAO.Recordset
        Dim lngAcctID As Long
        Dim lntlevel As Integer
        Dim idGroup As System.Guid
        Dim idprop As System.Guid

        ProgressBar1.Value = 10

        dbs = New DAO.DBEngine
        ' The DAO engine needs the workgroup file set as SystemDB before OpenDatabase is called on
        ' it.
        dbs.SystemDB = "System.mdw"
        ' The current GLAccts filter is saved because the refill at the end runs under it, and it
        ' is assigned back before that refill.
        str = GLAcctsBindingSource.Filter

        db = dbs.OpenDatabase(gBRIDEVIKDatabase)
        ' This single GLAccts recordset is passed to every CreateGLAccount call below as the write
        ' target.
        rs = db.OpenRecordset("GLAccts")

        ' The group comes from the currently selected GLAccts row, so a row must be selected
        ' before btnAdd is clicked.
        idGroup = GLAcctsBindingSource.Current("Group_ID")

        ' All properties of the group, read straight from the database. Each one gets its own copy
        ' of the new account in the loop below.
        rsprop = db.OpenRecordset("Select * from Property where Group_ID ='" & idGroup.ToString & "'")


        Dim pLevel As Integer

        'are we creating a new account header? If so, we add the account to each property for the level 
        'of account above header
        If RadioButton1.Checked Then

            ' A new top-level category gets level 0 and parent 0.
            pLevel = 0
            lntlevel = 0
        Else
            'find parent account for level
            pLevel = UsrAcct2.Account
            rsParent = db.OpenRecordset("Select * from GlAccts where Group_ID ='" & idGroup.ToString & "' and Property_ID = '" & idprop.ToString & _
                                  "' And Account = '" & pLevel & "'")

            ' Exactly one matching row is required. The child's level is then the parent's Level +
            ' 1, for example 2 under a level-1 parent. Otherwise a message is shown, lntlevel
            ' stays 0 and the account is still created.
            If rsParent.RecordCount() = 1 Then
                lntlevel = rsParent.Fields("Level").Value + 1
            Else
                MsgBox("error finding parent")
            End If
            rsParent.Close()

        End If
        ' isnew is raised before any rows are written so GLAcctsBindingSource_CurrentChanged
        ' ignores the changes. It is lowered after the refill.
        isnew = True

        ' The account number is trimmed and uppercased. This first copy is written with Guid.Empty
        ' as its property, which is the kind of row the tree and defaults filters select.
        lngAcctID = CreateGLAccount(AccountTextBox.Text.Trim().ToUpper(), DescriptionTextBox1.Text.ToString(), _
                                    False, CKHeader.Checked, ckSub.Checked, ckTotal.Checked, cknet.Checked, _
                                    ckPot.Checked, ckOp.Checked, lntlevel, pLevel, idGroup, System.Guid.Empty, rs)

        ProgressBar1.Value = 20
        Dim x As Integer

        ' The remaining 80 percent of the bar is shared among the properties. VB rounds the
        ' division to an Integer, so 3 properties give x = 27. With no properties x stays 0.
        If PropertyBindingSource.Count > 0 Then
            x = 80 / PropertyBindingSource.Count
        End If

        ' Worked example with 3 properties: the bar goes 20, 47, 74, then 100, because 101 is
        ' capped. Each property adds one more CreateGLAccount call using the same account details,
        ' level and parent.
        While rsprop.EOF() = False

            ' The bar moves by x per property and is capped at 100. It starts from 20.
            ProgressBar1.Value = Min(100, ProgressBar1.Value + x)
            lngAcctID = 0
            ' The property Guid is parsed from the 36 characters that start at index 7 of the ID
            ' field's text. Text shorter than 43 characters, or text that is not a Guid, throws
            ' here.
            idprop = New Guid(rsprop.Fields("ID").Value.ToString.Substring(7, 36))
            lngAcctID = CreateGLAccount(AccountTextBox.Text.Trim().ToUpper(), DescriptionTextBox1.Text.ToString(), False, _
                                        CKHeader.Checked, ckSub.Checked, ckTotal.Checked, _
                                        cknet.Checked, ckPot.Checked, ckOp.Checked, lntlevel, pLevel, _
                                        idGroup, idprop, rs)

            rsprop.MoveNext()
        End While
        ' Each Close is wrapped in its own Try so one failure does not stop the others. rsParent,
        ' for example, was already closed above, or is Nothing when a top-level account was
        ' created.
        Try
            rsprop.Close()
        Catch ex As Exception

        End Try


        Try
            rs.Close()
        Catch ex As Exception

        End Try
        Try
            rsParent.Close()
        Catch ex As Exception

        End Try
        db.Close()
        rsprop = Nothing
        rsParent = Nothing
        rs = Nothing
        db = Nothing
        dbs = Nothing

        ' The saved filter is restored before the refill, so the grid shows the same account view
        ' with the new rows included.
        GLAcctsBindingSource.Filter = str
        Me.GLAcctsTableAdapter.Fill(Me._2008dataDataSet.GLAccts)

        bNew = False
        isnew = False


        ' The tree is rebuilt only after GLAccts has been refilled, so it contains the new
        ' account. The panel is then hidden.
        FillTree()
        pnlNewAccount.Visible = False

    End Sub

#End Region

    Private Sub TotalCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TotalCheckBox.CheckedChanged

    End Sub
End Class
