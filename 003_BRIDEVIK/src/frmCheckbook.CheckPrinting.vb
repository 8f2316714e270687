' Event handlers and setup code for the checkbook maintenance form, working through binding
' sources whose current checkbook row supplies the ID used as the group key for other accounts,
' default-account pickers and deletions. Most check-layout controls call UpdateCheck on every
' change, so the check preview is redrawn while the user edits. The form's other handlers add or
' delete extra accounts, open receipt, check and report views through frmMain, search the
' checkbook grid, and pick a template or another database as the source that ChangeDef reacts to.
' SetDefaultInterface configures every default-account picker for the current checkbook and locks
' editing in the Express edition. Some handlers share form state: SelectedPos links the grid
' search to its Enter key, and bEditCam or bEditUser are raised when their panels open.
Partial Public Class frmCheckbook
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one OtherAccts row from the account picked in UsrAcct1, attaches it to the current
    ''' checkbook, and flags it with a type chosen from ComboBox3. It then writes it to the database
    ''' at once and hides the panel.
    ''' </summary>
    Private Sub btnOkOther_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOkOther.Click
        Dim AcctType As String
        ' AddNew returns the new row view, and IndexOf finds its index so Position can move to it.
        ' Without this, the Current assignments below would land on whatever row was current
        ' before.
        OtherAcctsBindingSource.Position = OtherAcctsBindingSource.IndexOf(OtherAcctsBindingSource.AddNew())
        ' The key is created on the client, so the row has its ID before it ever reaches the
        ' database.
        OtherAcctsBindingSource.Current("ID") = Guid.NewGuid
        ' Group_ID ties the account to the checkbook that is current on the form, as the delete
        ' handler's DeleteCAMFields call also uses that ID.
        OtherAcctsBindingSource.Current("Group_ID") = CheckBookBindingSource.Current("ID")
        OtherAcctsBindingSource.Current("Account") = UsrAcct1.Account
        OtherAcctsBindingSource.Current("Description") = UsrAcct1.Description

        ' Maps the combo's exact display text to the name of a Boolean column. Text that matches
        ' none of the three cases leaves AcctType as Nothing.
        Select Case ComboBox3.Text
            Case Is = "Management Accounts"
                AcctType = "Management"
            Case Is = "Operating Statement Accounts"
                AcctType = "Statements"
            Case Is = "Balance Sheet Accounts"
                AcctType = "Balance"
        End Select
        ' With no type, CancelEdit drops the pending new row, so no row with an ID and account but
        ' no type flag is ever committed. The panel stays open so the user can choose again.
        If AcctType Is Nothing Then
            OtherAcctsBindingSource.CancelEdit()
            Exit Sub
        End If
        ' For example, "Balance Sheet Accounts" gives AcctType "Balance", so Current("Balance") =
        ' True. The other two flag columns keep the values the new row received from AddNew.
        OtherAcctsBindingSource.Current(AcctType) = True

        ' EndEdit must come before Update: until it runs, the added row is still a pending edit
        ' and the adapter would not send it.
        OtherAcctsBindingSource.EndEdit()


        ' Update sends every pending change in the OtherAccts table, not only the row added here.
        OtherAcctsTableAdapter.Update(Me._2008dataDataSet.OtherAccts)
        OtherAcctsBindingSource.ResetBindings(False)
        pnlOther.Visible = False

    End Sub

    Private Sub btnCancelOther_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelOther.Click
        pnlOther.Visible = False
    End Sub

    Private Sub GLBindingsource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GLBindingsource.CurrentChanged

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        frmMain.DisplayReports("Financial", "", "", False, -1, -1, -1, False)
    End Sub


    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMain.DisplayPost("Receivables")
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMain.DisplayPost("Charges and Credits")

    End Sub

    Private Sub cmbCharge_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ChecksDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ChecksDataGridView.CellContentClick

    End Sub

    Private Sub ReceiptsDataGridView_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ReceiptsDataGridView.CellContentDoubleClick

        ' The receipt ID is read from the binding source's current row, not from e.RowIndex.
        GetReceipt(ReceiptsBindingSource.Current("ID"))
    End Sub

    Private Sub ChecksDataGridView_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ChecksDataGridView.CellContentDoubleClick
        GetDisbursements(FKCheckBookChecksBindingSource.Current("ID"))

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDrill2.Click
        ' Opens the check view for the current row of FKCheckBookChecksBindingSource, in the same
        ' way the double-click handler above passes that row's ID to GetDisbursements.
        frmMain.DisplayCheck("All", False, FKCheckBookChecksBindingSource.Current("ID"))
    End Sub

    Private Sub btnDrill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDrill.Click
        GetReceipt(ReceiptsBindingSource.Current("ID"))
    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        displayreceipts()
    End Sub

    Private Sub ToolStripComboBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.Click

    End Sub
    Private Sub ToolStripComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.SelectedIndexChanged
        displayChecks()
    End Sub


    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        frmMain.DisplayReports("Receivables", "AllReceipts", "", False, -1, -1, -1, False)
    End Sub

    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        frmMain.DisplayReports("Payables", "Disbursements", "", False, -1, -1, -1, False)
    End Sub

    Private Sub txtCalc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lblCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub OtherAcctsDataGridView_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OtherAcctsDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Prepares the UsrAcct3 picker to list all account types for the current checkbook, with
    ''' Guid.Empty as the property ID, before showing pnlCAM. bEditCam records that the panel was
    ''' opened for editing.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        UsrAcct3.Type = usrAcct.uType.All
        UsrAcct3.GroupID = CheckBookBindingSource.Current("ID")
        UsrAcct3.PropertyID = Guid.Empty

        bEditCam = True
        pnlCAM.Visible = True
    End Sub

    Private Sub UsrAcct2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsrAcct2.Load

    End Sub

    Private Sub UsrAcct2_ValueChanged(ByVal Acct As String, ByVal Desc As String) Handles UsrAcct2.ValueChanged

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        pnlCustom.Visible = True
        bEditUser = True

    End Sub

    Private Sub BindingNavigator4_RefreshItems(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigator4.RefreshItems

    End Sub


    Private Sub pnlCAM_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlCAM.Paint

    End Sub

    ''' <summary>
    ''' MasterID is read from the current OtherAccts row first, because the refill afterwards
    ''' replaces the table's rows. Deletion is done by DeleteCAMFields using the checkbook ID and
    ''' that MasterID, and Fill then reloads the table so the grid shows the result.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem2.Click
        Dim MasterID As Integer

        MasterID = OtherAcctsBindingSource.Current("MasterID")
        DeleteCAMFields(CheckBookBindingSource.Current("ID"), MasterID)
        OtherAcctsTableAdapter.Fill(Me._2008dataDataSet.OtherAccts)
    End Sub

    Private Sub pnlMicr_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub BTNJE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMain.DisplayPost("Journals")
    End Sub

    Private Sub BindingNavigator6_RefreshItems(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigator6.RefreshItems

    End Sub

    Private Sub DescriptionLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub GroupBox9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox9.Enter

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Save()
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripLabel8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel8.Click

    End Sub

    Private Sub BindingNavigator5_RefreshItems(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigator5.RefreshItems

    End Sub

    Private Sub frmCheckbook_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize

    End Sub

    ''' <summary>
    ''' Each of these field handlers only calls UpdateCheck, so the check preview is rebuilt on
    ''' every keystroke or value change.
    ''' </summary>
    Private Sub txtName_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub txtTitle_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub txtAdd1_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub txtAdd2_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub txtMisc_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub txtBankName_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBankName.TextChanged
        UpdateCheck()
    End Sub

    Private Sub txtBankAdd1_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBankAdd1.TextChanged
        UpdateCheck()
    End Sub

    Private Sub txtBankadd2_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBankadd2.TextChanged
        UpdateCheck()

    End Sub

    ''' <summary>
    ''' The selected index (0 for the first item in cmbPos) is stored in Place_Check_Number before
    ''' UpdateCheck runs, so the redraw sees the new position.
    ''' </summary>
    Private Sub cmbPos_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPos.SelectedIndexChanged
        FKCheckBookMICRBindingSource.Current("Place_Check_Number") = cmbPos.SelectedIndex
        UpdateCheck()
    End Sub

    Private Sub NumericUpDown9_ValueChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown9.ValueChanged
        UpdateCheck()
    End Sub

    Private Sub cmbFont_SelectedIndexChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFont.SelectedIndexChanged
        UpdateCheck()
    End Sub

    Private Sub udFont_ValueChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles udFont.ValueChanged
        UpdateCheck()
    End Sub

    Private Sub CheckBox1_CheckedChanged_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        UpdateCheck()
    End Sub

    Private Sub On_Us_NumberTextBox_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub Transit_NumberTextBox_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub Bank_ABA_NumberTextBox_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub ShowIndicatorCheckBox_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        lblIndicator.Visible = ShowIndicatorCheckBox.Checked
        UpdateCheck()
    End Sub

    Public Sub ChangePrintStatus()
    End Sub

    ''' <summary>
    ''' The guard stops the handler from indexing a current row that does not exist.
    ''' </summary>
    Private Sub cmbPrinting_SelectedIndexChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPrinting.SelectedIndexChanged
        If IsNothing(CheckBookBindingSource.Current) Then Exit Sub
        ' The first "=" assigns and the second compares, so PrintChecks becomes True only for the
        ' exact text "Computer Generated" and False for any other selection.
        CheckBookBindingSource.Current("PrintChecks") = cmbPrinting.Text = "Computer Generated"
        ChangePrintStatus()

    End Sub

    Private Sub Label91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub UsrAcct4_ValueChanged(ByVal Acct As String, ByVal Desc As String)
        FKCheckBookMICRBindingSource.Current("Account") = Acct

    End Sub

    ''' <summary>
    ''' While bChanging is True, the selected style is not written back into the MICR row, but the
    ''' display is still refreshed.
    ''' </summary>
    Private Sub cmbCheckStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCheckStyle.SelectedIndexChanged
        If bChanging = False Then
            FKCheckBookMICRBindingSource.Current("Check_Style") = GetCheckIndex()
        End If


        ChangeCheckDisplay()
        ' Contains is case-sensitive, so only styles whose text includes "MICR" in capitals
        ' disable Print_Check_NumberCheckBox.
        Print_Check_NumberCheckBox.Enabled = Not cmbCheckStyle.Text.Contains("MICR")

    End Sub

    Private Sub UsrAcct4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The caption mirrors the box state as "Yes" or "No", and lblIndicator follows it before the
    ''' preview is redrawn.
    ''' </summary>
    Private Sub ShowIndicatorCheckBox_CheckedChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowIndicatorCheckBox.CheckedChanged
        If ShowIndicatorCheckBox.Checked = True Then
            ShowIndicatorCheckBox.Text = "Yes"
        Else
            ShowIndicatorCheckBox.Text = "No"
        End If
        lblIndicator.Visible = ShowIndicatorCheckBox.Checked
        UpdateCheck()
    End Sub


    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged

    End Sub

    Private Sub ToolStripButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub ToolStripButton23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Calls Save before printing and passes the current MICR row's Account text and the row itself
    ''' to PrintCheck with reportDocument1.
    ''' </summary>
    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        Save()
        PrintCheck(FKCheckBookMICRBindingSource.Current("Account").ToString, CType(FKCheckBookMICRBindingSource.Current, DataRowView), reportDocument1, False, True, "", "", 0, 0)

    End Sub

    Private Sub SplitContainer11_Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer11.Paint

    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAccount.Click

    End Sub

    ''' <summary>
    ''' Chooses a tab page by its key from the node's text, so only the nodes "Account", "Bank" and
    ''' "Settings" change the tab. Any other node does nothing.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        Select Case e.Node.Text
            Case Is = "Account"
                TabControl3.SelectTab(TabControl3.TabPages.Item("tbAccount"))
            Case Is = "Bank"
                TabControl3.SelectTab(TabControl3.TabPages.Item("tbBank"))
            Case Is = "Settings"
                TabControl3.SelectTab(TabControl3.TabPages.Item("tbSettings"))
        End Select
    End Sub

    Private Sub Label92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Makes the same PrintCheck call as btnTest_Click, but without calling Save first.
    ''' </summary>
    Private Sub btnMicrTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMicrTest.Click
        PrintCheck(FKCheckBookMICRBindingSource.Current("Account").ToString, CType(FKCheckBookMICRBindingSource.Current, DataRowView), reportDocument1, False, True, "", "", 0, 0)

    End Sub

    Private Sub txtName_TextChanged_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        UpdateCheck()
    End Sub

    Private Sub txtTitle_TextChanged_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTitle.TextChanged
        UpdateCheck()

    End Sub

    Private Sub txtAdd1_TextChanged_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAdd1.TextChanged
        UpdateCheck()
    End Sub

    Private Sub txtAdd2_TextChanged_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAdd2.TextChanged
        UpdateCheck()
    End Sub

    Private Sub txtMisc_TextChanged_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMisc.TextChanged
        UpdateCheck()
    End Sub


    Private Sub On_Us_NumberTextBox_TextChanged_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles On_Us_NumberTextBox.TextChanged
        UpdateCheck()
    End Sub

    Private Sub Bank_ABA_NumberTextBox_TextChanged_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bank_ABA_NumberTextBox.TextChanged
        UpdateCheck()
    End Sub

    Private Sub Transit_NumberTextBox_TextChanged_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Transit_NumberTextBox.TextChanged
        UpdateCheck()
    End Sub


    Private Sub ToolStripTextBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox3.Click

    End Sub

    ''' <summary>
    ''' SelectedPos is set only when a search finds a match, so Enter moves to the row found by the
    ''' last successful search. The value -1 means no search has matched yet.
    ''' </summary>
    Private Sub ToolStripTextBox3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox3.KeyDown
        If e.KeyCode = Keys.Enter Then
            If SelectedPos > -1 Then CheckBookDataGridView.Rows(SelectedPos).Cells(0).Selected = True
        End If
    End Sub

    ''' <summary>
    ''' A case-insensitive substring search over column 0 that selects the first matching row in
    ''' grid order. For example, typing "oak" matches "Main Oak Account", because both sides are
    ''' upper-cased. Empty text matches the first row, since any string contains "".
    ''' </summary>
    Private Sub ToolStripTextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox3.TextChanged
        Dim i As Integer = 0
        Dim test As Object = 0
        Dim row As DataGridViewRow
        Dim Desc As String

        ' Clears the old highlight first, so the earlier match does not stay selected next to the
        ' new one.
        If CheckBookDataGridView.SelectedRows.Count > 0 Then CheckBookDataGridView.SelectedRows(0).Selected = False

        For Each row In CheckBookDataGridView.Rows
            ' Convert.ToString turns Nothing or DBNull into an empty string, so empty cells can be
            ' searched without an exception.
            Desc = Convert.ToString(row.Cells(0).Value)

            If Desc.ToUpper.Contains(ToolStripTextBox3.Text.ToUpper) Then

                ' The counter i advances in step with the For Each, which walks Rows in index
                ' order, so i is the matching row's index.
                CheckBookDataGridView.Rows(i).Selected = True
                SelectedPos = i
                Exit For
            End If
            i += 1
        Next
    End Sub

    ''' <summary>
    ''' Lets the user pick a chart-of-accounts template from the "CA" folder under guTemplatePath. A
    ''' chosen path goes into txtPath, whose TextChanged handler calls ChangeDef.
    ''' </summary>
    Private Sub btnBrowseNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseNew.Click


        With OpenFileDialog1
            .InitialDirectory = System.IO.Path.Combine(guTemplatePath, "CA")
            .CheckFileExists = True
            .SupportMultiDottedExtensions = False
            .Multiselect = False
            .Title = "Import Chart of Accounts Template"
            .AddExtension = True
            .Filter = "C/A Template (*.CA)|*.CA"
            ' FileName is cleared before the dialog opens, so a cancelled dialog leaves it "" and
            ' txtPath keeps its old value.
            .FileName = ""
            .ShowDialog()
            If .FileName <> "" Then
                txtPath.Text = .FileName

            End If
        End With
    End Sub


    Private Sub txtPath_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPath.TextChanged
        ChangeDef()
    End Sub

    ''' <summary>
    ''' Opens another database with DAO and fills cmbDefOtherck with the non-null Checkbook_name
    ''' values from its Checkbook table, in recordset order.
    ''' </summary>
    Private Sub btnCKBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCKBrowse.Click
        Dim db As DAO.Database
        Dim dbe As DAO.DBEngine
        With OpenFileDialog1
            .InitialDirectory = guDataPath
            .CheckFileExists = True
            .SupportMultiDottedExtensions = False
            .Multiselect = False
            .Title = "Import Chart of Accounts From Another Database"
            .AddExtension = True
            .Filter = "BRIDEVIK 10 Database (*.mdb)|*.mdb"
            .FileName = ""
            .ShowDialog()
            If .FileName <> "" Then
                ' Setting txtCKPath.Text runs ChangeDef through txtCKPath_TextChanged before the
                ' list below is reloaded. Selecting the first item later runs it again through
                ' cmbDefOtherck_SelectedIndexChanged.
                txtCKPath.Text = .FileName
                dbe = New DAO.DBEngine
                ' SystemDB names the workgroup information file and is set before any database is
                ' opened. A relative name like this resolves against the process's current
                ' directory.
                dbe.SystemDB = "system.mdw"
                db = dbe.OpenDatabase(.FileName)
                Dim rset As DAO.Recordset
                ' The Finally block closes the database even if reading the recordset throws. The
                ' exception itself still propagates to the caller.
                Try

                If Not db Is Nothing Then
                    rset = db.OpenRecordset("Checkbook")
                    If Not rset Is Nothing Then
                        cmbDefOtherck.Items.Clear()
                        While Not rset.EOF
                            If IsDBNull(rset.Fields("Checkbook_name").Value) = False Then
                                cmbDefOtherck.Items.Add(rset.Fields("Checkbook_name").Value)
                            End If
                            rset.MoveNext()
                        End While
                        ' Selecting the first name makes the combo show a source checkbook
                        ' straight away whenever the table has at least one name.
                        If cmbDefOtherck.Items.Count > 0 Then cmbDefOtherck.SelectedIndex = 0

                    Else
                        MsgBox("This may not be an BRIDEVIK 10 database. Please select another file and try again.", MsgBoxStyle.OkOnly, "Create New Checkbook")
                    End If
                    rset.Close()
                    rset = Nothing
                End If
                Finally
                    If Not db Is Nothing Then db.Close()
                End Try
                db = Nothing
                dbe = Nothing

            End If
        End With
    End Sub


    Private Sub CheckBookBindingNavigator_RefreshItems(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBookBindingNavigator.RefreshItems

    End Sub

    Private Sub cmbDefCK_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDefCK.SelectedIndexChanged
        ChangeDef()
    End Sub


    Private Sub cmbDefOtherck_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDefOtherck.SelectedIndexChanged
        ChangeDef()

    End Sub

    Private Sub txtCKPath_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCKPath.TextChanged
        ChangeDef()
    End Sub

    ''' <summary>
    ''' Opens the email form as an MDI child of frmMain, with its recipient filled from TextBox3.
    ''' </summary>
    Private Sub btnEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmail.Click
        Dim frm As New frmEmail
        With frm
            frm.MdiParent = frmMain
            frm.txtTo.Text = TextBox3.Text

            frm.Show()

        End With

    End Sub

    Private Sub TextBox3_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        btnEmail.Enabled = My.Settings.EmailEnabled And TextBox3.Text.Contains("@") And TextBox3.Text.Contains(".")
    End Sub



    ''' <summary>
    ''' Points every default-account picker at the current checkbook, using its ID as GroupID and
    ''' Guid.Empty as PropertyID. Where a picker depends on the OpenAccounts setting, True lets it
    ''' list all non-total accounts and False limits it to one account class. It does nothing when
    ''' there is no current checkbook.
    ''' </summary>
    Public Sub SetDefaultInterface()
        Dim AllowEdit As Boolean
        Dim ckGroupID, PropertyID As Guid

        If CheckBookBindingSource.Current Is Nothing Then Exit Sub
        ckGroupID = New Guid
        PropertyID = New Guid
        ckGroupID = CheckBookBindingSource.Current("ID")
        PropertyID = Guid.Empty

        If gSerialrecord.Edition <> Edition.EXPRESS Then
            Label112.Text = "Identify the account numbers used for transactions throughout BRIDEVIK. "

        Else
            Label112.Text = "Defaults cannot be changed in the Express Edition of BRIDEVIK. "
        End If
        ' AllowEdit is False only in the Express edition, and that one value drives both the label
        ' text and the enabled state of the structure controls below.
        AllowEdit = gSerialrecord.Edition <> Edition.EXPRESS
        Label121.Text = "The Structure determines defaults for processing and reporting."
        If AllowEdit = False Then Label121.Text &= vbCrLf & "It cannot be changed in BRIDEVIK Express Edition."
        numdigits.Enabled = AllowEdit

        ' These are the low and high account-number bounds for the five account classes, locked
        ' together with numdigits.
        Assets_LowTextBox.Enabled = AllowEdit
        Liab_LowTextBox.Enabled = AllowEdit
        Equity_LowTextBox.Enabled = AllowEdit
        Income_LowTextBox.Enabled = AllowEdit
        Expense_LowTextBox.Enabled = AllowEdit

        Assets_HighTextBox.Enabled = AllowEdit
        Liab_HighTextBox.Enabled = AllowEdit
        Equity_HighTextBox.Enabled = AllowEdit
        Income_HighTextBox.Enabled = AllowEdit
        Expense_HighTextBox.Enabled = AllowEdit

        ToolStrip1.Enabled = gSerialrecord.Edition <> Edition.EXPRESS

        UARental.PropertyID = PropertyID
        UARental.GroupID = ckGroupID
        If My.Settings.OpenAccounts = True Then
            UARental.Type = usrAcct.uType.AllButTotals
        Else
            UARental.Type = usrAcct.uType.Income
        End If
        ' Only UARental's Enable is taken straight from the edition. The pickers after it copy
        ' UARental.Enabled, which is the control's Enabled property, not the Enable value assigned
        ' here.
        UARental.Enable = gSerialrecord.Edition <> Edition.EXPRESS
        UALate.PropertyID = PropertyID
        UALate.GroupID = ckGroupID
        If My.Settings.OpenAccounts = True Then
            UALate.Type = usrAcct.uType.AllButTotals
        Else
            UALate.Type = usrAcct.uType.Income
        End If
        UALate.Enable = UARental.Enabled

        UAManagement.PropertyID = PropertyID
        UAManagement.GroupID = ckGroupID
        If My.Settings.OpenAccounts = True Then
            UAManagement.Type = usrAcct.uType.AllButTotals
        Else
            UAManagement.Type = usrAcct.uType.Expense
        End If
        UAManagement.Enable = UARental.Enabled

        UAWithdrawl.PropertyID = PropertyID
        UAWithdrawl.GroupID = ckGroupID
        UAWithdrawl.Type = usrAcct.uType.All
        UAWithdrawl.Enable = UARental.Enabled

        UARetainedEarnings.PropertyID = PropertyID
        UARetainedEarnings.GroupID = ckGroupID
        UARetainedEarnings.Type = usrAcct.uType.AllButTotals
        UARetainedEarnings.Enable = UARental.Enabled

        UACurrent.PropertyID = PropertyID
        UACurrent.GroupID = ckGroupID
        UACurrent.Type = usrAcct.uType.AllButTotals
        UACurrent.Enable = UARental.Enabled

        UALMRent.PropertyID = PropertyID
        UALMRent.GroupID = ckGroupID
        UALMRent.Type = usrAcct.uType.AllButTotals
        UALMRent.Enable = UARental.Enabled

        UAPetCleaning.PropertyID = PropertyID
        UAPetCleaning.GroupID = ckGroupID
        UAPetCleaning.Type = usrAcct.uType.AllButTotals
        UAPetCleaning.Enable = UARental.Enabled

        UASecurity.PropertyID = PropertyID
        UASecurity.GroupID = ckGroupID
        If My.Settings.OpenAccounts = True Then
            UASecurity.Type = usrAcct.uType.AllButTotals
        Else
            UASecurity.Type = usrAcct.uType.Liability
        End If
        UASecurity.Enable = UARental.Enabled

        UARetainedDeposit.PropertyID = PropertyID
        UARetainedDeposit.GroupID = ckGroupID
        If My.Settings.OpenAccounts = True Then
            UARetainedDeposit.Type = usrAcct.uType.AllButTotals
        Else
            UARetainedDeposit.Type = usrAcct.uType.Income
        End If
        UARetainedDeposit.Enable = UARental.Enabled

        UAAP.PropertyID = PropertyID
        UAAP.GroupID = ckGroupID
        If My.Settings.OpenAccounts = True Then
            UAAP.Type = usrAcct.uType.AllButTotals
        Else
            UAAP.Type = usrAcct.uType.Liability
        End If
        UAAP.Enable = UARental.Enabled

        UAAR.PropertyID = PropertyID
        UAAR.GroupID = ckGroupID
        If My.Settings.OpenAccounts = True Then
            UAAR.Type = usrAcct.uType.AllButTotals
        Else
            UAAR.Type = usrAcct.uType.Assets
        End If
        UAAR.Enable = UARental.Enabled

        UATax.PropertyID = PropertyID
        UATax.GroupID = ckGroupID
        UATax.Type = usrAcct.uType.AllButTotals
        UATax.Enable = UARental.Enabled

        ' UACash gets its group, property and type here but no Enable setting, because
        ' btnAddCash_Click and btnCancelCash_Click switch it on and off.
        UACash.PropertyID = PropertyID
        UACash.GroupID = ckGroupID
        UACash.Type = usrAcct.uType.AllButTotals

        UADepCash.PropertyID = PropertyID
        UADepCash.GroupID = ckGroupID
        UACash.Type = usrAcct.uType.AllButTotals
        ' The deposit-cash picker is always limited to asset accounts, whatever the OpenAccounts
        ' setting.
        UADepCash.Type = usrAcct.uType.Assets
        UADepCash.Enable = UARental.Enabled

        UAPrepayment.PropertyID = PropertyID
        UAPrepayment.GroupID = ckGroupID
        UAPrepayment.Type = usrAcct.uType.AllButTotals
        UAPrepayment.Enable = UARental.Enabled

    End Sub

    ''' <summary>
    ''' Switches the cash section into add mode: the picker and its label appear, Save and Cancel
    ''' are enabled, and Add and Delete are disabled until one of those is clicked.
    ''' </summary>
    Private Sub btnAddCash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label127.Visible = True
        UACash.Visible = True
        UACash.Enable = True
        btnAddCash.Enabled = False
        btnSaveCash.Enabled = True
        btnCancelCash.Enabled = True
        btnDelete.Enabled = False

    End Sub

    ''' <summary>
    ''' Reverses every change made by btnAddCash_Click, control by control.
    ''' </summary>
    Private Sub btnCancelCash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label127.Visible = False
        UACash.Visible = False
        UACash.Enable = False
        btnAddCash.Enabled = True
        btnSaveCash.Enabled = False
        btnCancelCash.Enabled = False
        btnDelete.Enabled = True

    End Sub

    ''' <summary>
    ''' Saves the picked cash account by setting DefaultCash on the GL row whose Account equals
    ''' UACash.Account. Whether a row is found or not, the buttons return to their idle state.
    ''' </summary>
    Private Sub ToolStripButton24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim index As Integer

        Label127.Visible = False
        UACash.Visible = False
        UACash.Enable = False
        ' Find returns the row's index in the binding source's own view, or -1 when no row
        ' matches. In that case nothing is written, and only this found row's flag is changed
        ' here.
        index = GLAcctsBindingSource.Find("Account", UACash.Account)
        If index > -1 Then
            GLAcctsBindingSource.Position = index
            GLAcctsBindingSource.Current("DefaultCash") = True
            GLAcctsBindingSource.EndEdit()
            ' EndEdit commits the flag before Update writes the GLAccts changes. ResetBindings
            ' then refreshes both the defaults and GL bindings so the bound controls show the
            ' saved value.
            GlAcctsTableAdapter.Update(Me._2008dataDataSet.GLAccts)
            GLAcctsDataGridView.Update()
            DefaultsBindingSource.ResetBindings(False)
            GLAcctsBindingSource.ResetBindings(False)
        End If
        btnSaveCash.Enabled = False
        btnCancelCash.Enabled = False
        btnAddCash.Enabled = True
        btnDelete.Enabled = True


    End Sub

End Class
