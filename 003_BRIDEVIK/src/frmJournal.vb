''' <summary>
''' Lets a user create, edit and review journal entries for the checkbook that is current on
''' frmMain, stored in the ONjournal table through ONjournalBindingSource. Journal_Shown picks the
''' mode from SetNew: NewEntry prepares a blank entry with an optional opposite-side offset, while
''' SetEdit(True) loads the grid's current row into the edit controls. Text and selection events
''' keep the offset fields, the batch totals (TotalBatch) and the enabled buttons (EnableInterface)
''' in step with what is typed. WriteEntry either adds one or two new rows, optionally posting them
''' and, for non-recurring entries, moving the checkbook's next journal number on, or it writes the
''' edited row back. On closing, the form saves pending changes again, and bSetNew, bRecurring,
''' bEditmode and the name-to-ID table aryProperty filled on load are shared across all of these
''' steps.
''' </summary>
Public Class frmJournal
    ''' <summary>
    ''' True while an existing row is being edited (set by SetEdit); it decides whether type, amount
    ''' and row changes are copied into the edit controls.
    ''' </summary>
    Private bEditmode As Boolean
    ''' <summary>
    ''' Property lookup table filled in Journal_Load: row 0 holds the property name and row 1 its ID
    ''' as a string, and each column has the same index as the matching item in ComboBox2 and
    ''' ComboBox3.
    ''' </summary>
    Private aryProperty(2, 0) As String
    ''' <summary>
    ''' Chosen by the caller before the form is shown; Journal_Shown uses it to choose between
    ''' creating and editing.
    ''' </summary>
    Private bSetNew As Boolean = False
    ''' <summary>
    ''' Selects recurring entries; it drives the grid filter, hides entry numbers and dates, and
    ''' stops posted rows from being removed.
    ''' </summary>
    Private bRecurring As Boolean = False

    ''' <summary>
    ''' Each navigator item is shown only when the caller asks for it, the user has Edit_Accounting,
    ''' and no new entry is being created. Save &amp; New gets the opposite rule and appears only in
    ''' new-entry mode while the navigator is hidden.
    ''' </summary>
    Public Sub enabletoolbar(ByVal bVisible As Boolean)
        BindingNavigatorMoveFirstItem.Visible = bVisible And gUser.Edit_Accounting And Not bSetNew
        BindingNavigatorMovePreviousItem.Visible = bVisible And gUser.Edit_Accounting And Not bSetNew
        BindingNavigatorPositionItem.Visible = bVisible And gUser.Edit_Accounting And Not bSetNew
        BindingNavigatorCountItem.Visible = bVisible And gUser.Edit_Accounting And Not bSetNew
        BindingNavigatorMoveNextItem.Visible = bVisible And gUser.Edit_Accounting And Not bSetNew
        BindingNavigatorMoveLastItem.Visible = bVisible And gUser.Edit_Accounting And Not bSetNew
        BindingNavigatorSeparator2.Visible = bVisible And gUser.Edit_Accounting And Not bSetNew
        BindingNavigatorDeleteItem.Visible = bVisible And gUser.Edit_Accounting And Not bSetNew
        btnSaveAndNew.Visible = Not bVisible And bSetNew

    End Sub
    ''' <summary>
    ''' Must be set before the form is shown, because Journal_Shown reads it once to choose between
    ''' NewEntry and SetEdit.
    ''' </summary>
    Public Property SetNew() As Boolean

        Get
            Return bSetNew
        End Get
        Set(ByVal n As Boolean)
            bSetNew = n
        End Set
    End Property
    Public Property Recurring() As Boolean
        Get
            Return bRecurring

        End Get
        Set(ByVal n As Boolean)

            bRecurring = n

        End Set
    End Property
    
    ''' <summary>
    ''' Switches the form into browsing or editing existing entries. It hides the offset panel
    ''' (Panel1), shows the status panel (Panel2), narrows the grid to this checkbook's rows of the
    ''' chosen recurrence, and hides the controls used only for new entries.
    ''' </summary>
    Private Sub SetEdit(ByVal bEdit)
        bEditmode = bEdit
        Panel1.Visible = False
        Panel2.Visible = True


        If bRecurring Then
            Me.Text = "Edit or Delete Recurring Journal Entries"
        Else
            Me.Text = "Edit or Delete Journal Entries"

        End If


        If bEdit = True Then
            ONjournalBindingNavigatorSaveItem.Text = "Save"
        Else
            ' Outside edit mode a successful save also closes the form (see the save button
            ' handler), so the caption says so.
            ONjournalBindingNavigatorSaveItem.Text = "Save && Close"

        End If

        ' Matches only rows of the current checkbook whose Recur flag equals bRecurring and whose
        ' JE_Type is null. Boolean.ToString gives True or False, which the DataView filter syntax
        ' reads as literals.
        ONjournalBindingSource.Filter = "Group_ID = '" & frmMain.CheckBookBindingSource.Current("ID").ToString & "' and Recur = " & bRecurring.ToString & " and JE_Type is null"


        DescriptionTextBox1.Visible = bEdit
        CreditTextBox.Visible = Not bEdit
        DescriptionTextBox.Visible = Not bEdit
        GroupBox1.Visible = Not bEdit
        btnOffset.Visible = Not bEdit
        Entry_NbrTextBox.Visible = Not bEdit


            ' newly added controls
            BindingNavigatorAddNewItem.Enabled = False
            CreditTextBox1.Visible = False
            DebitTextBox.Visible = False
            ONjournalBindingNavigatorSaveItem.Visible = False
        btnSaveAndNew.Visible = False

        ' Recurring entries carry no date of their own, so both date pickers and their labels are
        ' hidden for them.
        OJ_DateDateTimePicker.Visible = Not bRecurring
        DateTimePicker1.Visible = Not bRecurring
        OJ_DateLabel.Visible = Not bRecurring
        Label8.Visible = Not bRecurring


        If bEdit = True Then


            'get the current transaction
            'load the values on the screen
            ' show the first panel to edit it
            ONjournalBindingSource.CancelEdit()


            ' With no row to edit, the inputs are disabled and the status panel is hidden, so
            ' nothing can be changed or saved.
            If ONjournalBindingSource.Current Is Nothing Then

                ComboBox1.Text = "Debit"
                CreditTextBox1.Visible = False
                DebitTextBox.Visible = True

                Panel2.Visible = False

                UsrAcct1.Enabled = False
                ComboBox1.Enabled = False

                DescriptionTextBox1.Enabled = False
                OJ_DateDateTimePicker.Enabled = False
                DebitTextBox.Enabled = False
                ComboBox2.Enabled = False

            Else

                ' Type 1 marks a credit and any other value a debit, matching what WriteEntry
                ' stores. Only the amount box for that side is made visible.
                If ONjournalBindingSource.Current("type") = 1 Then

                    ComboBox1.Text = "Credit"
                    CreditTextBox1.Visible = True
                    DebitTextBox.Visible = False
                Else
                    ComboBox1.Text = "Debit"

                    CreditTextBox1.Visible = False
                    DebitTextBox.Visible = True

                End If
                Me.ResumeLayout()

                UsrAcct1.Enabled = True
                UsrAcct1.Enable = True

                ONjournalBindingNavigatorSaveItem.Visible = True
                ONjournalBindingNavigatorSaveItem.Enabled = True

            End If
        End If
    End Sub
    ''' <summary>
    ''' Recomputes which buttons and fields are usable from what has been typed so far. The primary
    ''' panel counts as complete when its amount is above zero and its description is not empty, and
    ''' the offset panel is checked the same way on TextBox5 and TextBox4. It ends by refreshing the
    ''' totals.
    ''' </summary>
    Private Sub EnableInterface()

        Dim bFirstPanelCompleted As Boolean = False
        Dim bSecondPanelCompleted As Boolean = False

        ' The amount is converted only when the box has text, so an empty box leaves the panel
        ' incomplete instead of failing CDec.
        If CreditTextBox.Text > "" Then
            bFirstPanelCompleted = (CDec(CreditTextBox.Text) > 0) And (DescriptionTextBox.Text > "")
        End If

        If TextBox5.Text > "" Then
            bSecondPanelCompleted = (CDec(TextBox5.Text) > 0) And (TextBox4.Text > "")
        End If


        ONjournalBindingNavigatorSaveItem.Enabled = bFirstPanelCompleted Or (bFirstPanelCompleted And bSecondPanelCompleted And TextBox6.Visible And ONjournalBindingSource.Count > 0)

        btnSaveAndNew.Enabled = bFirstPanelCompleted Or (bFirstPanelCompleted And bSecondPanelCompleted And TextBox6.Visible)
        BindingNavigatorAddNewItem.Enabled = False
        BindingNavigatorDeleteItem.Enabled = False

        ' Cancel becomes available once an offset amount exists, or once a new entry has an offset
        ' description.
        btnCancel.Enabled = TextBox5.Text > "" Or ((TextBox4.Text > "") And bSetNew)
        ' An offset can be added once the primary entry is complete, and only while no offset is
        ' showing.
        btnOffset.Enabled = bFirstPanelCompleted And Not TextBox6.Visible


        lblstatus.Visible = Not bSetNew And Not bRecurring
        Entry_NbrTextBox1.Visible = Not bRecurring
        Entry_NbrTextBox.Visible = Not bRecurring

        TextBox7.Visible = Not bRecurring
        ' The later assignment near the end of this method gives ckPost its final visibility: only
        ' for new, non-recurring entries and users with Edit_Posting.
        ckPost.Visible = Not bRecurring And gUser.Edit_Posting

        UsrAcct1.Enable = bSetNew
        UsrAcct2.Enable = bSetNew


        Entry_NbrTextBox.Visible = Not bRecurring
        Entry_NbrLabel.Visible = Not bRecurring

        ' While a new entry is being typed, the grid and navigator are locked, so the current row
        ' cannot change under the entry.
        ONjournalDataGridView.Enabled = Not bSetNew
        enabletoolbar(Not bSetNew)

        ' newly added controls

        ckPost.Visible = bSetNew And Not bRecurring And gUser.Edit_Posting


        TotalBatch()
    End Sub
    ''' <summary>
    ''' Resets the form for a fresh entry: both panels hidden, amount and description cleared, date
    ''' set to gPostingDate, and for non-recurring entries the next journal number loaded from the
    ''' checkbook.
    ''' </summary>
    Private Sub NewEntry()
        Dim x As Boolean = True

        Panel1.Visible = False
        Panel2.Visible = False
        lblstatus.Visible = False


        If bRecurring Then
            Me.Text = "Create New Recurring Journal Entry"
            Entry_NbrLabel.Text = "Entry Nbr:" & "   " & "N/A"

            Entry_NbrTextBox.Visible = False
            Entry_NbrTextBox1.Visible = False

            Label16.Text = "Entry Nbr:" & "   " & "N/A"

        Else

            Dim nextnbr As Integer
            Me.Text = "Create New Journal Entry"

            ' When the checkbook has no stored next number, numbering starts at 1000. Setting
            ' Entry_NbrTextBox also fills the offset number through its TextChanged handler.
            If Not IsDBNull(frmMain.CheckBookBindingSource.Current("Next_Journal_Nbr")) Then
                nextnbr = frmMain.CheckBookBindingSource.Current("Next_Journal_Nbr")
            Else
                nextnbr = 1000
            End If
            Entry_NbrLabel.Text = "Entry Nbr:"
            Label16.Text = "Entry Nbr:"
            Entry_NbrTextBox.Text = nextnbr.ToString

            ckPost.Visible = x And gUser.Edit_Posting
        End If


        ONjournalBindingNavigatorSaveItem.Visible = True
        btnSaveAndNew.Visible = True
        CreditTextBox.Text = ""
        DescriptionTextBox.Text = ""

        ' With no property yet in the checkbook the box stays empty.
        If frmMain.PropertyBindingSource.Current IsNot Nothing Then ComboBox2.Text = frmMain.PropertyBindingSource.Current("Property_Name")
        OJ_DateDateTimePicker.Value = gPostingDate

        EnableInterface()
        TotalBatch()
    End Sub
    ''' <summary>
    ''' Saves the form and returns True only when no exception occurred. Any failure is shown in a
    ''' message box, leaves the result False, and so stops callers from closing the form or starting
    ''' a new entry. Answering No to the same-account warning also returns False.
    ''' </summary>
    Private Function WriteEntry() As Boolean
        Dim newrow As DataRowView
        Dim Property_ID As String
        Dim I As Integer
        Dim lCheckNbr As Integer
        Dim msg As String
        Dim lFormposition As Integer
        Dim ll As Integer
        Dim bTransSuccess As Boolean = False
        TotalBatch()

        Try

            Me.Cursor = Cursors.WaitCursor

            Me.SuspendLayout()

            If bSetNew Then


                msg = "Warning! Both entries have the same account number selected." & vbCrLf & vbCrLf & "If this is intentional, select 'Yes' to continue or 'No' to review the entries."

                ' The warning appears only when the offset's account picker is visible and both
                ' pickers hold the same account.
                If UsrAcct1.Account = UsrAcct2.Account And UsrAcct2.Visible = True Then

                    If MsgBox(msg, MsgBoxStyle.YesNo, "Account Number") = MsgBoxResult.No Then
                        ' we do not want to write to the db yet,
                        '  and need to exit the sub to give the user time to correct
                        Me.Cursor = Cursors.Default
                        Exit Function
                    End If
                End If

                ' The dates are read first: the pickers are bound to the rows, so once a new row is
                ' Current they show its empty date as today.
                Dim dEntryDate As Date = OJ_DateDateTimePicker.Value
                Dim dOffsetDate As Date = DateTimePicker1.Value

                ' The new row is made Current (Mono's AddNew leaves Current where it was). The
                ' RemoveCurrent calls and the EndEdit below depend on that.
                newrow = CType(ONjournalBindingSource.AddNew, DataRowView)
                ONjournalBindingSource.Position = ONjournalBindingSource.IndexOf(newrow)

                newrow("ID") = System.Guid.NewGuid()
                newrow("Group_ID") = frmMain.CheckBookBindingSource.Current("ID")

                ' Finds the ID for the chosen property name. If the name is not in the table,
                ' Property_ID stays Nothing, the Guid constructor below throws, and the save fails
                ' through the Catch.
                For I = 0 To UBound(aryProperty, 2)
                    If aryProperty(0, I) = ComboBox2.Text Then
                        Property_ID = aryProperty(1, I)
                        Exit For
                    End If
                Next
                ' The chosen side gets the amount and the other side is set to null. Example:
                ' Credit with 250.00 stores Credit 250.00, a null debit, and Type 1.
                If ComboBox1.Text = "Credit" Then
                    newrow("Credit") = CType(CreditTextBox.Text, Decimal)
                    newrow("debit") = DBNull.Value
                    newrow("Type") = 1
                Else
                    newrow("debit") = CType(CreditTextBox.Text, Decimal)
                    newrow("Credit") = DBNull.Value
                    newrow("Type") = 0
                End If
                newrow("Property_ID") = New System.Guid(Property_ID)

                If Not bRecurring Then
                    ' Val reads the leading number of the box. The checkbook's next number is
                    ' moved to one past it in memory here and saved to the database further down.
                    lCheckNbr = Val(Entry_NbrTextBox.Text)
                    newrow("Entry_Nbr") = lCheckNbr
                    newrow("Recur") = False
                    frmMain.CheckBookBindingSource.Current("Next_Journal_Nbr") = lCheckNbr + 1
                Else
                    newrow("Recur") = True
                End If


                newrow("je_tYPE") = DBNull.Value
                newrow("Account") = UsrAcct1.Account
                newrow("Description") = DescriptionTextBox.Text
                newrow("Oj_date") = dEntryDate


                If ckPost.Checked And gUser.Edit_Posting Then

                    ' A row that posts successfully and is not recurring is dropped from the
                    ' binding source, so it is not also saved as a pending journal row. Removing
                    ' it depends on the new row being Current.
                    If PostJournal(newrow, dEntryDate, _2008dataDataSet) And Not bRecurring Then

                        ONjournalBindingSource.RemoveCurrent()

                    End If

                End If


                ' The offset row is added only when its panel is showing. Its amount is always the
                ' primary amount from CreditTextBox, and its side comes from TextBox6, which
                ' ComboBox1's handler keeps opposite to the primary side.
                If TextBox6.Visible Then
                    newrow = CType(ONjournalBindingSource.AddNew, DataRowView)
                    ONjournalBindingSource.Position = ONjournalBindingSource.IndexOf(newrow)

                    newrow("ID") = System.Guid.NewGuid()
                    newrow("Group_ID") = frmMain.CheckBookBindingSource.Current("ID")

                    For I = 0 To UBound(aryProperty, 2)
                        If aryProperty(0, I) = ComboBox3.Text Then
                            Property_ID = aryProperty(1, I)
                            Exit For
                        End If
                    Next
                    If TextBox6.Text = "Credit" Then
                        newrow("Credit") = CType(CreditTextBox.Text, Decimal)
                        newrow("Type") = 1
                    Else
                        newrow("debit") = CType(CreditTextBox.Text, Decimal)
                        newrow("Type") = 0
                    End If
                    newrow("Property_ID") = New System.Guid(Property_ID)

                    If Not bRecurring Then
                        ' The offset takes its own number from TextBox7, which is one past the
                        ' primary number, and lCheckNbr now holds that value.
                        lCheckNbr = Val(TextBox7.Text)
                        newrow("Entry_Nbr") = lCheckNbr
                        newrow("Recur") = False
                    Else
                        newrow("Recur") = True
                    End If

                    newrow("Account") = UsrAcct2.Account
                    newrow("Description") = TextBox4.Text
                    newrow("Oj_date") = dOffsetDate


                    If ckPost.Checked And gUser.Edit_Posting Then

                        If PostJournal(newrow, dEntryDate, _2008dataDataSet) And Not bRecurring Then
                            ONjournalBindingSource.RemoveCurrent()
                        End If

                    End If

                End If

                ' Pending edits are committed and written to the database, then the table is
                ' reloaded so the grid reflects what was stored.
                ValidateActive(Me)
                ONjournalBindingSource.EndEdit()

                ONjournalTableAdapter.Update(_2008dataDataSet.ONjournal)
                ONjournalBindingSource.RaiseListChangedEvents = True
                ONjournalTableAdapter.Fill(_2008dataDataSet.ONjournal)


                ' The next journal number is saved to CheckBook here, posted or not: the posting's
                ' own write-back finds the number already moved on above, and leaves it.
                If Not bRecurring Then
                    frmMain.CheckBookBindingSource.RaiseListChangedEvents = False
                    ' Example: primary 1000 alone stores 1001. With an offset numbered 1001,
                    ' lCheckNbr is 1001 and 1002 is stored.
                    frmMain.CheckBookBindingSource.Current("Next_Journal_Nbr") = lCheckNbr + 1

                    frmMain.CheckBookBindingSource.EndEdit()
                    ' The checkbook row is saved and reloaded, with list-change events held off
                    ' until the reload is done, and frmMain then rebinds its checkbook views.
                    frmMain.CheckBookTableAdapter.Update(frmMain._2008dataDataSet.CheckBook)
                    frmMain.CheckBookTableAdapter.Fill(frmMain._2008dataDataSet.CheckBook)
                    frmMain.CheckBookBindingSource.RaiseListChangedEvents = True
                    frmMain.RebindCheckbooks()

                End If

            Else

                ' they have selected to either save and new or save and close
                ONjournalBindingSource.RaiseListChangedEvents = False
                ' Edit path: the current row is rewritten from the edit controls. Each side's
                ' amount comes from its own box, CreditTextBox1 for credits and DebitTextBox for
                ' debits.
                If ComboBox1.Text = "Credit" Then
                    ONjournalBindingSource.Current("Credit") = CType(CreditTextBox1.Text, Decimal)
                    ONjournalBindingSource.Current("Debit") = DBNull.Value
                    ONjournalBindingSource.Current("Type") = 1
                Else
                    ONjournalBindingSource.Current("debit") = CType(DebitTextBox.Text, Decimal)
                    ONjournalBindingSource.Current("Credit") = DBNull.Value
                    ONjournalBindingSource.Current("Type") = 0

                End If

                ONjournalBindingSource.Current("Oj_date") = OJ_DateDateTimePicker.Value

                ' A blank description is replaced by the side's name, so the row always has one.
                If DescriptionTextBox1.Text.Trim.Length > 0 Then
                    ONjournalBindingSource.Current("Description") = DescriptionTextBox1.Text

                Else
                    ONjournalBindingSource.Current("Description") = ComboBox1.Text

                End If
                For I = 0 To UBound(aryProperty, 2)
                    If aryProperty(0, I) = ComboBox2.Text Then
                        Property_ID = aryProperty(1, I)
                        Exit For
                    End If
                Next

                ONjournalBindingSource.Current("Property_ID") = New System.Guid(Property_ID)
                ONjournalBindingSource.Current("Account") = UsrAcct1.Account

                lFormposition = ONjournalBindingSource.Position

                ONjournalBindingSource.EndEdit()

                ' Saving and refilling the table may change the current row, so the entry number
                ' shown is read again from whatever row is current afterwards.
                ONjournalTableAdapter.Update(Me._2008dataDataSet.ONjournal)
                ONjournalTableAdapter.Fill(Me._2008dataDataSet.ONjournal)

                ONjournalBindingSource.RaiseListChangedEvents = True

                ' After an edit, Save stays usable only while rows remain and the user has
                ' Edit_Accounting.
                ONjournalBindingNavigatorSaveItem.Enabled = ((ONjournalBindingSource.Count > 0) And gUser.Edit_Accounting)

                ONjournalDataGridView.Refresh()

                Entry_NbrTextBox.Text = ONjournalBindingSource.Current("Entry_nbr").ToString

            End If

            bTransSuccess = True


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save Journal Entry")
        End Try


        Me.Cursor = Cursors.Default
        Me.ResumeLayout()

        Return bTransSuccess
    End Function
    ''' <summary>
    ''' Shows the batch's credits as a negative sum, debits as a positive sum, and their total. It
    ''' includes amounts typed on screen but not yet saved, and raises the out-of-balance notice
    ''' when the total is not zero. Example: a saved debit of 100 and a typed credit of 100 give
    ''' -100, 100 and a total of 0, so the notice stays hidden.
    ''' </summary>
    Private Sub TotalBatch()
        Dim creditTotal, debitTotal, Total As Decimal

        creditTotal = 0
        debitTotal = 0

        ' Only the rows passing the current grid filter are summed. Rows with a null Type are
        ' skipped.
        For Each ONjournalrow As DataRowView In ONjournalBindingSource
            If Not IsDBNull(ONjournalrow("Type")) Then

                If Not IsDBNull(ONjournalrow("credit")) Then


                    creditTotal = creditTotal - (ONjournalrow("credit"))
                End If
                If Not IsDBNull(ONjournalrow("Debit")) Then


                    debitTotal = debitTotal + (ONjournalrow("Debit"))
                End If
            End If
        Next

        ' An offset amount showing on screen counts toward the side TextBox6 names.
        If TextBox6.Visible Then

            If TextBox6.Text = "Credit" Then
                'currently showing a debit, but there is an amt to credit
                If CreditTextBox.Text > "" Then
                    creditTotal = creditTotal - CDec(TextBox5.Text)
                End If

            Else
                If TextBox5.Text > "" Then
                    debitTotal = debitTotal + CDec(TextBox5.Text)

                End If

            End If
        End If

        If CreditTextBox.Text > "" Then
            'we are adding a credit/debit that has been validated, but not necessarily committed to the db yet.
            'that means that is the current/screen only version, which is not reflected in our tables just yet.
            If ComboBox1.Text = "Credit" Then
                creditTotal = creditTotal - CDec(CreditTextBox.Text)
            Else
                debitTotal = debitTotal + CDec(CreditTextBox.Text)
            End If

        End If


        Total = debitTotal + creditTotal

        txtCredit.Text = creditTotal.ToString("c2")
        txtDebits.Text = debitTotal.ToString("c2")
        txtBalance.Text = Total.ToString("c2")

        ' lblInfo holds the out-of-balance explanation set in Journal_Load.
        lblInfo.Visible = Total <> 0

    End Sub
    ''' <summary>
    ''' Totals are refreshed whenever the form regains focus, since other forms may have changed the
    ''' data.
    ''' </summary>
    Private Sub frmJournal_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.ResumeLayout()
        TotalBatch()
    End Sub


    Private Sub Journal_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

    End Sub


    Private Sub Journal_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Try
            ' The form is hidden first so the save does not run behind a visible form. Any save
            ' error is shown, and EnableMenus always runs. Mono validates every child on close
            ' and cancels when a bound box is empty: the form closes all the same, as it does on .NET.
            e.Cancel = False
            Me.Hide()

            ValidateActive(Me)
            ONjournalBindingSource.EndEdit()
            ONjournalTableAdapter.Update(Me._2008dataDataSet.ONjournal)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save Journal Entry")

        End Try

        frmMain.EnableMenus()

    End Sub

    Private Sub frmJournal_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave


    End Sub

    ''' <summary>
    ''' Prepares the form once: toolbar style, panel layout, data connection and fill,
    ''' permission-based visibility, property lists and account pickers.
    ''' </summary>
    Private Sub Journal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'Checks whether the Show Labels option on the View menu is checked from the parent form, and changes the button style if necessary
        Static WithLabels As Boolean
        Dim Foo

        If WithLabels <> frmMain.ShowLabelsToolStripMenuItem.Checked Then 'If false, then the button style needs to update
            WithLabels = frmMain.ShowLabelsToolStripMenuItem.Checked
            Foo = ONjournalBindingNavigator
            UpdateToolbar(Foo, WithLabels)
            ONjournalBindingNavigator = Foo
            If WithLabels Then Me.Height = 525 Else Me.Height = 500 'Change the height of the form to match the toolbar being added.
        End If

        'reparent the status panel
        'change the position and size
        Panel2.Parent = SplitContainer2.Panel1
        ' Panel2 is moved into the top-right corner of the split container's first panel.
        Panel2.Left = SplitContainer2.Panel1.Width - Panel2.Width
        Panel2.Top = 0

        Windows.Forms.Cursor.Current = Cursors.Default
        ' CreditTextBox1 is laid over DebitTextBox, so the two swap in place as the side changes.
        CreditTextBox1.Size = DebitTextBox.Size
        CreditTextBox1.Location = DebitTextBox.Location

        ckPost.Visible = False

        ' The connection string must be set before the first Fill.
        ONjournalTableAdapter.Connection.ConnectionString = DataConnection

        ONjournalBindingSource.Filter = "Group_ID = '" & frmMain.CheckBookBindingSource.Current("ID").ToString & "'"


        ONjournalTableAdapter.Fill(Me._2008dataDataSet.ONjournal)


        CreditTextBox.Left = ComboBox1.Left
        DebitTextBox.Location = CreditTextBox.Location

        lblInfo.Text = "This batch is out of balance." & vbNewLine & vbNewLine & _
       "That does not mean your General Ledger will necessarily be thrown out of balance. If you are doing a single-sided entry to offset an error, this is to be expected. Otherwise, review your entries before posting."
        ComboBox1.SelectedIndex = 0
        btnSaveAndNew.Visible = gUser.Edit_Accounting
        ONjournalBindingNavigatorSaveItem.Visible = gUser.Edit_Accounting
        BindingNavigatorSeparator1.Visible = gUser.Edit_Accounting
        ' Users without Edit_Accounting get a read-only form: the save buttons are hidden and the
        ' entry area is disabled.
        SplitContainer2.Panel1.Enabled = gUser.Edit_Accounting

        ComboBox2.Items.Clear()
        ComboBox3.Items.Clear()
        ' The upper bound is Count - 1, so each property gets one column. With no properties, that
        ' dimension is empty and every lookup finds nothing.
        ReDim aryProperty(2, frmMain.PropertyBindingSource.Count - 1)

        Dim cnt As Integer = 0
        ' Both combo boxes and the table are filled in the same order, so one index means the same
        ' property in all three; ComboBox2's handler depends on this.
        For Each ROW As DataRowView In frmMain.PropertyBindingSource
            ComboBox2.Items.Add(ROW("Property_Name"))
            ComboBox3.Items.Add(ROW("Property_Name"))
            aryProperty(0, cnt) = ROW("Property_Name")
            aryProperty(1, cnt) = ROW("ID").ToString
            cnt += 1
        Next
        UsrAcct1.GroupID = frmMain.CheckBookBindingSource.Current("ID")
        UsrAcct1.Type = usrAcct.uType.AllButTotals

        UsrAcct2.GroupID = frmMain.CheckBookBindingSource.Current("ID")

        UsrAcct2.Type = usrAcct.uType.AllButTotals
        ' Posting is preselected only when the default Autopost setting is on and the user has
        ' Edit_Posting.
        ckPost.Checked = frmMain.dbDefaultBindingSource.Current("Autopost") And gUser.Edit_Posting

        ONjournalDataGridView.ClearSelection()
    End Sub


    ''' <summary>
    ''' In new-entry mode a successful save closes the form; in edit mode the form stays open for
    ''' more edits.
    ''' </summary>
    Private Sub ONjournalBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ONjournalBindingNavigatorSaveItem.Click
        Me.SuspendLayout()

        If WriteEntry() Then
            If bSetNew Then
                Close()
            End If
        End If
        Me.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Opens the offset panel, with the offset date starting at the entry date.
    ''' </summary>
    Private Sub btnOffset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOffset.Click
        DateTimePicker1.Value = OJ_DateDateTimePicker.Value

        Panel1.Visible = True
        TotalBatch()
        btnOffset.Enabled = False
    End Sub

    Private Sub ONjournalBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ONjournalBindingNavigator.RefreshItems

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

        SetEdit(False)
        NewEntry()

    End Sub

    ''' <summary>
    ''' The offset side is always set opposite to the primary side. In edit mode the amount also
    ''' moves to the box for the new side, formatted as currency; when both boxes have text, the
    ''' debit box's value wins.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim amount As Decimal

        If ComboBox1.Text = "Credit" Then
            TextBox6.Text = "Debit"

        Else
            TextBox6.Text = "Credit"

        End If

        If bEditmode Then

            If Not IsDBNull(CreditTextBox1.Text) And CreditTextBox1.Text > "" Then
                amount = CreditTextBox1.Text
            End If
            If Not IsDBNull(DebitTextBox.Text) And DebitTextBox.Text > "" Then
                amount = DebitTextBox.Text
            End If
            CreditTextBox1.Visible = (ComboBox1.Text = "Credit")
            DebitTextBox.Visible = Not CreditTextBox1.Visible
            If ComboBox1.Text = "Credit" Then
                DebitTextBox.Text = Nothing
                CreditTextBox1.Text = amount.ToString("c2")

            Else
                CreditTextBox1.Text = Nothing
                DebitTextBox.Text = amount.ToString("c2")

            End If
            ONjournalBindingNavigatorSaveItem.Enabled = True

        End If
        TotalBatch()

    End Sub

    ''' <summary>
    ''' The offset description follows the primary description as it is typed.
    ''' </summary>
    Private Sub DescriptionTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescriptionTextBox.TextChanged
        TextBox4.Text = DescriptionTextBox.Text
        EnableInterface()
    End Sub

    ''' <summary>
    ''' The offset property follows the primary property, using the shared ordering of the two
    ''' lists.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ComboBox3.SelectedIndex = ComboBox2.SelectedIndex
    End Sub

    Private Sub Entry_NbrTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Entry_NbrTextBox.TextChanged
        ' Example: entry number 1000 makes the offset 1001. Val reads an empty box (an entry with
        ' no number) as 0, as the save does.
        TextBox7.Text = Val(Entry_NbrTextBox.Text) + 1

    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
    End Sub

    ''' <summary>
    ''' Skipped while the offset amount is hidden. Non-numeric text becomes 0, and the value is
    ''' shown as currency.
    ''' </summary>
    Private Sub TextBox5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox5.Validating
        If Not TextBox5.Visible Then
            Exit Sub

        End If

        EnableInterface()
        TextBox5.Text = CDec(IIf(IsNumeric(TextBox5.Text), TextBox5.Text, 0)).ToString("c2")
        TotalBatch()

    End Sub

    Private Sub CreditTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CreditTextBox.Validating

        ' The amount, typed or already formatted (Val would read "$12.50" as 0 when the box is left
        ' a second time), is shown as currency in the current culture: 12.5 gives 12.50 plus the
        ' currency symbol. The result is copied to TextBox5, so the offset amount always matches
        ' the primary one.
        CreditTextBox.Text = CDec(IIf(IsNumeric(CreditTextBox.Text), CreditTextBox.Text, 0)).ToString("c2")
        TextBox5.Text = CreditTextBox.Text
        TotalBatch()
        EnableInterface()


    End Sub

    ''' <summary>
    ''' Works only when not editing an existing row. After a successful save, the offset panel is
    ''' hidden and a blank entry is prepared.
    ''' </summary>
    Private Sub btnSaveAndNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndNew.Click
        If Not bEditmode Then
            Me.SuspendLayout()
            If WriteEntry() Then
                Panel1.Visible = False
                NewEntry()
            End If
            Me.ResumeLayout()
        End If

    End Sub


    Private Sub TextBox4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Clicking any grid cell switches the form into edit mode for the row that is now current.
    ''' </summary>
    Private Sub ONjournalDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ONjournalDataGridView.CellClick
        SetEdit(True)
    End Sub

    ''' <summary>
    ''' Runs on every row change. In edit mode it copies the row's side, property and account into
    ''' the controls; the property name is found by matching the row's ID string against aryProperty
    ''' row 1, and an unknown ID clears ComboBox2.
    ''' </summary>
    Private Sub ONjournalBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ONjournalBindingSource.CurrentChanged
        Dim cnt As Integer
        Dim ccode As String

        If IsDBNull(ONjournalBindingSource.Current) Then
            Exit Sub
        End If

        If Not ONjournalBindingSource.Current Is Nothing Then

        Else
            Exit Sub

        End If

        If bEditmode Then

            ' Type 1 is a credit, as written by WriteEntry.
            If ONjournalBindingSource.Current("Type") = 1 Then

                ComboBox1.Text = "Credit"
                txtDebits.Visible = False
                txtCredit.Visible = True
            Else
                ComboBox1.Text = "Debit"
                txtDebits.Visible = True
                txtCredit.Visible = False
            End If

            ccode = ""
            If Not IsDBNull(ONjournalBindingSource.Current("Property_Id")) Then

                For cnt = 0 To UBound(aryProperty, 2)
                    If aryProperty(1, cnt) = ONjournalBindingSource.Current("Property_Id").ToString Then
                        ccode = aryProperty(0, cnt)
                        Exit For
                    End If
                Next
                ComboBox2.Text = ccode

            End If

            If Not IsDBNull(ONjournalBindingSource.Current("Account")) Then
                UsrAcct1.Account = ONjournalBindingSource.Current("Account")
            End If


        End If


        ' Button states and totals are refreshed even when not in edit mode.
        EnableInterface()


    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        frmMain.DisplayReports("Accounting", "", "", False, -1, -1, -1, False)
    End Sub

    Private Sub frmJournal_QueryAccessibilityHelp(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryAccessibilityHelpEventArgs) Handles Me.QueryAccessibilityHelp

    End Sub

    Private Sub Journal_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If SetNew Then
            SetEdit(False)
            NewEntry()

        Else
            SetEdit(True)
        End If

    End Sub

    ''' <summary>
    ''' Commits any pending edit on the current row, then discards the typed entry by preparing a
    ''' new one.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        ONjournalBindingSource.EndEdit()

        NewEntry()
    End Sub

    ''' <summary>
    ''' In edit mode, any change to either amount box makes the row saveable again.
    ''' </summary>
    Private Sub CreditTextBox1_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles CreditTextBox1.Validated
        If bEditmode Then ONjournalBindingNavigatorSaveItem.Enabled = True
    End Sub

    Private Sub DescriptionTextBox_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles DescriptionTextBox.Validated
        EnableInterface()

    End Sub

    Private Sub ONjournalDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ONjournalDataGridView.CellContentClick

    End Sub

    Private Sub CreditTextBox1_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CreditTextBox1.TextChanged


        If bEditmode Then ONjournalBindingNavigatorSaveItem.Enabled = True


    End Sub

    Private Sub DebitTextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DebitTextBox.TextChanged

        If bEditmode Then ONjournalBindingNavigatorSaveItem.Enabled = True

    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        EnableInterface()

    End Sub
  
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

   Private Sub ckPost_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckPost.CheckedChanged

    End Sub

    Private Sub UsrAcct1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsrAcct1.Load

    End Sub

    Private Sub UsrAcct2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsrAcct2.Load

    End Sub

    Private Sub btnPrintJEs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintJEs.Click

        ' Opens the journal listing report through frmMain, with the arguments passed as they
        ' stand.
        frmMain.DisplayReports("Accounting", "ListJournals", "", False, 1, 4, 0, True)

    End Sub

    Private Sub SplitContainer2_Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer2.Panel1.Paint

    End Sub

    Private Sub DebitTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles DebitTextBox.Validated

    End Sub
End Class
