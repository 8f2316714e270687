' Edits a vendor and its child rows (insurance policies, YTD rows for each checkbook, user fields,
' attachments) through binding sources over one typed dataset. Combo handlers turn the chosen
' display text into an integer code on the current row, and the CurrentChanged handlers turn the
' code back into text. The Select Case lists must therefore stay in step with the order of the
' combo items. Adding a vendor sets its key before the row is bound, then creates its YTD and
' user-field rows. Deleting removes each child set, saves the children before the vendor, and
' refills the child tables. The shared bIsNew flag decides which controls enablebuttons turns on.
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Partial Public Class frmVendor
  Inherits System.Windows.Forms.Form

  Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
    'Vendor Detail Tab

    Select Case ComboBox1.Text


      ' Each choice writes a Status code and sets the vendor's scope through Group_ID (checkbook)
      ' and Property_ID, with Guid.Empty meaning no scope. For example, "Available this Property
      ' Only" stores 1, the current checkbook's id and frmMain's current property id.
      Case "Available Globally"
        VendorBindingSource.Current("Status") = -1
        VendorBindingSource.Current("Property_ID") = System.Guid.Empty
        VendorBindingSource.Current("Group_ID") = System.Guid.Empty
      Case "Available this Checkbook Only"
        VendorBindingSource.Current("Status") = 0
        VendorBindingSource.Current("Group_ID") = frmMain.CheckBookBindingSource.Current("id")
        VendorBindingSource.Current("Property_ID") = System.Guid.Empty
      Case "Available this Property Only"
        VendorBindingSource.Current("Status") = 1
        VendorBindingSource.Current("Group_ID") = frmMain.CheckBookBindingSource.Current("id")
        VendorBindingSource.Current("Property_ID") = frmMain.PropertyBindingSource.Current("id")
      ' Inactive vendors store Status 9 with both scope keys cleared, the same keys as the global
      ' case.
      Case "Inactive - do not show for Disbursements"
        VendorBindingSource.Current("Status") = 9
        VendorBindingSource.Current("Property_ID") = System.Guid.Empty
        VendorBindingSource.Current("Group_ID") = System.Guid.Empty

    End Select



  End Sub



  Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmail.Click

    ' Opens the email form as an MDI child of frmMain with the vendor's address filled in. It is
    ' shown modelessly, so this form stays usable.
    With New frmEmail
      .MdiParent = frmMain
      .txtTo.Text = EmailTextBox.Text
      .Show()
    End With

  End Sub

  Private Sub EmailTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailTextBox.TextChanged
    ' The button is enabled only when emailing is turned on in settings and the text has both "@"
    ' and ".". For example, "a@b" leaves it disabled. And evaluates all three operands here.
    btnEmail.Enabled = My.Settings.EmailEnabled And EmailTextBox.Text.Contains("@") And EmailTextBox.Text.Contains(".")
  End Sub


  Private Sub btnInsAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsAdd.Click
    ' AddNew returns the new row view and IndexOf finds where it sits, so moving Position there
    ' makes Current the new policy for the assignments that follow.
    InsuranceBindingSource.Position = InsuranceBindingSource.IndexOf(InsuranceBindingSource.AddNew())
    InsuranceBindingSource.Current("ID") = System.Guid.NewGuid()

    ' A new policy copies the vendor's Group_ID and stores the vendor's own id in its Property_ID
    ' column.
    InsuranceBindingSource.Current("Group_ID") = VendorBindingSource.Current("Group_id")
    InsuranceBindingSource.Current("Property_ID") = VendorBindingSource.Current("id")
    EnableInsurance(True)
  End Sub

  Private Sub btnInsDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsDel.Click
    InsuranceBindingSource.RemoveCurrent()
    EnableInsurance(False)
  End Sub

  Private Sub btnInsSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsSave.Click
    ValidateActive(Me)
    InsuranceBindingSource.EndEdit()
    ' EndEdit commits the pending edit into the Insurance table first; otherwise Update would not
    ' send the current row's changes to the database.
    Me.InsuranceTableAdapter.Update(Me._2008dataDataSet.Insurance)

    EnableInsurance(False)


  End Sub

  Private Sub ToolStripButton25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton25.Click
    ' The tickler is dated one month before expiration, so an expiration of 15 March gives 15
    ' February. DateAdd clamps to the month's end, so 31 March gives the last day of February.
    frmMain.DisplayTickler(True, DateAdd(DateInterval.Month, -1, Policy_Expiration_DateDateTimePicker.Value), _
    "Insurance Expires -" & Insurance_CoTextBox.Text, _
    ComboBox2.Text & " Insurance Policy # " & Policy_NbrTextBox.Text & " Expires " & Policy_Expiration_DateDateTimePicker.Value.ToString("d"), "Task")

  End Sub

  Private Sub ToolStripButton26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton26.Click
    frmMain.DisplayReports("Vendors", "VendorIns", "", False, -1, -1, -1, False)
  End Sub


  Private Sub InsuranceDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InsuranceDataGridView.CellContentClick

  End Sub


  Private Sub InsuranceDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles InsuranceDataGridView.CellFormatting
    ' Column 0 shows the label for the row's Type code. A Null code displays as "Workers Comp",
    ' the same as code 9. Any code outside 0–9 leaves the cell value unchanged.
    If e.ColumnIndex = 0 Then
      If IsDBNull(InsuranceDataGridView.Rows(e.RowIndex).Cells("Type").Value) Then
        e.Value = "Workers Comp"
      Else
        Select Case InsuranceDataGridView.Rows(e.RowIndex).Cells("Type").Value
          Case 0
            e.Value = "D&O"
          Case 1
            e.Value = "Flood"
          Case 2
            e.Value = "General"
          Case 3
            e.Value = "HOA Master"
          Case 4
            e.Value = "Home Warranty"
          Case 5
            e.Value = "Liability"
          Case 6
            e.Value = "Other"
          Case 7
            e.Value = "Rental"
          Case 8
            e.Value = "Title"
          Case 9
            e.Value = "Workers Comp"

        End Select
      End If

    End If
  End Sub

  Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
    If InsuranceBindingSource.Current Is Nothing Then Return

    ' The combo's index is stored as the Type code, so the items must stay in code order: D&O = 0
    ' through Workers Comp = 9. The guard matters when the CurrentChanged handler sets the text
    ' while no policy is selected.
    InsuranceBindingSource.Current("Type") = ComboBox2.SelectedIndex
  End Sub


  Private Sub InsuranceBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsuranceBindingSource.CurrentChanged
    ' With no policy selected, the state control shows the vendor's state, the type resets to
    ' "Workers Comp" and policy editing is disabled.
    If InsuranceBindingSource.Current Is Nothing Then
      If Not VendorBindingSource.Current Is Nothing Then
        If Not IsDBNull(VendorBindingSource.Current("state")) Then
          UsrState4.State = VendorBindingSource.Current("state")
        End If
      End If

      ComboBox2.Text = "Workers Comp"
      EnableInsurance(False)
      Return
    End If

    EnableInsurance(True)
    ' The state is taken from the first non-Null source: the policy's own state, then the vendor's
    ' state, then frmMain's default state.
    If Not IsDBNull(InsuranceBindingSource.Current("state")) Then
      UsrState4.State = InsuranceBindingSource.Current("state")
    ElseIf Not IsDBNull(VendorBindingSource.Current("state")) Then
      UsrState4.State = VendorBindingSource.Current("state")
    ElseIf Not IsDBNull(frmMain.dbDefaultBindingSource.Current("DefaultState")) Then
      UsrState4.State = frmMain.dbDefaultBindingSource.Current("DefaultState")
    End If
    If IsDBNull(InsuranceBindingSource.Current("Type")) Then
      ComboBox2.Text = "Workers Comp"
      Return
    End If

    ' Setting the text can raise ComboBox2_SelectedIndexChanged, which writes the matching index
    ' back to Type. That value equals the code read here only while the item order matches this
    ' list.
    Select Case InsuranceBindingSource.Current("Type")
      Case 0
        ComboBox2.Text = "D&O"
      Case 1
        ComboBox2.Text = "Flood"
      Case 2
        ComboBox2.Text = "General"
      Case 3
        ComboBox2.Text = "HOA Master"
      Case 4
        ComboBox2.Text = "Home Warranty"
      Case 5
        ComboBox2.Text = "Liability"
      Case 6
        ComboBox2.Text = "Other"
      Case 7
        ComboBox2.Text = "Rental"
      Case 8
        ComboBox2.Text = "Title"
      Case 9
        ComboBox2.Text = "Workers Comp"
    End Select
  End Sub

  Private Sub UsrState4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles UsrState4.Load

  End Sub

  Private Sub UsrState4_StateChanged(ByVal NewState As String) Handles UsrState4.StateChanged
    If InsuranceBindingSource.Current Is Nothing Then Return

    ' Copies the control's current State into the policy row. Nothing is written when no policy is
    ' selected.
    InsuranceBindingSource.Current("state") = UsrState4.State
  End Sub


  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

  End Sub

  Private Sub btnRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRun.Click
    If AttachmentsBindingSource.Current Is Nothing Then Return
    ' Passes the stored file path of the selected attachment to RunExecute with an empty second
    ' argument. Nothing happens when no attachment is selected.
    RunExecute(AttachmentsBindingSource.Current("File").ToString, "")

  End Sub


  Private Sub CheckItemsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

  End Sub

  ''' <summary>
  ''' Columns 0 and 1 take Post_date and Check_Nbr from ChecksBindingSource's current row, not from
  ''' the row at e.RowIndex.
  ''' </summary>
  Private Sub CheckItemsDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
    If e.ColumnIndex = 0 Then

      e.Value = ChecksBindingSource.Current("Post_date")
    ElseIf e.ColumnIndex = 1 Then
      e.Value = ChecksBindingSource.Current("Check_Nbr")

    End If
  End Sub

  Private Sub VendorYTDBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VendorYTDBindingSource.CurrentChanged
    If Not VendorYTDBindingSource.Current Is Nothing Then


      ' A Null GLAccount selects the first account in the account combo. Any exception from that,
      ' such as an empty list rejecting index 0, is swallowed.
      If IsDBNull(VendorYTDBindingSource.Current("GLAccount")) Then
        Try
          UsrAcct1.ComboBox1.SelectedIndex = 0
        Catch ex As Exception

        End Try
      End If



      ' A Null Terms code is replaced with 3 ("Due on Receipt") and written into the row, so it is
      ' saved with the next update.
      If IsDBNull(VendorYTDBindingSource.Current("Terms")) Then
        VendorYTDBindingSource.Current("Terms") = 3
      End If


      ' Codes outside 0–6 leave cmbTerms showing its previous text.
      Select Case VendorYTDBindingSource.Current("Terms")
        Case 0
          cmbTerms.Text = "Other"
        Case 1
          cmbTerms.Text = "1% Net 30"
        Case 2
          cmbTerms.Text = "2% Net 30"
        Case 3
          cmbTerms.Text = "Due on Receipt"
        Case 4
          cmbTerms.Text = "Net 15"
        Case 5
          cmbTerms.Text = "Net 30"
        Case 6
          cmbTerms.Text = "Net 60"

      End Select

    End If
    ' The totals are refreshed even when no YTD row is current.
    UpdateCYFYTotals()

  End Sub

  Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
    Addvendor()

  End Sub

  ''' <summary>
  ''' While an unsaved new vendor exists, the tabs and Add are locked and the warning and Cancel are
  ''' shown. Delete, Save and ToolStripButton2 each need at least one vendor in the list.
  ''' </summary>
  Sub enablebuttons()
    lblWarn.Visible = bIsNew
    TabControl1.Enabled = Not bIsNew
    BindingNavigatorAddNewItem.Enabled = Not bIsNew
    btnCancel.Enabled = bIsNew
    BindingNavigatorDeleteItem.Enabled = VendorBindingSource.Count > 0
    VendorBindingNavigatorSaveItem.Enabled = VendorBindingSource.Count > 0
    ToolStripButton2.Enabled = VendorBindingSource.Count > 0
  End Sub

  Sub Addvendor()
    bIsNew = True
    SplitContainer2.Enabled = True
    Dim id As Guid = Guid.NewGuid
    ' The new row has its ID as it is added: Mono binds the relations' sources to it at once and
    ' doesn't follow the ID set after, so with a Null ID they list every policy of no vendor (the
    ' tenants'), whose text stays in the boxes once the list is emptied.
    _2008dataDataSet.Vendor.IDColumn.DefaultValue = id

    ' Moving Position to the new row makes every Current assignment below hit the new vendor.
    VendorBindingSource.Position = VendorBindingSource.IndexOf(VendorBindingSource.AddNew())
    VendorBindingSource.Current("ID") = id



    ' New vendors start as "Available Globally": Status -1 with both scope keys empty. Setting
    ' ComboBox1.Text below runs its handler, which writes those same values.
    VendorBindingSource.Current("Status") = -1
    VendorBindingSource.Current("Property_ID") = Guid.Empty
    VendorBindingSource.Current("Group_ID") = Guid.Empty

    enablebuttons()


    Me.ComboBox1.Text = "Available Globally"

    'Add YTD records for each checkbook

    Dim myRow As Data.DataRowView

    Dim cbid As Guid

    ' Creates one YTD row per checkbook in frmMain's list, keyed on that checkbook and the new
    ' vendor. With three checkbooks, three rows are added.
    For Each myRow In frmMain.CheckBookBindingSource
      cbid = myRow.Item("ID")
      AddVendorYTD(cbid, id, "")
    Next
    AddAllUserFields(VendorBindingSource.Current, "Vendor")
    ' Under Mono the sources bound to the relations of an empty vendor list lose their relation
    ' and list the vendors themselves, and the first row added doesn't restore it; set it again.
    VendorYTDBindingSource.DataMember = "Vendor_VendorYTD"
    VendorInsuranceBindingSource.DataMember = "Vendor_Insurance"
    InsuranceBindingSource.DataMember = "Vendor_Insurance"


  End Sub

  Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
    DeleteVendor()

  End Sub
  Sub DeleteVendor()
    bIsNew = False

    ' Each child source is filtered to the vendor's ID and its rows are deleted while the vendor
    ' is still current, because the filter value comes from VendorBindingSource.Current.
    VendorYTDBindingSource.Filter = "Vendor_ID ='" & VendorBindingSource.Current("ID").ToString & "'"
    For Each myRow As Data.DataRowView In VendorYTDBindingSource
      myRow.Delete()
    Next
    UserFieldsBindingSource.Filter = "Vendor_ID ='" & VendorBindingSource.Current("ID").ToString & "'"
    For Each myRow As Data.DataRowView In UserFieldsBindingSource
      myRow.Delete()
    Next

    InsuranceBindingSource.Filter = "Vendor_ID ='" & VendorBindingSource.Current("ID").ToString & "'"
    For Each myRow As Data.DataRowView In InsuranceBindingSource
      myRow.Delete()
    Next
    AttachmentsBindingSource.Filter = "Vendor_ID ='" & VendorBindingSource.Current("ID").ToString & "'"
    For Each myRow As Data.DataRowView In AttachmentsBindingSource
      myRow.Delete()
    Next

    VendorBindingSource.RemoveCurrent()
    ValidateActive(Me)
    InsuranceBindingSource.EndEdit()
    AttachmentsBindingSource.EndEdit()
    UserFieldsBindingSource.EndEdit()
    VendorYTDBindingSource.EndEdit()
    VendorBindingSource.EndEdit()

    ' The child tables are saved before the Vendor table, so their deletions reach the database
    ' before the vendor row's deletion.
    Me.AttachmentsTableAdapter.Update(Me._2008dataDataSet.Attachments)
    Me.InsuranceTableAdapter.Update(Me._2008dataDataSet.Insurance)
    Me.UserFieldsTableAdapter.Update(Me._2008dataDataSet.UserFields)
    Me.VendorYTDTableAdapter.Update(Me._2008dataDataSet.VendorYTD)

    Me.VendorTableAdapter.Update(Me._2008dataDataSet.Vendor)
    ' The child tables are reloaded from the database after saving; the Vendor table itself is not
    ' refilled here.
    Me.UserFieldsTableAdapter.Fill(Me._2008dataDataSet.UserFields)
    Me.InsuranceTableAdapter.Fill(Me._2008dataDataSet.Insurance)
    Me.UserFieldsTableAdapter.Fill(Me._2008dataDataSet.UserFields)
    Me.VendorYTDTableAdapter.Fill(Me._2008dataDataSet.VendorYTD)
    Me.AttachmentsTableAdapter.Fill(Me._2008dataDataSet.Attachments)
    Try
      ' Testing the My.Forms backing field avoids creating a check form just to refresh it. An
      ' open check form gets its vendor and YTD tables reloaded, and any error there is ignored.
      If Not My.Forms.m_frmCheck Is Nothing Then
        frmCheck.VendorTableAdapter.Fill(frmCheck._2008dataDataSet.Vendor)
        frmCheck.VendorYTDTableAdapter.Fill(frmCheck._2008dataDataSet.VendorYTD)

      End If
    Catch ex As Exception

    End Try

    ' Add is re-enabled because bIsNew was cleared at the start of the delete.
    BindingNavigatorAddNewItem.Enabled = True

  End Sub
  Private Sub ToolStripComboBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.Click

  End Sub

  Private Sub ToolStripComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.SelectedIndexChanged
    ' Any change of selection in this toolbar combo redraws the ledger through DisplayLedger.
    DisplayLedger()
  End Sub

End Class
