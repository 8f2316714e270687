Partial Public Class frmCheck
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Edit path rebuilds every item from the grid and saves. New path fills the check, saves items
    ''' then check, and may advance numbering and post. An unknown property or unit shows a message
    ''' and returns before any table adapter Update runs, the items put back as they were.
    ''' </summary>
    Private Sub SaveCheck()

        Dim i%, sFilter$
        Dim ID As Guid
        Dim AcctGroupID As Guid, PropertyID As Guid
        Dim CheckNbr$
        Dim CheckAmt As Decimal = 0
        Dim CheckDate As Date
        Dim j As Integer
        Dim CheckDataRow As DataRowView
        Dim uRowItem As usrRowItems

        PullBoundValues()
        ' The line the Tab key adds after the last one (Additem) is left at 0.00 when nothing more
        ' is entered: it is no item of the check.
        Do While UsrCheckItems2.RowCount > 1 AndAlso UsrCheckItems2.Item(UsrCheckItems2.RowCount) IsNot Nothing AndAlso UsrCheckItems2.Item(UsrCheckItems2.RowCount).Amount = 0
            UsrCheckItems2.Delete(UsrCheckItems2.RowCount)
        Loop
        'Update check
        If Not (IsNew) Then
            Me.SuspendLayout()

            ' Stops bound controls refreshing on every delete and add. Notifications are turned
            ' back on after the tables are refilled. The items' stay on: without them Mono's
            ' position in the item list goes stale as items are deleted and added.
            ChecksBindingSource.RaiseListChangedEvents = False

            ChecksBindingSource.Current("SystemPrint") = RadioButton1.Checked
            If ChecksBindingSource.Current("Type") = 3 Then
                ChecksBindingSource.Current("PostStatus") = cmbPeriod.SelectedIndex
                ChecksBindingSource.Current("Entry_date") = DBNull.Value
            End If


            'take all check items out, then add 1 by 1. This allows items to be deleted.
            For Each CheckDataRow In CheckItemsBindingSource
                ' Deleting every item and re-adding from the grid is what removes items dropped in
                ' the grid. Each save gives the surviving items new IDs.
                CheckDataRow.Delete()
            Next

            For i = 1 To UsrCheckItems2.RowCount
                uRowItem = UsrCheckItems2.Item(i)
                If uRowItem IsNot Nothing Then
                    CheckItemsBindingSource.AddNew()
                    CheckItemsBindingSource.Position = CheckItemsBindingSource.Count - 1 ' Mono leaves Current on the row before
                    CheckItemsBindingSource.Current("ID") = Guid.NewGuid
                    CheckItemsBindingSource.Current("Check_ID") = ChecksBindingSource.Current("ID")
                    ' The line number is always one the grid set. An amount box left empty or not
                    ' a number gives 0.00, as leaving the box shows it.
                    CheckItemsBindingSource.Current("Item_Number") = CInt(uRowItem.TXTNum.Text)
                    CheckItemsBindingSource.Current("Account") = uRowItem.UsrAcct1.Account
                    CheckItemsBindingSource.Current("Amt") = uRowItem.Amount

                    ' Running total of item amounts, e.g. 100.00 and 25.50 give 125.50.
                    CheckAmt = CheckAmt + uRowItem.Amount

                    If uRowItem.txtDescription.Text.Trim > "" Then
                        CheckItemsBindingSource.Current("Description") = uRowItem.txtDescription.Text
                    Else
                        CheckItemsBindingSource.Current("Description") = "N/A"
                    End If
                    CheckItemsBindingSource.Current("Cash_account") = UsrAcct1.Account
                    CheckItemsBindingSource.Current("Property_Name") = uRowItem.cmbProperty.Text

                    'find property id based on name 
                    sFilter = PropertyBindingSource.Filter
                    ' Doubling quotes keeps a name containing an apostrophe from breaking the
                    ' filter. The name must match exactly one property. None or duplicates abort
                    ' the save.
                    PropertyBindingSource.Filter = "Property_Name = '" & Replace(uRowItem.cmbProperty.Text, "'", "''") & "'"
                    If PropertyBindingSource.Count <> 1 Then
                        MsgBox("Property '" & uRowItem.cmbProperty.Text & "' not found.")
                        PropertyBindingSource.Filter = sFilter
                        ' Nothing of this save is kept: the items are put back as they were, and
                        ' the list events and the layout stopped above start again.
                        CheckItemsBindingSource.CancelEdit()
                        Me._2008dataDataSet.CheckItems.RejectChanges()
                        ChecksBindingSource.RaiseListChangedEvents = True
                        Me.ResumeLayout()
                        Exit Sub 'do not post unless property is found...
                    End If
                    PropertyID = PropertyBindingSource.Current("ID")
                    CheckItemsBindingSource.Current("Property_ID") = PropertyBindingSource.Current("ID")
                    PropertyBindingSource.Filter = sFilter

                    CheckItemsBindingSource.Current("Group_ID") = ChecksBindingSource.Current("Group_ID")

                    ' Template items carry an empty check number. Other items copy the check's
                    ' number only when it is not null.
                    If ComboBox1.Text = "Permanent (Template)" Then
                        CheckItemsBindingSource.Current("Check_nbr") = ""
                    Else
                        If Not IsDBNull(ChecksBindingSource.Current("Check_nbr")) Then
                            CheckItemsBindingSource.Current("Check_nbr") = ChecksBindingSource.Current("Check_nbr")
                        End If
                    End If

                    If uRowItem.cmbUnit.Text > "" Then

                        sFilter = UnitBindingSource.Filter
                        CheckItemsBindingSource.Current("Unit_nbr") = uRowItem.cmbUnit.Text
                        ' The unit is searched only within the property just found, so the same
                        ' unit number under another property does not match.
                        UnitBindingSource.Filter = "property_ID = '" & PropertyID.ToString & "' and Unit_Nbr ='" & Replace(uRowItem.cmbUnit.Text, "'", "''") & "'"
                        If UnitBindingSource.Count <> 1 Then
                            MsgBox("Unit '" & uRowItem.cmbUnit.Text & "' not found.")
                            UnitBindingSource.Filter = sFilter
                            CheckItemsBindingSource.CancelEdit()
                            Me._2008dataDataSet.CheckItems.RejectChanges()
                            ChecksBindingSource.RaiseListChangedEvents = True
                            Me.ResumeLayout()
                            Exit Sub 'do not post unless property is found...
                        End If
                        CheckItemsBindingSource.Current("Unit_ID") = UnitBindingSource.Current("ID")
                        UnitBindingSource.Filter = sFilter
                    End If

                    'Use check's work order number for the entire check
                    If Not IsDBNull(ChecksBindingSource.Current("WO_Number")) Then
                        CheckItemsBindingSource.Current("WO_Number") = ChecksBindingSource.Current("WO_Number")
                    End If

                    CheckItemsBindingSource.Current("Date_Update") = Now
                    CheckItemsBindingSource.Current("Updated_By") = gUser.Name

                End If
            Next

            ' Either branch stores the same value, so Check_Amt always equals the item sum. With
            ' no grid rows in the new path it becomes 0.
            If CheckAmt <> CDec(Check_AmtTextBox.Text) Then
                'recalc check amount
                ChecksBindingSource.Current("Check_Amt") = CheckAmt
            Else
                ChecksBindingSource.Current("Check_Amt") = CDec(Check_AmtTextBox.Text)
            End If

            ValidateActive(Me)
            ChecksBindingSource.EndEdit()
            CheckItemsBindingSource.EndEdit()
            ' Both tables are written, then reloaded so the form shows stored values.
            ChecksTableAdapter.Update(Me._2008dataDataSet.Checks)
            CheckItemsTableAdapter.Update(Me._2008dataDataSet.CheckItems)

            ChecksTableAdapter.Fill(Me._2008dataDataSet.Checks)
            CheckItemsTableAdapter.Fill(Me._2008dataDataSet.CheckItems)
            ChecksBindingSource.RaiseListChangedEvents = True
            CheckItemsBindingSource.RaiseListChangedEvents = True
        Else

            'add new check

            CheckDate = CDate(Due_DateDateTimePicker.Value.ToShortDateString)
            ' Captured before saves and refills so this check can be found again after posting.
            ID = ChecksBindingSource.Current("ID")
            AcctGroupID = frmMain.CheckBookBindingSource.Current("ID")
            ChecksBindingSource.Current("Type") = ComboBox1.SelectedIndex
            ChecksBindingSource.Current("Cash_account") = UsrAcct1.Account

            CheckNbr = Check_NbrTextBox.Text.Trim

            ' With no grid rows, Item_Count and Group_ID are left as they are and no items are
            ' written, but the check itself is still saved.
            If UsrCheckItems2.RowCount > 0 Then

                ChecksBindingSource.Current("Item_Count") = UsrCheckItems2.RowCount
                ChecksBindingSource.Current("Group_ID") = AcctGroupID

                If VendorBindingSource Is Nothing = True Then
                    If Not IsDBNull(VendorBindingSource.Current("ID")) Then
                        ChecksBindingSource.Current("Vendor_ID") = VendorBindingSource.Current("ID")
                    End If
                End If


                If Not VendorID = Guid.Empty Then
                    ChecksBindingSource.Current("Vendor_ID") = VendorID
                ElseIf ComboBox1.Text = "Tenant" Then
                    ChecksBindingSource.Current("Vendor_ID") = TenantBindingSource.Current("ID")
                End If

                ChecksBindingSource.Current("SystemPrint") = RadioButton1.Checked

                'Only do this when loaded, otherwise leave post status alone...
                If ChecksBindingSource.Current("Type") = 3 Then
                    ChecksBindingSource.Current("PostStatus") = cmbPeriod.SelectedIndex
                    ChecksBindingSource.Current("Post") = ckPost.Checked
                    ChecksBindingSource.Current("Check_nbr") = ""
                    ChecksBindingSource.Current("Due_Date") = DBNull.Value
                    ChecksBindingSource.Current("Entry_Date") = DBNull.Value

                Else
                    ' Otherwise the status is 3 only for cash accounting and a nonzero type. All
                    ' other cases start at 0.
                    If frmMain.CheckBookBindingSource.Current("Accounting_Method") = 1 _
                        And ChecksBindingSource.Current("Type") <> 0 Then 'cash accounting
                        ChecksBindingSource.Current("PostStatus") = 3 'voided and needs to be posted
                    Else
                        ChecksBindingSource.Current("PostStatus") = 0
                    End If

                    ChecksBindingSource.Current("Check_nbr") = CheckNbr
                    ChecksBindingSource.Current("Due_Date") = CDate(Due_DateDateTimePicker.Value.ToShortDateString)
                    ' Entry date is set to the due date, not the current date.
                    ChecksBindingSource.Current("Entry_Date") = CDate(Due_DateDateTimePicker.Value.ToShortDateString)

                End If

                ChecksBindingSource.Current("Date_Update") = Now
                ChecksBindingSource.Current("Updated_By") = gUser.Name
                ChecksBindingSource.Current("Cash_account") = UsrAcct1.Account


                'Add check items for AcctGroups or permanent checks...
                For j = 1 To UsrCheckItems2.RowCount
                    uRowItem = UsrCheckItems2.Item(j)
                    PropertyID = Guid.Empty
                    If uRowItem IsNot Nothing Then
                        CheckItemsBindingSource.AddNew()
                        CheckItemsBindingSource.Position = CheckItemsBindingSource.Count - 1 ' Mono leaves Current on the row before
                        CheckItemsBindingSource.Current("ID") = Guid.NewGuid
                        CheckItemsBindingSource.Current("Check_ID") = ChecksBindingSource.Current("ID")
                        CheckItemsBindingSource.Current("Item_Number") = CInt(uRowItem.TXTNum.Text)

                        CheckItemsBindingSource.Current("Account") = uRowItem.UsrAcct1.Account
                        CheckItemsBindingSource.Current("Amt") = uRowItem.Amount
                        CheckAmt = CheckAmt + uRowItem.Amount


                        If uRowItem.txtDescription.Text.Trim > "" Then
                            CheckItemsBindingSource.Current("Description") = uRowItem.txtDescription.Text
                        Else
                            CheckItemsBindingSource.Current("Description") = "N/A"
                        End If

                        CheckItemsBindingSource.Current("Cash_account") = UsrAcct1.Account
                        CheckItemsBindingSource.Current("Property_Name") = uRowItem.cmbProperty.Text

                        'find property id based on name 
                        sFilter = PropertyBindingSource.Filter
                        PropertyBindingSource.Filter = "Property_Name = '" & Replace(uRowItem.cmbProperty.Text, "'", "''") & "'"

                        If PropertyBindingSource.Count <> 1 Then
                            MsgBox("Property '" & Replace(uRowItem.cmbProperty.Text, "'", "''") & "' not found.")
                            PropertyBindingSource.Filter = sFilter
                            ' The items added so far go, so that no later save writes them.
                            CheckItemsBindingSource.CancelEdit()
                            Me._2008dataDataSet.CheckItems.RejectChanges()
                            Exit Sub 'do not post unless property is found...
                        End If
                        PropertyID = PropertyBindingSource(0)("ID") ' Mono keeps Current past the filtered list
                        CheckItemsBindingSource.Current("Property_ID") = PropertyID

                        PropertyBindingSource.Filter = sFilter

                        CheckItemsBindingSource.Current("Group_ID") = ChecksBindingSource.Current("Group_ID")

                        If ComboBox1.Text = "Permanent (Template)" Then
                            CheckItemsBindingSource.Current("Check_nbr") = ""
                        Else
                            If Not IsDBNull(ChecksBindingSource.Current("Check_nbr")) Then
                                CheckItemsBindingSource.Current("Check_nbr") = ChecksBindingSource.Current("Check_nbr")
                            End If
                        End If

                        '----------------------------------------
                        If uRowItem.cmbUnit.Text > "" Then

                            sFilter = UnitBindingSource.Filter
                            CheckItemsBindingSource.Current("Unit_nbr") = uRowItem.cmbUnit.Text
                            UnitBindingSource.Filter = "property_ID = '" & PropertyID.ToString & "' and Unit_Nbr ='" & Replace(uRowItem.cmbUnit.Text, "'", "''") & "'"
                            If UnitBindingSource.Count <> 1 Then
                                MsgBox("Unit '" & uRowItem.cmbUnit.Text & "' not found.")
                                UnitBindingSource.Filter = sFilter
                                CheckItemsBindingSource.CancelEdit()
                                Me._2008dataDataSet.CheckItems.RejectChanges()
                                Exit Sub 'do not post unless property is found
                            End If
                            CheckItemsBindingSource.Current("Unit_ID") = UnitBindingSource.Current("ID")
                            UnitBindingSource.Filter = sFilter

                        End If
                        '----------------------------------------

                        'Use check's work order number for the entire check
                        If Not IsDBNull(ChecksBindingSource.Current("WO_Number")) Then
                            CheckItemsBindingSource.Current("WO_Number") = ChecksBindingSource.Current("WO_Number")
                        End If

                        CheckItemsBindingSource.Current("Date_Update") = Now
                        CheckItemsBindingSource.Current("Updated_By") = gUser.Name

                    End If
                Next

                CheckItemsBindingSource.EndEdit()
                ' In this path items are written before the check row at 273.
                CheckItemsTableAdapter.Update(Me._2008dataDataSet.CheckItems)

            End If

            If CheckAmt <> CDec(Check_AmtTextBox.Text) Then
                'recalc check amount
                ChecksBindingSource.Current("Check_Amt") = CheckAmt
            Else
                ChecksBindingSource.Current("Check_Amt") = CDec(Check_AmtTextBox.Text)
            End If

            ValidateActive(Me)
            ChecksBindingSource.EndEdit()
            ChecksTableAdapter.Update(Me._2008dataDataSet.Checks)

            'update new check number only if not a template
            If Not (ComboBox1.Text = "Permanent (Template)") Then

                Dim bUpdateCheckNbr As Boolean = True

                ' The prompt appears only when the typed number differs from NextCheck. Answering
                ' No leaves the sequence unchanged.
                If Not CheckNbr = NextCheck Then

                    If MsgBox("Do you want to update your check numbering sequence to start with '" & CheckNbr & "?", MsgBoxStyle.YesNo, "New Check Number") = MsgBoxResult.No Then
                        bUpdateCheckNbr = False
                    End If
                End If

                If bUpdateCheckNbr Then
                    ' Val takes leading digits, so "1005" gives 1005, "12A" gives 12 and
                    ' non-numeric text gives 0.
                    UpdateCheckNumber(ChecksBindingSource.Current("Group_ID"), UsrAcct1.Account, Val(CheckNbr))
                End If

                ' Posting needs the box visible, checked, and the user's posting permission.
                ' Templates never reach this point.
                If ckPost.Visible And ckPost.Checked And gUser.Edit_Posting Then
                    ' The saved row may have moved in the sorted list: the check is found by its ID.
                    ChecksBindingSource.Filter = "id = '" & ID.ToString & "'"
                    If ChecksBindingSource.Count > 0 Then
                        CheckDataRow = ChecksBindingSource(0) ' Mono keeps Current past the filtered list
                        If PostPayable(CheckDataRow, Due_DateDateTimePicker.Value) Then

                            ' Cash basis posts twice: post, reset status to 0, reload, re-find the
                            ' check, post again. Accrual sets status 1 after one post.
                            If frmMain.CheckBookBindingSource.Current("Accounting_Method") = 1 Then
                                ' cash basis
                                SetPostStatus(ID, 0, CheckDate)
                                ChecksTableAdapter.Fill(Me._2008dataDataSet.Checks)
                                ' The refill moves Current, so the check is re-selected by the ID
                                ' saved before any write. The filter is removed at the end of the
                                ' new path.
                                ChecksBindingSource.Filter = "id = '" & ID.ToString & "'"
                                If ChecksBindingSource.Count > 0 Then
                                    CheckDataRow = ChecksBindingSource(0)
                                    If PostPayable(CheckDataRow, Due_DateDateTimePicker.Value) Then SetPostStatus(ID, 1, CheckDate) ' posted, as Post Checks marks it
                                End If

                            Else
                                'accrual basis
                                SetPostStatus(ID, 1, CheckDate)
                            End If

                        End If

                    End If


                End If

            End If

            ChecksBindingSource.RemoveFilter()
        End If


        ' Pairs with SuspendLayout, which is called only when editing.
        If Not (IsNew) Then
            Me.ResumeLayout()
        End If

    End Sub

    ''' <summary>
    ''' Mono's Validate and EndEdit don't pull the bound controls' text into the check row as .NET
    ''' does, so what the form shows is written into the row before the save changes it; empty
    ''' text, and text that doesn't parse, leave the value as it was.
    ''' </summary>
    Private Sub PullBoundValues(Optional ByVal Parent As Control = Nothing)
        ' The controls' own bindings, as Mono lists only those of controls shown so far.
        For Each c As Control In If(Parent, Me).Controls
            For Each b As Binding In c.DataBindings
                Try
                    Dim v As Object = CallByName(c, b.PropertyName, CallType.Get)
                    If b.DataSource Is ChecksBindingSource And Not v.Equals("") Then ChecksBindingSource.Current(b.BindingMemberInfo.BindingField) = v
                Catch ex As Exception
                End Try
            Next
            PullBoundValues(c)
        Next
    End Sub

End Class
