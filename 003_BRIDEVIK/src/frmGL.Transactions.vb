' Drives the general-ledger account form: it builds the account tree, filters the transaction grid
' for the chosen account and date range, and totals what the grid shows. FillTree loads accounts
' level by level from TreeBindingsource into TreeView1. UpdateTrans turns the current account, the
' group and the ToolStripComboBox2 choice into a row filter on TransBindingSource, then calls
' UpdateTotalDisplayed to recompute the totals from the grid's rows. The shared fields defaultProp
' and initing link these methods: defaultProp (exposed as PropertyID) narrows both the tree and
' the transactions to one property, and initing blocks FillTree from re-entering. The save handler
' pushes bound values into GLAccts before writing GLAccts and CheckBook through their table
' adapters.
Partial Public Class frmGL
    Inherits System.Windows.Forms.Form

#Region "Properties & variables"

                                                ' It should not be true whenever form is fully loaded

#End Region

#Region "Methods"

    ''' <summary>
    ''' Builds a DataView filter string from the current group, account and period and applies it to
    ''' TransBindingSource. Brought-forward rows (Source_cd 'BF') are excluded in every named
    ''' period. It exits without changing the filter if nothing is chosen in the period combo or if
    ''' either the property or the account has no current row.
    ''' </summary>
    Public Sub UpdateTrans()

        Dim strFilter As String
        Dim AccountText As String
        Dim selPropID As System.Guid
        Dim selProp As System.Guid
        Dim StartDate As Date
        Dim EndDate As Date
        Dim SelectionText As String

        If ToolStripComboBox2.Text = "" Then Exit Sub 'this should never be invoked before the selection is made

        'cannot proceed without account and property IDs
        If PropertyBindingSource.Current Is Nothing Or GLAcctsBindingSource.Current Is Nothing Then Exit Sub

        selPropID = PropertyBindingSource.Current("ID")
        AccountText = GLAcctsBindingSource.Current("Account")

        ' The group clause comes from the main form's current checkbook row, not from the property
        ' row. selPropID is used only by the optional Property_ID clause at the end.
        selProp = frmMain.CheckBookBindingSource.Current("ID")

        ' The year before gPostingDate's year; for example, a posting date in March 2024 gives
        ' 1/1/2023 through 12/31/2023 for "Previous Calendar Year".
        StartDate = "#1/1/" & DateAdd(DateInterval.Year, -1, gPostingDate).Year.ToString & "#"
        EndDate = "#12/31/" & DateAdd(DateInterval.Year, -1, gPostingDate).Year.ToString & "#"

        SelectionText = ToolStripComboBox2.Text

        'set the appropriate date range (depending on user's selection)
        Select Case SelectionText
            Case "All"
                strFilter = "Group_ID= '" & selProp.ToString & _
                           "' and Account = '" & AccountText.ToString & "' and Source_cd <> 'BF'"

            Case "Current Fiscal Year"
                ' Dates are written as #MM/dd/yyyy# with the invariant culture because DataView
                ' filter expressions read # date literals in that form, whatever the user's
                ' regional settings.
                strFilter = "Group_ID= '" & selProp.ToString & _
                                      "' And Account = '" & AccountText.ToString & _
                                      "' and (Trans_date >= #" & CurrentFYStart.Date.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and Trans_date <= #" & _
                                      CurrentFYEnd.Date.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#) and Source_cd <> 'BF'"
            Case "Previous Fiscal Year"
                strFilter = "Group_ID= '" & selProp.ToString & _
                                      "' and Account = '" & AccountText.ToString & _
                                      "' and (Trans_date >= #" & PreviousFYStart.Date.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and Trans_date <= #" & _
                                      PreviousFYEnd.Date.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#) and Source_cd <> 'BF'"
            Case "Previous Calendar Year"
                strFilter = "Group_ID= '" & selProp.ToString & _
                                      "' and Account = '" & AccountText.ToString & _
                                      "' and (Trans_date >= #" & StartDate.Date.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and Trans_date <= #" & _
                                      EndDate.Date.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#) and Source_cd <> 'BF'"
            Case "Current Month"
                strFilter = "Group_ID= '" & selProp.ToString & _
                                      "' and Account = '" & AccountText.ToString & _
                                      "' and (Trans_date >= #" & StartOfMonth(gPostingDate).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and Trans_date <= #" & _
                                      EndOfMonth(gPostingDate).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#) and Source_cd <> 'BF'"
            ' Both ends of the range are inclusive and come straight from the two date pickers, so
            ' a start later than the end yields an empty grid.
            Case "Custom Dates..."
                strFilter = "Group_ID= '" & selProp.ToString & _
                                      "' and Account = '" & AccountText.ToString & _
                                      "' and (Trans_date >= #" & date1.DateTimePicker.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and Trans_date <= #" & _
                                      date2.DateTimePicker.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#) and Source_cd <> 'BF'"
            Case Else

        End Select

        ' The property clause is added only when a specific property has been set through
        ' PropertyID; while defaultProp is Guid.Empty, the filter covers the whole group.
        If defaultProp <> Guid.Empty Then
            strFilter &= " and  Property_ID= '" & selPropID.ToString & "'"
        End If

        'apply trans filter
        TransBindingSource.Filter = strFilter

        ' The totals are recalculated from the grid's rows, so they always reflect the filter just
        ' applied.
        UpdateTotalDisplayed()


    End Sub

    Public Sub UpdateFilters()

        Dim SelID As System.Guid

        SelID = GLAcctsBindingSource.Current("Group_ID")

    End Sub
    ''' <summary>
    ''' Sums the Credit and Debit cells of every grid row, skipping DBNull cells. It then shows the
    ''' net (credits minus debits), the debit sum and the credit sum as currency.
    ''' </summary>
    Public Sub UpdateTotalDisplayed()
        Dim Acct As String
        Dim totalCred As Double = 0
        Dim totalDB As Double = 0
        Dim TotaldbdCred As Double = 0
        Dim i As Integer
        Dim lvl As Object

        ' totalCred keeps the net (credits minus debits), totalDB only the debits, and
        ' TotaldbdCred only the credits.
        For i = 0 To TransDataGridView.Rows.Count - 1
            If Not IsDBNull(TransDataGridView.Rows(i).Cells("Credit").Value) Then
                totalCred += TransDataGridView.Rows(i).Cells("Credit").Value
                TotaldbdCred += TransDataGridView.Rows(i).Cells("credit").Value
            End If
            If Not IsDBNull(TransDataGridView.Rows(i).Cells("Debit").Value) Then
                totalCred -= TransDataGridView.Rows(i).Cells("Debit").Value
                totalDB += TransDataGridView.Rows(i).Cells("Debit").Value
            End If

        Next

        'check for asset/liability/expense/income
        'set the sign according to the change in wealth
        lvl = 1
        ' The account is tested against the checkbook's ranges in order. Assets and expenses flip
        ' the sign (lvl -1); liabilities, equity, income and accounts in no range keep lvl 1. For
        ' example, an asset with 100 credited and 250 debited nets -150 and is shown as 150.
        Acct = GLAcctsBindingSource.Current("Account")
        ' Range bounds are inclusive, so an account equal to a Low or High value falls in that
        ' range.
        If Acct >= CheckBookBindingSource.Current("Assets_Low") And _
        Acct <= CheckBookBindingSource.Current("Assets_High") Then
            lvl = -1
        ElseIf Acct >= CheckBookBindingSource.Current("Liab_Low") And _
        Acct <= CheckBookBindingSource.Current("Liab_High") Then
        ElseIf Acct >= CheckBookBindingSource.Current("Equity_Low") And _
        Acct <= CheckBookBindingSource.Current("Equity_High") Then
        ElseIf Acct >= CheckBookBindingSource.Current("Income_Low") And _
        Acct <= CheckBookBindingSource.Current("Income_High") Then
        ElseIf Acct >= CheckBookBindingSource.Current("Expense_Low") And _
        Acct <= CheckBookBindingSource.Current("Expense_High") Then
            lvl = -1
        End If
        ' The "c2" format uses the current culture's currency symbol and two decimals.
        txtTotal.Text = CDec(totalCred * lvl).ToString("c2")
        txtDebits.Text = totalDB.ToString("c2")
        txtCredits.Text = TotaldbdCred.ToString("c2")
    End Sub
    ''' <summary>
    ''' Shows or enables controls according to the Enabled argument, the product edition and the
    ''' user's rights. The default-cash and header controls appear only for the "Consolidated"
    ''' selection outside the EXPRESS edition. UsrAcct1 is enabled exactly when Enabled is False.
    ''' </summary>
    Public Sub updateformat(ByVal Enabled As Boolean)
        'manage visibility of items depending on the access
        With Me
            .DefaultCashCheckBox.Visible = cmbProperty.Text = "Consolidated" And gSerialrecord.Edition <> Edition.EXPRESS
            .DefaultCashLabel.Visible = DefaultCashCheckBox.Visible
            .HeaderCheckBox1.Visible = DefaultCashCheckBox.Visible
            .HeaderLabel1.Visible = DefaultCashCheckBox.Visible
            .Button2.Visible = Enabled And gSerialrecord.Edition <> Edition.EXPRESS
            .Totals.Enabled = Enabled And gSerialrecord.Edition <> Edition.EXPRESS
            .UsrAcct1.Enable = Not Enabled And gSerialrecord.Edition <> Edition.EXPRESS
        End With


        ' This runs after the edition rules above, so a user without Edit_Accounting loses the
        ' left panel and every tab regardless of Enabled. Tabs are only ever disabled here, never
        ' re-enabled.
        SplitContainer1.Panel1.Enabled = gUser.Edit_Accounting
        If gUser.Edit_Accounting = False Then
            For Each tb As TabPage In TabControl1.TabPages
                tb.Enabled = False
            Next
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds TreeView1 one Level value at a time, starting at 0. Each node's key, Name and Tag
    ''' are its account number, so later levels can find their parent by ParentAccount. It returns
    ''' at once while initing is set, and it sets initing itself for the whole rebuild.
    ''' </summary>
    Public Sub FillTree()
        If initing Then Exit Sub
        Dim row As Data.DataRowView
        Dim i As Integer
        Dim Indent As String        'a string to give us the apperance of structure
        Dim AcctTitle As String     'Account number string
        Dim ParentAcct As String    'string to store account number in
        Dim ChildAcct As String     'string to store account number in
        Dim lvl As Integer          'current lvl we are adding

        TreeView1.SuspendLayout()
        initing = True
        TreeBindingsource.Sort = "Account ASC"
        TreeView1.Nodes.Clear()
        lvl = 0

        'restore the bindingsources to the original filters
        If PropertyBindingSource.Current Is Nothing Then
            ' Narrows CheckBookBindingSource to a single group, so its Current row supplies the
            ' group ID for the deeper levels and for ReturnDefault.
            CheckBookBindingSource.Filter = "ID ='" & frmMain.CheckBookBindingSource.Current("ID").ToString & "'"
        Else
            CheckBookBindingSource.Filter = "ID ='" & PropertyBindingSource.Current("Group_ID").ToString & "'"
        End If

        If PropertyBindingSource.Current Is Nothing Then
            TreeBindingsource.Filter = "GROUP_id = '" & frmMain.CheckBookBindingSource.Current("ID").ToString & _
                "' and Level = '" & lvl & "'"
        Else
            TreeBindingsource.Filter = "GROUP_id = '" & frmMain.CheckBookBindingSource.Current("ID").ToString & _
                "' and Property_ID ='" & PropertyBindingSource.Current("iD").ToString & _
                "' and Level = '" & lvl & "'"
        End If


        Dim defCash As String
        defCash = ""
        ' The loop ends at the first Level value with no matching rows, so if a level number is
        ' missing, any deeper levels are never loaded.
        Do While TreeBindingsource.Count > 0
            i = 0
            For Each row In TreeBindingsource
                Indent = Space(Max(row("Level") - 1, 0) * 10)
                'mark default cash
                defCash = ReturnDefault(row("Account"), CheckBookBindingSource, TreeBindingsource)
                ' An account is starred when ReturnDefault returns any text or the row's
                ' DefaultCash flag is set. Otherwise defCash is left empty and nothing is
                ' appended.
                If defCash > "" Or row("DefaultCash") Then defCash = "*"
                AcctTitle = row("Account").ToString & Space(5) & row("Description").ToString & defCash 'the account nr and the content
                ParentAcct = row("ParentAccount").ToString
                ChildAcct = row("Account").ToString

                'check if node at that level and with that name exists
                Dim q() As TreeNode
                ' Find with True searches every depth of the tree by key. An empty result has
                ' UBound -1.
                q = TreeView1.Nodes.Find(ChildAcct, True)

                ' When exactly one node already has this key, this row is skipped.
                If UBound(q) = 0 Then
                    i += 1
                    ' Moving the position alongside the enumeration keeps
                    ' TreeBindingsource.Current on the row being handled; MoveFirst resets it for
                    ' each new level.
                    TreeBindingsource.MoveNext()
                    Continue For
                End If

                'add the new account (level 0)
                If lvl = 0 Then
                    TreeView1.Nodes.Add(ChildAcct, AcctTitle)
                    TreeView1.Nodes(ChildAcct).Name = ChildAcct
                    TreeView1.Nodes(ChildAcct).Tag = row("Account").ToString
                Else
                    ' A row whose parent account is not yet in the tree is dropped without notice.
                    q = TreeView1.Nodes.Find(ParentAcct, True)
                    If UBound(q) > -1 Then 'found the parent account
                        q(0).Nodes.Add(ChildAcct, AcctTitle)
                        q(0).Nodes(ChildAcct).Name = ChildAcct
                        q(0).Nodes(ChildAcct).Tag = row("Account").ToString
                        q(0).Expand()
                    End If
                End If

                i += 1
                TreeBindingsource.MoveNext()
            Next
            lvl += 1
            ' Levels after the first use the filtered checkbook's ID and defaultProp, rather than
            ' the property row used for level 0.
            TreeBindingsource.Filter = "GROUP_id = '" & CheckBookBindingSource.Current("ID").ToString & _
                                 "' and Property_ID ='" & defaultProp.ToString & _
                                  "' and Level = '" & lvl & "'"
            TreeBindingsource.MoveFirst()
        Loop
        ' Leaves TreeBindingsource filtered only by property, so other users of it see every
        ' level.
        TreeBindingsource.Filter = "Property_ID ='" & defaultProp.ToString & "'"
        ' Selects the first child of the first root node, and only when that child exists.
        If TreeView1.Nodes.Count > 0 Then
            If TreeView1.Nodes(0).Nodes.Count > 0 Then
                TreeView1.SelectedNode = TreeView1.Nodes(0).Nodes(0)
                TreeView1.Nodes(0).EnsureVisible()
            End If
        End If
        initing = False
        TreeView1.ResumeLayout()
    End Sub
    ''' <summary>
    ''' Reads and writes defaultProp, which decides whether UpdateTrans adds its Property_ID clause
    ''' and which property FillTree uses for levels after the first.
    ''' </summary>
    Public Property PropertyID() As System.Guid
        Get
            Return defaultProp
        End Get
        Set(ByVal value As System.Guid)
            defaultProp = value
        End Set
    End Property
    ''' <summary>
    ''' Recomputes the four total tabs through TtlTab.
    ''' </summary>
    Private Sub UpdateTTLs()
        ' The Static flag lasts across calls, so a call made while the totals are still being
        ' computed returns immediately.
        Static n As Boolean

        'protect against reentrancy
        If n = True Then Exit Sub
        n = True
        Try
            ' Each tab has its own Try, so an error in one is passed to HandleError and the
            ' remaining tabs are still computed.
            TtlTab("Actuals")
        Catch ex As Exception
            Call HandleError(ex)
        End Try
        Try
            TtlTab("Budget")
        Catch ex As Exception
            Call HandleError(ex)
        End Try
        Try
            TtlTab("PreviousActuals")
        Catch ex As Exception
            Call HandleError(ex)
        End Try

        Try
            TtlTab("PreviousBudget")
        Catch ex As Exception
            Call HandleError(ex)
        End Try
        n = False
    End Sub

    ''' <summary>
    ''' Binds Tb's Text to the GLAccts column that GetMonthField returns for Field and month inMon.
    ''' A box that already has a Text binding is left as it is, so repeated calls do not add
    ''' duplicate bindings.
    ''' </summary>
    Private Sub SetField(ByVal inMon As Integer, ByVal Field As String, ByRef Tb As TextBox)
        Dim FieldValue As String = ""
        Dim FieldBinding As Binding
        If Not Tb.DataBindings("Text") Is Nothing Then Exit Sub

        FieldValue = GetMonthField(Field, inMon)
        ' The Parse and Format handlers convert between currency text and the stored decimal. A
        ' null column value is shown as 0.
        If FieldValue <> "" Then 'otherwise there is nothing to update
            FieldBinding = New Binding("Text", GLAcctsBindingSource, FieldValue)
            FieldBinding.NullValue = 0
            'format for currency display
            AddHandler FieldBinding.Parse, AddressOf CurrencyStringToDecimal
            AddHandler FieldBinding.Format, AddressOf DecimalToCurrencyString
            Tb.DataBindings.Add(FieldBinding)
        End If

    End Sub

#End Region

#Region "Events"
#Region "Form events"
    ''' <summary>
    ''' Saves the current account and checkbook edits in a fixed order: validate the active control,
    ''' write each binding into its field, end the edits, then update the database through the table
    ''' adapters.
    ''' </summary>
    Private Sub GLAcctsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GLAcctsBindingNavigatorSaveItem.Click
        ValidateActive(Me)
        ' Mono's EndEdit doesn't pull the bound boxes' values as .NET's does, so what code put in
        ' them (Spread, projected budget) would go unsaved: the account's bindings are written first,
        ' currency text ("$100.00", which Mono's parse refuses and .NET's takes) as its amount.
        Dim d As Decimal
        For Each b As Binding In CType(BindingContext(GLAcctsBindingSource), CurrencyManager).Bindings
            Try
                b.WriteValue()
            Catch ex As Exception
                ' If the box's text cannot be read as currency under the current culture either,
                ' the field keeps its old value and no error is shown.
                If Decimal.TryParse(b.Control.Text, Globalization.NumberStyles.Currency, Nothing, d) Then GLAcctsBindingSource.Current(b.BindingMemberInfo.BindingField) = d
            End Try
        Next
        ' EndEdit must run before Update so that the pending row edits are in the DataTable when
        ' the adapter writes it.
        Me.GLAcctsBindingSource.EndEdit()
        Me.GLAcctsTableAdapter.Update(Me._2008dataDataSet.GLAccts)
        Me.CheckBookBindingSource.EndEdit()
        Me.CheckBookTableAdapter.Update(Me._2008dataDataSet.CheckBook)
    End Sub
    Private Sub GL_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub
    Private Sub GL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click

    End Sub
    Private Sub frmGL_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub
    ''' <summary>
    ''' Hides the form and re-enables the main form's menus.
    ''' </summary>
    Private Sub GL_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Me.Hide()
        frmMain.EnableMenus()

    End Sub
#End Region

#Region "Selection changed etc"


    Private Sub GL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave


    End Sub
#End Region

#End Region

End Class
