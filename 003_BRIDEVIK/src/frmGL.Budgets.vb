' Partial form code for the account budget and balance screen. It deletes accounts after checking
' for child accounts, switches between one property and a consolidated view, and recalculates
' annual values for the selected account. It also spreads an annual projected budget evenly over
' twelve months, sets a starting balance through a journal entry, searches the account tree, and
' checks new account numbers as they are entered. The handlers share the GLAccts, Property and
' CheckBook binding sources, the defaultProp and bNew fields, and the fiscal-year dates. Most
' handlers end by calling UpdateEverything, FillTree, TtlTab or UpdateTrans so the totals and the
' tree match the rows just changed.
Partial Public Class frmGL
    Inherits System.Windows.Forms.Form

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Dim acct As Integer
        Dim fltr As String
        Dim descr As String
        Dim groupid As System.Guid
        Dim msg As String
        Dim Pos As Integer
        ' With no current account row there is nothing to delete. The three fields below are read
        ' through the row's default indexer, and Group_ID is converted to a Guid on assignment.
        If Me.GLAcctsBindingSource.Current Is Nothing Then Return
        groupid = Me.GLAcctsBindingSource.Current("Group_ID")
        acct = Me.GLAcctsBindingSource.Current("Account")
        descr = Me.GLAcctsBindingSource.Current("Description")

        ' The bound list holds only this account's rows, so the checkbook's GLAccts rows are
        ' searched for one whose ParentAccount is this account. The delete is refused when any is.
        Pos = Me._2008dataDataSet.GLAccts.Select("Group_ID = '" & groupid.ToString & "' and ParentAccount = '" & acct.ToString & "'").Length
        ' Pos holds a count of matching rows, not a position. For example, two child rows give 2,
        ' and the method returns before the confirmation prompt is shown.
        If Pos > 0 Then
            msg = "This account, '" & acct.ToString & "-" & descr & "', has child accounts totaled under it." & vbCrLf & "Please delete those accounts and try again."
            MsgBox(msg, , "Delete Account")
            Return
        End If
        msg = "This will delete the account '" & acct.ToString & "-" & descr & "' in all properties in this checkbook." & vbCrLf
        msg = msg & "If any property has a balance in this account, you will be warned again."
        ' The filter is cut just before its "and account" clause, so the list can return to its
        ' wider scope afterwards. InStr is 1-based, so subtracting one gives the length of the
        ' text before the match. For example, "Group_ID = 'x' and account = 4000" becomes
        ' "Group_ID = 'x' ". If the clause is absent, InStr returns 0 and Substring is asked for
        ' length -1, which throws.
        fltr = GLAcctsBindingSource.Filter.Substring(0, InStr(GLAcctsBindingSource.Filter, "and account") - 1)
        If MsgBox(msg, MsgBoxStyle.YesNo, "Delete Account") = MsgBoxResult.Yes Then
            ' The delete runs only on Yes. The dataset, table, binding source and adapter are
            ' passed, so DeleteAccount works on the same objects this form is bound to.
            DeleteAccount(groupid, acct, Me._2008dataDataSet, Me._2008dataDataSet.GLAccts, Me.GLAcctsBindingSource, Me.GLAcctsTableAdapter)
        End If
        ' The trimmed filter is applied whether or not the user confirmed. ResetBindings(False)
        ' then refreshes the bound controls without a schema change, and the tree is rebuilt so a
        ' deleted account no longer appears.
        Me.GLAcctsBindingSource.Filter = fltr
        Me.GLAcctsBindingSource.ResetBindings(False)
        isnew = False
        Me.UsrAcct2.Init()
        Me.FillTree()
    End Sub
    Private Sub TotalLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub HeaderCheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HeaderCheckBox1.CheckedChanged

    End Sub
    Private Sub HeaderLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' The view counts as consolidated when the combo text contains "Consolidated". In that case
    ''' defaultProp becomes Guid.Empty. Otherwise defaultProp becomes the id of the property with
    ''' that name. Either way it is set before SetGLFilters and updateformat run.
    ''' </summary>
    Private Sub cmbProperty_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbProperty.SelectedIndexChanged
        Cursor.Current = Cursors.WaitCursor
        Dim consolidate As Boolean = Me.cmbProperty.Text.Contains("Consolidated")

        Totals.Enabled = consolidate
        btnRecalc.Enabled = True
        btnSet.Enabled = Not consolidate

        Dim ndx As Integer = -1
        ' The selected tree node is captured before the filters change, and it is assigned back
        ' once UpdateEverything has run.
        Dim tn As TreeNode = Me.TreeView1.SelectedNode

        If consolidate Then
            defaultProp = System.Guid.Empty
            SetGLFilters()
            updateformat(False)
        Else
            ndx = -1
            ' The filter is removed first so Find searches every property. Find returns -1 when no
            ' name matches, and then defaultProp keeps its previous value.
            PropertyBindingSource.RemoveFilter()
            ndx = PropertyBindingSource.Find("Property_name", cmbProperty.Text.ToString)

            If ndx > -1 Then
                PropertyBindingSource.Position = ndx
                defaultProp = PropertyBindingSource.Current("id")
            End If
            SetGLFilters()
            updateformat(True)
        End If
        btnSet.Visible = Not consolidate
        ' Totals is visible only in consolidated mode for a user with Edit_Accounting. Its Enabled
        ' state, set earlier from the consolidate flag, is replaced here by the edition check.
        Totals.Visible = consolidate And gUser.Edit_Accounting
        Me.Totals.Enabled = gSerialrecord.Edition <> BRIDEVIK.modActivation.Edition.EXPRESS
        UpdateEverything()
        Me.TreeView1.SelectedNode = tn
        Me.TreeView1.Select()
        FillTree()
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.bNew = False
        pnlNewAccount.Visible = False

    End Sub
    ''' <summary>
    ''' The checkbook id comes from frmMain's CheckBookBindingSource and dataset, not from this
    ''' form's own binding sources.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim groupid As System.Guid
        groupid = frmMain.CheckBookBindingSource.Current("ID")
        ValidatePropertiesGL(groupid, frmMain._2008dataDataSet)
    End Sub
    Private Sub NetCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetCheckBox.CheckedChanged
    End Sub
    Private Sub NetLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub lblDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Acct_ReceivableTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub Acct_PayableTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub Acct_ReceivableLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Acct_PayableLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub btnCancelDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub btnDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    Private Sub Acct_Security_DepositTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Retained_DepositsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Acct_Pet_Cln_DepositTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub btnCancelStructure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    ''' <summary>
    ''' The GL position is saved as an Object and put back after GetAnnualValues, in case that call
    ''' moves the current row. The fiscal year comes from the checkbook row, and the group, account
    ''' and row view come from the current GL row.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecalc.Click
        Dim pos As Object = Me.GLAcctsBindingSource.Position

        ' When a property row is current, the GL row's own Property_id is passed. With no property
        ' row, Guid.Empty is passed instead.
        If Not IsNothing(Me.PropertyBindingSource.Current) Then
            GetAnnualValues(Me.CheckBookBindingSource.Current("Fiscal_Year"), Me.GLAcctsBindingSource.Current("Group_id"), Me.GLAcctsBindingSource.Current("Property_id"), Me.GLAcctsBindingSource.Current("Account"), CType(Me.GLAcctsBindingSource.Current, System.Data.DataRowView), Me.CheckBookBindingSource)
        Else
            GetAnnualValues(Me.CheckBookBindingSource.Current("Fiscal_Year"), Me.GLAcctsBindingSource.Current("Group_id"), System.Guid.Empty, Me.GLAcctsBindingSource.Current("Account"), CType(Me.GLAcctsBindingSource.Current, System.Data.DataRowView), Me.CheckBookBindingSource)
        End If

        If Me.GLAcctsBindingSource.Position <> pos Then Me.GLAcctsBindingSource.Position = pos
    End Sub
    Private Sub ToolStripComboBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.Click

    End Sub
    ''' <summary>
    ''' Runs only when a checkbook row is current and both fiscal dates are present. Otherwise the
    ''' fiscal fields and the Add/Delete buttons keep their earlier state.
    ''' </summary>
    Private Sub CheckBookBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBookBindingSource.CurrentChanged
        If Me.CheckBookBindingSource.Current Is Nothing Then Return
        If IsDBNull(Me.CheckBookBindingSource.Current("Fiscal_Begin")) Or IsDBNull(Me.CheckBookBindingSource.Current("Fiscal_End")) Then Return
        Me.CurrentFYStart = Me.CheckBookBindingSource.Current("Fiscal_Begin")
        Me.CurrentFYEnd = Me.CheckBookBindingSource.Current("Fiscal_End")
        ' The previous fiscal year is the current one moved back a whole year. For example, 1 Jul
        ' to 30 Jun becomes the same days one year earlier. DateAdd turns 29 Feb into 28 Feb.
        PreviousFYEnd = DateAdd(DateInterval.Year, -1, CurrentFYEnd)
        PreviousFYStart = DateAdd(DateInterval.Year, -1, CurrentFYStart)
        ' Adding and deleting accounts are turned off in the EXPRESS edition.
        Me.BindingNavigatorAddNewItem.Enabled = gSerialrecord.Edition <> BRIDEVIK.modActivation.Edition.EXPRESS
        Me.BindingNavigatorDeleteItem.Enabled = gSerialrecord.Edition <> BRIDEVIK.modActivation.Edition.EXPRESS
    End Sub
    Private Sub PropertyBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertyBindingSource.CurrentChanged
        If Me.PropertyBindingSource.Current Is Nothing Then Return
    End Sub
    Private Sub Prev_Budg_JunTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prev_Budg_JunTextBox.TextChanged

    End Sub
    Private Sub Prev_Budg_MayTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prev_Budg_MayTextBox.TextChanged

    End Sub
    Private Sub Prev_Budg_AprTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prev_Budg_AprTextBox.TextChanged

    End Sub
    Private Sub q1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles q1.TextChanged

    End Sub
    Private Sub q3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles q3.TextChanged

    End Sub
    Private Sub q4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles q4.TextChanged

    End Sub
    Private Sub ToolStripComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.SelectedIndexChanged
        ' The date pickers and the "to" label appear only when the exact text "Custom Dates..." is
        ' selected. Transactions and totals are refreshed for every selection.
        date1.Visible = (Me.ToolStripComboBox2.Text = "Custom Dates...")
        lblTo.Visible = date1.Visible
        date2.Visible = date1.Visible
        UpdateTrans()
        UpdateTotalDisplayed()
    End Sub
    Private Sub Fiscal_Start_BalanceTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fiscal_Start_BalanceTextBox.TextChanged
        ' Current balance is the year-to-date total plus the starting balance, and the string
        ' comparison with "" means "not empty". For example, YTD 300 and start 1,200 show 1,500
        ' formatted as currency. Text that CDec cannot read throws here.
        If Fiscal_Start_BalanceTextBox.Text > "" And YTD_TotalTextBox.Text > "" Then Me.CurrentBalanceTextBox.Text = (CDec(YTD_TotalTextBox.Text) + CDec(Fiscal_Start_BalanceTextBox.Text)).ToString("c2")
    End Sub

    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.Click

    End Sub
    ''' <summary>
    ''' Leaving the search box hands focus back to the tree so keyboard navigation continues there.
    ''' </summary>
    Private Sub ToolStripTextBox1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.LostFocus
        TreeView1.Select()

    End Sub
    ''' <summary>
    ''' Each keystroke searches only the children of the top-level nodes. The search is a
    ''' case-insensitive substring match, and it selects and scrolls to the first hit. Top-level
    ''' nodes and deeper levels are not searched, and blank text does nothing.
    ''' </summary>
    Private Sub ToolStripTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.TextChanged
        If ToolStripTextBox1.Text.Trim = "" Then Return
        Dim tinfo As String
        tinfo = ToolStripTextBox1.Text
        Dim il As Integer = tinfo.Length
        For Each node As TreeNode In TreeView1.Nodes
            For Each rootnode As TreeNode In node.Nodes
                If rootnode.Text.ToString.ToUpper.Contains(tinfo.ToUpper) Then
                    TreeView1.SelectedNode = rootnode
                    rootnode.EnsureVisible()
                    Return
                End If
            Next
        Next

    End Sub
    Private Sub Hist_JanTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hist_JanTextBox.TextChanged
    End Sub
    Private Sub PrevBudget_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrevBudget.Click

    End Sub
    Private Sub TextBox15_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles q2prb.TextChanged
    End Sub
    Private Sub Q1PB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Q1PB.TextChanged
    End Sub
    Private Sub Label56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblq4prb.Click

    End Sub

    ''' <summary>
    ''' Each month box on the current budget tab calls TtlTab("Budget") on every change. A
    ''' programmatic Text assignment also raises TextChanged, so this runs once per box when values
    ''' are loaded.
    ''' </summary>
    Private Sub Budg_JanTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Budg_JanTextBox.TextChanged
        TtlTab("Budget")
    End Sub
    Private Sub Budg_FebTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Budg_FebTextBox.TextChanged
        TtlTab("Budget")
    End Sub
    Private Sub Budg_MarTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Budg_MarTextBox.TextChanged
        TtlTab("Budget")
    End Sub
    Private Sub Budg_AprTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Budg_AprTextBox.TextChanged
        TtlTab("Budget")
    End Sub
    Private Sub Budg_MayTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Budg_MayTextBox.TextChanged
        TtlTab("Budget")
    End Sub
    Private Sub Budg_JunTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Budg_JunTextBox.TextChanged
        TtlTab("Budget")
    End Sub
    Private Sub Budg_OctTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Budg_OctTextBox.TextChanged
        TtlTab("Budget")
    End Sub
    Private Sub Budg_NovTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Budg_NovTextBox.TextChanged
        TtlTab("Budget")
    End Sub
    Private Sub Budg_DecTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Budg_DecTextBox.TextChanged
        TtlTab("Budget")
    End Sub
    Private Sub Budg_JulTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Budg_JulTextBox.TextChanged
        TtlTab("Budget")
    End Sub
    Private Sub Budg_AugTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Budg_AugTextBox.TextChanged
        TtlTab("Budget")
    End Sub
    Private Sub Budg_SepTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Budg_SepTextBox.TextChanged
        TtlTab("Budget")
    End Sub

    ''' <summary>
    ''' The projected-budget months call TtlTab("ProjBudget") instead. When the spread buttons set
    ''' all twelve boxes, this runs twelve times before their final TtlTab call.
    ''' </summary>
    Private Sub Proj_Budg_JanTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Proj_Budg_JanTextBox.TextChanged
        TtlTab("ProjBudget")
    End Sub
    Private Sub Proj_Budg_FebTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Proj_Budg_FebTextBox.TextChanged
        TtlTab("ProjBudget")
    End Sub
    Private Sub Proj_Budg_MarTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Proj_Budg_MarTextBox.TextChanged
        TtlTab("ProjBudget")
    End Sub
    Private Sub Proj_Budg_AprTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Proj_Budg_AprTextBox.TextChanged
        TtlTab("ProjBudget")
    End Sub
    Private Sub Proj_Budg_MayTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Proj_Budg_MayTextBox.TextChanged
        TtlTab("ProjBudget")
    End Sub
    Private Sub Proj_Budg_JunTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Proj_Budg_JunTextBox.TextChanged
        TtlTab("ProjBudget")
    End Sub
    Private Sub Proj_Budg_OctTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Proj_Budg_OctTextBox.TextChanged
        TtlTab("ProjBudget")
    End Sub
    Private Sub Proj_Budg_JulTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Proj_Budg_JulTextBox.TextChanged
        TtlTab("ProjBudget")
    End Sub
    Private Sub Proj_Budg_AugTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Proj_Budg_AugTextBox.TextChanged
        TtlTab("ProjBudget")
    End Sub
    Private Sub Proj_Budg_SepTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Proj_Budg_SepTextBox.TextChanged
        TtlTab("ProjBudget")
    End Sub
    Private Sub Proj_Budg_NovTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Proj_Budg_NovTextBox.TextChanged
        TtlTab("ProjBudget")
    End Sub
    Private Sub Proj_Budg_DecTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Proj_Budg_DecTextBox.TextChanged
        TtlTab("ProjBudget")
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The annual total is divided by twelve and rounded to cents, so the months may not add
        ' back to the total. For example, 1,000 gives 83.33 per month, which totals 999.96. The
        ' 0.04 left over is not placed in any month. Text that CDec cannot read throws before the
        ' prompt is shown.
        Dim spreadamt As Decimal = Math.Round(CDec(ProjYTD.Text.ToString) / 12, 2)
        Dim msg As String = "This will spread the Annual Total to 12 months evenly, resulting" & vbCrLf
        msg = msg & "in twelve months of $" & spreadamt.ToString & vbCrLf & vbCrLf
        msg = msg & "Do you want to spread this amount?"
        If MsgBox(msg, MsgBoxStyle.YesNo, "Budget") = MsgBoxResult.Yes Then
            Proj_Budg_JanTextBox.Text = spreadamt.ToString("c2")
            Proj_Budg_FebTextBox.Text = spreadamt.ToString("c2")
            Proj_Budg_MarTextBox.Text = spreadamt.ToString("c2")
            Proj_Budg_AprTextBox.Text = spreadamt.ToString("c2")
            Proj_Budg_MayTextBox.Text = spreadamt.ToString("c2")
            Proj_Budg_JunTextBox.Text = spreadamt.ToString("c2")
            Proj_Budg_JulTextBox.Text = spreadamt.ToString("c2")
            Proj_Budg_AugTextBox.Text = spreadamt.ToString("c2")
            Proj_Budg_SepTextBox.Text = spreadamt.ToString("c2")
            Proj_Budg_OctTextBox.Text = spreadamt.ToString("c2")
            Proj_Budg_NovTextBox.Text = spreadamt.ToString("c2")
            Proj_Budg_DecTextBox.Text = spreadamt.ToString("c2")
        End If
        ' TtlTab runs whether or not the spread was accepted.
        TtlTab("ProjBudget")
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The new annual amount is the amount in txtAnnual raised by the percentage in
        ' NumericUpDown1. For example, 12,000 at 5 gives 12,600, or 1,050 per month. A negative
        ' percentage lowers it. The rounding to cents per month matches the even spread above.
        Dim newamt As Decimal = System.Math.Round(CDec(Me.txtAnnual.Text) * (1 + NumericUpDown1.Value * 0.01), 2)
        Dim spreadamt As Decimal = Math.Round(newamt / 12, 2)
        Dim msg As String = "This will copy the Current Budget to the Projected Budget, adjusted by the Adjustment Percentage, " & vbCrLf
        msg = msg & "for a total Annual amount of $" & newamt.ToString & vbCrLf & vbCrLf
        msg = msg & "Do you want to spread this amount?"
        If MsgBox(msg, MsgBoxStyle.YesNo, "Budget") = MsgBoxResult.Yes Then
            Proj_Budg_JanTextBox.Text = spreadamt.ToString("c2")
            Proj_Budg_FebTextBox.Text = spreadamt.ToString("c2")
            Proj_Budg_MarTextBox.Text = spreadamt.ToString("c2")
            Proj_Budg_AprTextBox.Text = spreadamt.ToString("c2")
            Proj_Budg_MayTextBox.Text = spreadamt.ToString("c2")
            Proj_Budg_JunTextBox.Text = spreadamt.ToString("c2")
            Proj_Budg_JulTextBox.Text = spreadamt.ToString("c2")
            Proj_Budg_AugTextBox.Text = spreadamt.ToString("c2")
            Proj_Budg_SepTextBox.Text = spreadamt.ToString("c2")
            Proj_Budg_OctTextBox.Text = spreadamt.ToString("c2")
            Proj_Budg_NovTextBox.Text = spreadamt.ToString("c2")
            Proj_Budg_DecTextBox.Text = spreadamt.ToString("c2")
        End If
        TtlTab("ProjBudget")
    End Sub
    Private Sub TextBox2_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmount.TextChanged
    End Sub
    Private Sub Label55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label55.Click
    End Sub
    Private Sub txtAmount_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmount.Validated
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExecChange.Click
        ' The box's prior text is kept so the Catch can restore it.
        Dim oldText As String = Me.Fiscal_Start_BalanceTextBox.Text
        Try
            ' The typed text is shown before it is parsed. If anything below throws, the Catch
            ' puts the previous text back, reports the error and leaves the panel open.
            Me.Fiscal_Start_BalanceTextBox.Text = Me.txtAmount.Text

            Dim groupid, propid As System.Guid
            ' The group comes from the checkbook row and the property and account come from the
            ' current GL row. Any of these reads, or the CDec and CDate conversions, can throw
            ' into the Catch.
            groupid = Me.CheckBookBindingSource.Current("ID")
            propid = Me.GLAcctsBindingSource.Current("Property_ID")
            Dim acct As Long
            acct = Me.GLAcctsBindingSource.Current("Account")

            Dim amt As Decimal
            amt = CDec(Me.txtAmount.Text)
            Dim sadt As Date = CDate(Me.CheckBookBindingSource.Current("Fiscal_Begin"))
            ' The journal entry is dated at the start of the fiscal year. When CreateStartingJE
            ' returns False, nothing is saved, but the typed text stays in the box and the panel
            ' still closes.
            If CreateStartingJE(groupid, propid, acct, amt, sadt) Then

                ' EndEdit commits pending edits on the GL row, and Update writes them, before the
                ' starting balance is placed on the row.
                Me.GLAcctsBindingSource.EndEdit()
                Me.GLAcctsTableAdapter.Update(Me._2008dataDataSet.GLAccts)
                ' CreateStartingJE has already stored the amount: the row takes it as saved, or the
                ' next Update finds the stored row changed (concurrency violation).
                GLAcctsBindingSource.Current("Fiscal_Start_Balance") = amt
                CType(GLAcctsBindingSource.Current, DataRowView).Row.AcceptChanges()
                ' After refreshing the screen, the box is rewritten from the parsed amount so it
                ' shows currency formatting.
                UpdateEverything()
                Me.Fiscal_Start_BalanceTextBox.Text = amt.ToString("c2")
            End If
        Catch Ex As Exception
            Me.Fiscal_Start_BalanceTextBox.Text = oldText
            MsgBox("The starting balance could not be set." & vbCrLf & Ex.Message, , "Starting Balance")
            Return
        End Try
        ' Reached only when no exception occurred, so a failed attempt leaves the panel open for
        ' another try.
        pnlChangeStart.Visible = False
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        pnlChangeStart.Visible = False
    End Sub
    Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click
        pnlChangeStart.Visible = True
    End Sub
    Private Sub Label54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub pnlDefaults_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
    End Sub
    Private Sub Label110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label110.Click
    End Sub
    Private Sub AccountTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccountTextBox.TextChanged

    End Sub
    ''' <summary>
    ''' The checks run only while a new account is being added. btnAdd is disabled first and is
    ''' enabled again only when every check passes.
    ''' </summary>
    Private Sub AccountTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountTextBox.Validated
        If Not bNew Then Return
        Dim numdigits As Integer = Me.CheckBookBindingSource.Current("Num_Digits")
        Dim descr As String
        btnAdd.Enabled = False
        'also check to make sure it hasn't been used
        If Me.AccountTextBox.Text > UsrAcct2.Account Then
            ' The lookup uses the checkbook id and Guid.Empty as the property. Any non-empty
            ' description means the number is already taken.
            descr = GetDescription(Me.AccountTextBox.Text, Me.CheckBookBindingSource.Current("id"), System.Guid.Empty)
            If descr > "" Then
                MsgBox("The account you've entered is already in use for '" & descr & "'" & vbCrLf & "Please change your entry and try again", , "Add New Account")
                Return
            End If
            ' An entry longer than Num_Digits is cut to that length, and the button stays disabled
            ' so the user reviews it. For example, with 4 digits, "40010" becomes "4001".
            If Me.AccountTextBox.Text.Length > numdigits Then
                Me.AccountTextBox.Text = Me.AccountTextBox.Text.Substring(0, numdigits)
                MsgBox("The Chart of Accounts for this Checkbook has a limit of " & numdigits.ToString & " characters." & vbCrLf & "Please change your entry and try again", , "Add New Account")
                Return
            End If
            ' A blank entry leaves btnAdd disabled even after passing the checks above.
            If Me.AccountTextBox.Text.Trim.Length > 0 Then btnAdd.Enabled = True
        Else
            MsgBox("The account you've entered does not seem to follow the account you've defined above." & vbCrLf & "Please change your entry and try again", , "Add New Account")
        End If
    End Sub
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        enableaccount()
    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        enableaccount()
    End Sub
    ''' <summary>
    ''' Both radio buttons call this, so the account picker is enabled exactly when RadioButton2 is
    ''' checked.
    ''' </summary>
    Public Sub enableaccount()
        Me.UsrAcct2.Enable = Me.RadioButton2.Checked
    End Sub
    Private Sub DateValue_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
        ' sender is late-bound and must expose a Text property. Or evaluates both sides before the
        ' test. The refresh is skipped while the form is initialising, when no database name is
        ' set, or when the date text is empty.
        If sender.text = "" Or gBRIDEVIKDatabase = "" Then Return
        If initing Then Return
        UpdateTrans()
        UpdateTotalDisplayed()

    End Sub
    Private Sub Prev_Hist_JanTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prev_Hist_JanTextBox.TextChanged
    End Sub
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckSub.CheckedChanged
    End Sub
End Class
