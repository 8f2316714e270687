' Prepares the receipts form when it opens and keeps it in step with whichever receipt is current.
' The load handler points every table adapter at the shared connection and fills the dataset. It
' sets up the account pickers from the checkbook and property current in frmMain, docks the list
' views into one panel, and shows editing controls according to the user's Edit_Receivables right.
' The bLoad flag stays raised for the whole load so the CurrentChanged handler returns early
' instead of acting on half-filled data. When a receipt becomes current, its tenant is located
' and, for tenant receipts, its saved items are copied into the charge grid; CheckForDuplicates
' queries the database directly through DAO for an earlier receipt with the same check number.
Imports BRIDEVIK.modFieldValidation
Imports BRIDEVIK.modGeneral
Imports BRIDEVIK.modglfunctions
Imports BRIDEVIK.modStartup

Partial Public Class frmReceipts
    Inherits System.Windows.Forms.Form

    Private Sub Receipts_Load(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) _
    Handles MyBase.Load
        Dim ChkAcct As String

        ' Raised so ReceiptsBindingSource_CurrentChanged exits at once while the fills below move
        ' the current row; cleared again as the last step of this handler.
        bLoad = True
        ' Paired with ResumeLayout near the end so the many position, dock and visibility changes
        ' are laid out once.
        Me.SuspendLayout()
        ReadCurrencyText(Me)

        Label17.Text = "If you charge an NSF fee, enter it here then click 'Add Fee'. If you don't add a fee, click 'Skip Fee' to NSF without a fee."
        Label19.Text = "The default date is the date the receipt was originally posted.  You may want to change it to the current posting date."
        CenterPanel(Me, pnlNSF, 0.5)
        pnlNSF.Visible = False

        '2013
        cmbStatus.SelectedIndex = 2

        ' The spread panel takes the out-of-balance group box's place on the form and starts
        ' hidden.
        pnlSpread.Location = gbOutOfBalance.Location
        pnlSpread.Visible = False
        Label21.Text = "Spread Payment"

        Label16.Text = ""

        ' The receipt type list depends on the checkbook's business type: a condo gets three
        ' entries ending in Member Receipt, any other business gets four with the two tenant
        ' kinds.
        With ToolStripTextBox2
            .Items.Clear()
            .Items.Add("Miscellaneous Receipt")
            .Items.Add("Vendor Credit/Refund")
            If frmMain.CheckBookBindingSource.Current("Business") = uBusType.Condo Then
                .Items.Add("Member Receipt")
            Else
                .Items.Add("Short Term Tenant Receipt")
                .Items.Add("Tenant Receipt")
            End If
        End With

        ' Each adapter needs the connection string set before its Fill below.
        UnitTableAdapter.Connection.ConnectionString = DataConnection
        PropertyTableAdapter.Connection.ConnectionString = DataConnection
        VendorTableAdapter.Connection.ConnectionString = DataConnection
        TenantTableAdapter.Connection.ConnectionString = DataConnection
        OtherAcctsTableAdapter.Connection.ConnectionString = DataConnection
        ReceiptsTableAdapter.Connection.ConnectionString = DataConnection
        GLAcctsTableAdapter.Connection.ConnectionString = DataConnection
        ReceiptItemsTableAdapter.Connection.ConnectionString = DataConnection
        TChargeTableAdapter.Connection.ConnectionString = DataConnection

        ' Constraints are switched off before filling so the tables can be loaded one by one in
        ' this order without key or relation checks failing between partly filled tables.
        _2008dataDataSet.EnforceConstraints = False
        Me.VendorTableAdapter.Fill(Me._2008dataDataSet.Vendor)
        Me.TenantTableAdapter.Fill(Me._2008dataDataSet.Tenant)
        Me.OtherAcctsTableAdapter.Fill(Me._2008dataDataSet.OtherAccts)
        Me.ReceiptsTableAdapter.Fill(Me._2008dataDataSet.Receipts)
        Me.PropertyTableAdapter.Fill(Me._2008dataDataSet._Property)
        Me.GLAcctsTableAdapter.Fill(Me._2008dataDataSet.GLAccts)
        Me.UnitTableAdapter.Fill(Me._2008dataDataSet.Unit)
        Me.ReceiptItemsTableAdapter.Fill(Me._2008dataDataSet.ReceiptItems)
        Me.TChargeTableAdapter.Fill(Me._2008dataDataSet.TCharge)

        ' Receipts list by name, then newest post date, then highest check number within a date;
        ' because the check number is a sort key, retyping it can move a row, which
        ' ReceiptsBindingSource_ListChanged handles.
        ReceiptsBindingSource.Sort = "Tenant_Name ASC, PostDate DESC, Check_Nbr DESC"
        VendorBindingSource.Sort = "Vendor_Name ASC"

        ' Each account picker is scoped to the current checkbook and property; the cash picker
        ' offers default cash accounts, the others all accounts except totals.
        cmbCash.GroupID = frmMain.CheckBookBindingSource.Current("ID")
        cmbCash.PropertyID = frmMain.PropertyBindingSource.Current("ID")
        cmbCash.Type = usrAcct.uType.DefaultCash

        cmbOther.GroupID = frmMain.CheckBookBindingSource.Current("ID")
        cmbOther.PropertyID = frmMain.PropertyBindingSource.Current("ID")
        cmbOther.Type = usrAcct.uType.AllButTotals

        UsrAcct1.GroupID = frmMain.CheckBookBindingSource.Current("ID")
        UsrAcct1.PropertyID = frmMain.PropertyBindingSource.Current("ID")
        UsrAcct1.Type = usrAcct.uType.AllButTotals
        ' The three picker defaults come from GetDefaultAccount for the checkbook, one per account
        ' kind: last month, cleaning and security.
        UsrAcct1.Account = GetDefaultAccount(frmMain.CheckBookBindingSource.Current("ID"), AcctType.LastMonth)


        UsrAcct2.GroupID = frmMain.CheckBookBindingSource.Current("ID")
        UsrAcct2.PropertyID = frmMain.PropertyBindingSource.Current("ID")
        UsrAcct2.Type = usrAcct.uType.AllButTotals
        UsrAcct2.Account = GetDefaultAccount(frmMain.CheckBookBindingSource.Current("ID"), AcctType.Cleaning)

        UsrAcct3.GroupID = frmMain.CheckBookBindingSource.Current("ID")
        UsrAcct3.PropertyID = frmMain.PropertyBindingSource.Current("ID")
        UsrAcct3.Type = usrAcct.uType.AllButTotals
        UsrAcct3.Account = GetDefaultAccount(frmMain.CheckBookBindingSource.Current("ID"), AcctType.Security)

        UsrAcct5.GroupID = frmMain.CheckBookBindingSource.Current("ID")
        UsrAcct5.PropertyID = frmMain.PropertyBindingSource.Current("ID")
        UsrAcct5.Type = usrAcct.uType.DefaultCash
        ' The deposit cash account is preferred; only when it is null does the checkbook's general
        ' cash account become the default for UsrAcct5.
        If Not IsDBNull(frmMain.CheckBookBindingSource.Current("Acct_Dep_Cash")) Then
            ChkAcct = frmMain.CheckBookBindingSource.Current("Acct_Dep_Cash")
        Else
            ChkAcct = frmMain.CheckBookBindingSource.Current("Acct_Cash")
        End If
        UsrAcct5.Account = ChkAcct

        '2009
        If Not IsDBNull(frmMain.CheckBookBindingSource.Current("Acct_other_fees")) Then
            ' cmbOther keeps the picker's own default when the checkbook has no other-fees
            ' account.
            cmbOther.Account = frmMain.CheckBookBindingSource.Current("Acct_other_fees")
        End If
        If Not IsDBNull(frmMain.CheckBookBindingSource.Current("Acct_Rent_Income")) Then
            ' When the checkbook has no rent income account, PrepaidAccount keeps whatever value
            ' it already held.
            PrepaidAccount = frmMain.CheckBookBindingSource.Current("Acct_Rent_Income")
        End If

        ' Property names are listed in the order of frmMain's property binding source.
        cmbProperty.Items.Clear()
        For Each drv As DataRowView In frmMain.PropertyBindingSource
            cmbProperty.Items.Add(drv("Property_Name"))
        Next

        ' These five views share SplitContainer1.Panel1, each docked to fill it and hidden, so
        ' whichever one is made visible fills the panel.
        With VendorDataGridView
            .Parent = SplitContainer1.Panel1
            .Dock = DockStyle.Fill
            .Visible = False
        End With

        With ReceiptsDataGridView
            .Parent = SplitContainer1.Panel1
            .Dock = DockStyle.Fill
            .Visible = False
        End With

        With TenantDataGrid
            .Parent = SplitContainer1.Panel1
            .Dock = DockStyle.Fill
            .Visible = False
        End With

        With ReceiptsDataGridView1
            .Parent = SplitContainer1.Panel1
            .Dock = DockStyle.Fill
            .Visible = False
        End With

        With TreeView1
            .Parent = SplitContainer1.Panel1
            .Dock = DockStyle.Fill
            .Visible = False
        End With

        ' The default type text matches one of the entries added above for the same business type.
        If frmMain.CheckBookBindingSource.Current("Business") = uBusType.Condo Then
            ToolStripTextBox2.Text = "Member Receipt"
        Else
            ToolStripTextBox2.Text = "Tenant Receipt"
        End If
        cmbPmtType.Text = "Check"
        cmbType.Text = "Individual"

        Dim NewRowItem As New DataGridViewRow
        With NewRowItem
            ' When a tenant is current, charges are limited to that tenant's rows with
            ' poststatus=1; the grid itself is then emptied, so it shows nothing until rows are
            ' added.
            If TenantBindingSource.Current IsNot Nothing Then
                TChargeBindingSource.Filter = "Tenant_ID='" & TenantBindingSource.Current("ID").ToString & "' and poststatus=1"
            End If
        End With
        TChargeDataGridView.Rows.Clear()

        ' The sales tax default is applied only when set; otherwise nudTaxes keeps its designer
        ' value.
        If Not IsDBNull(frmMain.dbDefaultBindingSource.Current("SalesTax")) Then nudTaxes.Value = frmMain.dbDefaultBindingSource.Current("SalesTax")

        ' Without the Edit_Receivables right, all editing controls are hidden; reverse and NSF are
        ' also hidden while a new receipt is being entered.
        BindingNavigatorAddNewItem.Visible = gUser.Edit_Receivables
        btnCancel.Visible = gUser.Edit_Receivables
        ReceiptsBindingNavigatorSaveItem.Visible = gUser.Edit_Receivables
        btnSaveAndNew.Visible = gUser.Edit_Receivables
        btnEdit.Visible = gUser.Edit_Receivables
        BindingNavigatorDeleteItem.Visible = gUser.Edit_Receivables
        btnRev.Visible = gUser.Edit_Receivables And Not IsNew
        btnNSF.Visible = gUser.Edit_Receivables And Not IsNew
        BindingNavigatorSeparator1.Visible = gUser.Edit_Receivables

        ' The payment-type text box sits exactly over the payment-type combo.
        txtPaymentType.Location = cmbPmtType.Location


        ' Auto-posting is ticked only when the default is set and the user may post; a null
        ' default leaves it unticked.
        If Not IsDBNull(frmMain.dbDefaultBindingSource.Current("Autopost")) Then
            ckPost.Checked = frmMain.dbDefaultBindingSource.Current("Autopost") And gUser.Edit_Posting
        Else : ckPost.Checked = False
        End If
        ' ckPosting2 and ckPost now refer to the same check box object.
        ckPosting2 = ckPost
        ToolStripComboBox1.Text = "Current Month"
        ' The tree is filled only when SetNew is set.
        If SetNew Then FillTree()
        Me.ResumeLayout()
        bLoad = False
    End Sub

    Private Sub Check_NbrTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_NbrTextBox.TextChanged

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Check_NbrLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Check_AmtTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Check_AmtTextBox.TextChanged

    End Sub

    Private Sub Check_AmtLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub Cash_AcctTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Cash_AcctLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Refreshes the receipt-specific parts of the form whenever the current receipt changes, after
    ''' first disabling the NSF, reverse, cancel and delete buttons.
    ''' </summary>
    Private Sub ReceiptsBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiptsBindingSource.CurrentChanged
        Dim tind As Integer
        Dim CurType As Integer
        Dim bReadonly = False

        btnNSF.Enabled = False
        btnRev.Enabled = False
        btnCancel.Enabled = False
        BindingNavigatorDeleteItem.Enabled = False


        ' bReadonly is still False here, so this line hides btnEdit on every change of receipt.
        btnEdit.Visible = bReadonly And gUser.Edit_Receivables

        ' The buttons above stay disabled during load, for a new receipt and when the list is
        ' empty, because these exits come after them.
        If bLoad Or IsNew Then Exit Sub

        If ReceiptsBindingSource.Current Is Nothing Then Exit Sub

        CurType = 0
        CurType = ReceiptsBindingSource.Current("Type")

        ' The tenant filter is removed so Find searches every tenant; when no tenant has the
        ' receipt's Tenant_ID, Find returns -1 and the tenant position is left unchanged.
        TenantBindingSource.RemoveFilter()
        tind = TenantBindingSource.Find("ID", ReceiptsBindingSource.Current("Tenant_ID"))
        If tind > -1 Then : TenantBindingSource.Position = tind
        End If

        If ReceiptsBindingSource.Current("Type") = 2 Then
            'Tenant receipt
            ReceiptItemsBindingSource.Filter = "Receipt_ID ='" & ReceiptsBindingSource.Current("ID").ToString & "'"
            ' The grid is rebuilt from scratch from the receipt's saved items, with bSelecting
            ' raised while rows are added.
            TChargeDataGridView.Rows.Clear()
            ' As in SelectTenant, the saved items are shown as stored, with no currency format on the account.
            bSelecting = True
            ' Each saved item becomes one row with Amount and Received both set to the stored
            ' amount; cells 4, 5 and 6 are addressed by index and hold the item's account, type
            ' and id.
            For Each drv As DataRowView In ReceiptItemsBindingSource
                TChargeDataGridView.Rows.Add()
                With TChargeDataGridView.Rows(TChargeDataGridView.Rows.Count - 1)
                    .Cells("title").Value = drv("CAM_description").ToString
                    .Cells("Amount").Value = drv("CAM_Amount")
                    .Cells("Received").Value = drv("CAM_Amount")
                    .Cells(4).Value = drv("CAM_Account")
                    .Cells(5).Value = drv("Type")
                    .Cells(6).Value = drv("Id")
                End With
            Next
            bSelecting = False
            ' A null payment type selects index 1; otherwise the stored PmtType value is used
            ' directly as the combo index.
            If IsDBNull(ReceiptsBindingSource.Current("PmtType")) Then
                cmbPmtType.SelectedIndex = 1
            Else
                cmbPmtType.SelectedIndex = ReceiptsBindingSource.Current("PmtType")
            End If
        ElseIf ReceiptsBindingSource.Current("Type") = 0 Then
            'misc receipt
            If Not IsDBNull(ReceiptsBindingSource.Current("Other_Account")) Then
                cmbOther.Account = ReceiptsBindingSource.Current("Other_Account")
            End If
        End If

        ' Runs for every receipt type, including types other than 2 and 0, which have no branch
        ' above.
        UpdateFormat()
    End Sub

    ' A retyped check number moves the receipt in the sorted list; Mono's CurrencyManager stays on
    ' the position, now another receipt, where .NET's follows the receipt being edited.
    Private Sub ReceiptsBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles ReceiptsBindingSource.ListChanged
        ' For example, if the edited receipt sits at position 3 and the list reports it moved from
        ' 3 to 7, the position is set to 7 so the same receipt stays current.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemMoved AndAlso e.OldIndex = ReceiptsBindingSource.Position Then ReceiptsBindingSource.Position = e.NewIndex
    End Sub

    ''' <summary>
    ''' For a new receipt, choosing a type restarts the receipt as that type; for existing receipts
    ''' it refilters the list instead; neither happens while StartNewRunning is set.
    ''' </summary>
    Private Sub ToolStripTextBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox2.SelectedIndexChanged
        If IsNew And Not StartNewRunning Then
            StartNewReceipt(ToolStripTextBox2.Text)
        Else
            If Not StartNewRunning Then UpdateFilter()
        End If
        lblType.Text = ToolStripTextBox2.Text
    End Sub

    ''' <summary>
    ''' Each of these Validated handlers recomputes the distributed total after its amount field is
    ''' left.
    ''' </summary>
    Private Sub TextBox4_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TotalDistributed()
    End Sub

    Private Sub Amt_for_RentTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TotalDistributed()
    End Sub

    Private Sub Amt_for_Other_FeeTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TotalDistributed()
    End Sub

    Private Sub Amt_for_Other_ChgTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TotalDistributed()
    End Sub

    ''' <summary>
    ''' Returns True to let the receipt proceed and False only when a match is found and the user
    ''' answers No; cash and other payments, or a blank check number, skip the lookup and return
    ''' True.
    ''' </summary>
    Function CheckForDuplicates() As Boolean 'return true to continue
        '2014 this is called if a new Receipt the type is check or credit and Check_Nbr is not null
        '******this is a copy of another function dupchk in checks.vb*************
        Dim db As DAO.Database
        Dim rcd As DAO.Recordset
        Dim strCriteria As String
        Dim msg As String
        Dim x As Boolean
        ' The database is opened before the Try, so the Finally block below always has a database
        ' to close.
        db = guDBE.OpenDatabase(gBRIDEVIKDatabase)
        Try
        CheckForDuplicates = True

        If cmbPmtType.Text <> "Cash" And cmbPmtType.Text <> "Other" Then
            If Check_NbrTextBox.Text.Trim > "" Then
                ' Without a tenant ID, the receipt is matched by the typed name, with single
                ' quotes doubled for the SQL literal; with one, it is matched by Tenant_ID; in
                ' both cases only rows with PostStatus below 2 count.
                If IsDBNull(ReceiptsBindingSource.Current("Tenant_ID")) Then
                    'treat as vendor
                    Dim strname = Tenant_NameTextBox.Text.Trim.Replace("'", "''")
                    strCriteria = "Select * from receipts where Tenant_Name = '" _
                                  & strname & "' and Check_Nbr ='" _
                                  & Check_NbrTextBox.Text.Trim.Replace("'", "''") & "' and PostStatus <2"
                Else
                    strCriteria = "Select * from receipts where Tenant_ID = '" _
                              & ReceiptsBindingSource.Current("Tenant_ID").ToString _
                              & "' and Check_Nbr ='" _
                              & Check_NbrTextBox.Text.Trim.Replace("'", "''") & "' and PostStatus <2"
                End If
                rcd = db.OpenRecordset(strCriteria)
                ' Any count above zero is enough to treat the check number as already received.
                If rcd.RecordCount > 0 Then
                    msg = "The number '" & Check_NbrTextBox.Text.Trim _
                          & "' has already been received for " _
                          & Tenant_NameTextBox.Text _
                          & "." & vbCrLf & "Do you want to create another receipt with this duplicate number?"

                    ' x is True only when the user declines to create the duplicate.
                    x = MsgBox(msg, MsgBoxStyle.YesNo, "Duplicate " & cmbPmtType.Text & " Number") = MsgBoxResult.No
                    If x Then CheckForDuplicates = False
                End If

            End If
        End If
        Finally
        ' rcd is opened only when the lookup ran, so closing it is wrapped in its own Try whose
        ' Catch swallows the error; the database is then closed either way.
        Try
            rcd.Close()
        Catch
        End Try

        db.Close()
        rcd = Nothing
        db = Nothing
        End Try
    End Function

End Class
