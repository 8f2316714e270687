' Reconfigures the receipt form for the receipt type shown in ToolStripTextBox2, for whether the
' record is new (IsNew), and for the current receipt's PostStatus. UpdateFormat first resets a
' baseline of visibility and positions. It then works out a posting label and a CanPost flag, and
' branches on new versus existing and then on the exact receipt type to show, hide, lock and move
' controls. A final pass derives layout from SplitContainer2.SplitterDistance. Later assignments
' deliberately override earlier ones, so the order of statements matters. Group simply exposes the
' DefaultGroup field.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Imports System.Data.SqlClient
Imports BRIDEVIK.clsDBtype

Imports Microsoft.Office.Interop

Partial Public Class frmReceipts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the whole layout from scratch on each call, so it must run again whenever the
    ''' current record, IsNew or the receipt type text changes.
    ''' </summary>
    Private Sub UpdateFormat()
        ' X is always False and Y always True here, so expressions like "X And ..." are constantly
        ' False and "Y And ..." reduce to the permission flag alone.
        Dim X As Boolean
        Dim Y As Boolean
        X = False
        Y = True
        ' Every branch below keys off this text. Some tests use exact matches such as "Tenant
        ' Receipt", and others use substring tests for "Miscellaneous", "Tenant" and "Short", so
        ' short-term types fall into some groups but not others.
        Dim CurrentReceiptType As String = ToolStripTextBox2.Text

        Try
            Dim myColor As Color
            Dim IsPosted As String = Nothing
            Dim FormTitle As String
            If (ReceiptGUID = Guid.Empty) And (IsNew = False) Then

            End If

            txtDepNum.Visible = Not IsNew
            lblDepNum.Visible = Not IsNew

            ' Provisional only: this visibility is forced to False a few lines later and shown
            ' again only in the new Vendor and Miscellaneous branches.
            VendorDataGridView.Visible = CurrentReceiptType = "Vendor Credit/Refund" And IsNew
            ReceiptsDataGridView.Visible = (CurrentReceiptType = "Tenant Receipt" And Not IsNew) Or (CurrentReceiptType = "Member Receipt" And IsNew)
            TreeView1.Visible = (CurrentReceiptType = "Tenant Receipt" And IsNew) Or (CurrentReceiptType = "Member Receipt" And IsNew)
            ' Unit inputs are hidden for Miscellaneous types. txtUnitNbr is overwritten just below
            ' and reconciled again at the end of the method.
            txtUnitNbr.Visible = Not CurrentReceiptType.Contains("Miscellaneous")
            cmbUnit.Visible = Not CurrentReceiptType.Contains("Miscellaneous")
            Unit_NbrLabel.Visible = Not CurrentReceiptType.Contains("Miscellaneous")

            ReceiptsDataGridView1.Columns("Unit_Nbr").Visible = Not CurrentReceiptType.Contains("Miscellaneous")

            ' Because X is False, add and delete start disabled for every user. Delete is
            ' re-enabled only in the unposted branch further down.
            BindingNavigatorAddNewItem.Enabled = X And gUser.Edit_Receivables
            BindingNavigatorDeleteItem.Enabled = X And gUser.Edit_Receivables

            ToolStripTextBox2.Visible = Not IsNew
            ToolStripLabel2.Visible = Not IsNew
            btnTree.Visible = IsNew And (Not CurrentReceiptType.Contains("Miscellaneous"))
            btnTable.Visible = IsNew And (Not CurrentReceiptType.Contains("Miscellaneous"))
            BindingNavigatorSeparator1.Visible = IsNew And (Not CurrentReceiptType.Contains("Miscellaneous"))
            CurrentProperty.Visible = IsNew And (Not CurrentReceiptType.Contains("Miscellaneous"))
            AllProperties.Visible = IsNew And (Not CurrentReceiptType.Contains("Miscellaneous"))
            ToolStripSeparator2.Visible = IsNew And (Not CurrentReceiptType.Contains("Miscellaneous"))
            txtSearch.Visible = IsNew
            ToolStripLabel1.Visible = IsNew

            ' Baseline resets so that a layout from a previously shown receipt type does not
            ' linger into this one.
            txtProperty.Visible = True
            txtUnitNbr.Visible = True
            txtProperty.ReadOnly = True
            txtUnitNbr.ReadOnly = True
            gbDeposits.Visible = False

            VendorDataGridView.Visible = False
            gbOutOfBalance.Visible = IsNew

            TChargeDataGridView.Visible = False
            ' Default vertical positions for non-tenant layouts; the tenant and member branches
            ' move these fields below the charge grid instead.
            Other_AmtTextBox.Top = 33
            cmbOther.Top = Other_AmtTextBox.Top
            txtTaxes.Top = Other_AmtTextBox.Top + 23
            gbDeposits.Top = Other_AmtTextBox.Top
            pnlShortTerm.Visible = False
            lblTtl.Visible = False
            ttlDuetxt.Visible = False
            ToolStripLabel3.Visible = Not IsNew
            ToolStripComboBox1.Visible = Not IsNew


            Dim CanPost As Boolean = False
            ' Defaults to 2 ("Do Not Post") when there is no current row or PostStatus is DBNull,
            ' which leaves CanPost False and the form read-only.
            Dim PostValue As Integer = 2

            If ReceiptsBindingSource.Current IsNot Nothing Then
                If Not IsDBNull(ReceiptsBindingSource.Current("PostStatus")) Then
                    PostValue = ReceiptsBindingSource.Current("PostStatus")
                End If
            End If
            ' CanPost is True only for PostStatus 0 when the status combo text does not contain
            ' "NSF/Reversed". It gates most editing controls below.
            CanPost = (PostValue = 0 And Not cmbStatus.Text.Contains("NSF/Reversed"))
            ' Values outside 0 to 4 leave IsPosted as Nothing, so the posting status label ends up
            ' empty.
            Select Case PostValue
                Case 0 : IsPosted = "Unposted"
                Case 1 : IsPosted = "Posted"
                Case 2 : IsPosted = "Do Not Post"
                Case 3 : IsPosted = "Reversed"
                Case 4 : IsPosted = "NSF"
            End Select

            btnRev.Visible = gUser.Edit_Receivables And Not IsNew
            btnNSF.Visible = gUser.Edit_Receivables And Not IsNew

            ' Four cases: an unposted receipt can be saved or deleted, a reversed or NSF receipt
            ' is fully locked, a check (payment index 1) can be reversed or marked NSF, and any
            ' other payment can only be reversed. For example, PostValue 1 with SelectedIndex 1
            ' gives an editor both buttons but no save or delete.
            If PostValue = 0 And Not cmbStatus.Text.Contains("NSF/Reversed") Then
                btnNSF.Enabled = False
                btnRev.Enabled = False
                ReceiptsBindingNavigatorSaveItem.Enabled = True
                ' Enabled here without checking Edit_Receivables, overriding the disabled state
                ' set earlier.
                BindingNavigatorDeleteItem.Enabled = True


                ' This message is not visible yet, because lblInfo is hidden below and shown again
                ' only for existing records.
                lblInfo.Text = "It can be edited or deleted."

            ElseIf PostValue = 4 Or PostValue = 3 Or cmbStatus.Text.Contains("NSF/Reversed") Then

                btnNSF.Enabled = False
                btnRev.Enabled = False

                ReceiptsBindingNavigatorSaveItem.Enabled = False
                BindingNavigatorDeleteItem.Enabled = False
                lblInfo.Text = ""
            ElseIf cmbPmtType.SelectedIndex = 1 Then
                'check
                btnNSF.Enabled = Y And gUser.Edit_Receivables
                btnRev.Enabled = Y And gUser.Edit_Receivables

                BindingNavigatorDeleteItem.Enabled = False
                ReceiptsBindingNavigatorSaveItem.Enabled = False

                lblInfo.Text = "It can voided or returned (NSF) but not deleted."
            Else
                btnNSF.Enabled = False
                btnRev.Enabled = Y And gUser.Edit_Receivables

                BindingNavigatorDeleteItem.Enabled = False
                ReceiptsBindingNavigatorSaveItem.Enabled = False

                lblInfo.Text = "It can voided but not deleted."
            End If


            PostStatus.Text = IsPosted


            cmbCash.Visible = CanPost


            chkTax.Enabled = CanPost
            nudTaxes.Enabled = CanPost


            cmbPmtType.Visible = CanPost


            txtPaymentType.Visible = Not CanPost


            ' UsrState1 is locked whenever the receipt cannot be posted.
            UsrState1.Disable = Not CanPost

            cmbOther.Enable = CanPost

            ' txtOther is laid exactly over cmbOther, and only one of the two is made visible
            ' further down.
            txtOther.Top = cmbOther.Top
            txtOther.Left = cmbOther.Left
            txtOther.Width = cmbOther.Width

            MoveInDateTimePicker.Visible = CanPost
            MoveOutDateTimePicker.Visible = CanPost
            txtMovein.Visible = Not CanPost
            txtMoveout.Visible = Not CanPost
            ' Exact matches exclude the short-term types from this label group. gbDeposits uses
            ' Contains, so it includes short-term types, and the short-term branches hide it
            ' again.
            Label6.Visible = ToolStripTextBox2.Text = "Tenant Receipt" Or ToolStripTextBox2.Text = "Member Receipt"

            Label9.Visible = Label6.Visible
            Label14.Visible = Label6.Visible
            TextBox6.Visible = Label6.Visible
            gbDeposits.Visible = ToolStripTextBox2.Text.Contains("Tenant") Or ToolStripTextBox2.Text.Contains("Member")
            lblInfo.Visible = False
            Dim TCDTop As Integer = 27
            TChargeDataGridView.Columns("Amount").Visible = IsNew

            ckPost.Visible = False
            label7.Visible = Not IsNew
            TextBox5.Visible = Not IsNew
            StatusLabel.Visible = Not IsNew
            PostStatus.Visible = Not IsNew
            lblInfo.Visible = Not IsNew

            ' Not binds tighter than Or. "Member Receipt" shows the field (no "Tenant"), "Tenant
            ' Receipt" hides it, and "Short Term Tenant Receipt" shows it again because it
            ' contains "Short".
            Other_AmtTextBox.Visible = Not CurrentReceiptType.Contains("Tenant") Or CurrentReceiptType.Contains("Short")
            cmbOther.Visible = Other_AmtTextBox.Visible
            txtOther.Visible = Not cmbOther.Visible
            Other_AmtLabel.Visible = Other_AmtTextBox.Visible

            btnPrintReceipts.Visible = Not IsNew
            ToolStripButton3.Visible = IsNew
            BindingNavigatorAddNewItem.Visible = IsNew

            ' New-record layout. Each receipt type gets its own arrangement of selectors, grids
            ' and field positions.
            If IsNew Then
                myColor = SystemColors.Window
                'new, unposted, unsaved not editable, save receipt and add to a posting
                ckPost.Visible = Y And gUser.Edit_Posting
                btnEdit.Visible = False

                FormTitle = "New "
                gbOutOfBalance.Visible = False
                btnSaveAndNew.Visible = IsNew And gUser.Edit_Receivables
                Dim EnableDateInputs As Boolean = False
                gbDeposits.Top = 196

                ReceiptsDataGridView1.Columns("DataGridViewTextBoxColumn8").Visible = True
                Select Case CurrentReceiptType
                    Case "Tenant Receipt", "Member Receipt"
                        SplitContainer2.SplitterDistance = 165
                        cmbProperty.Visible = False
                        cmbUnit.Visible = False
                        ' Limits the tenant source to the current receipt's tenant. If
                        ' ReceiptsBindingSource.Current is Nothing, this line throws, and the
                        ' Catch skips the rest of the layout.
                        TenantBindingSource.Filter = "ID = '" + ReceiptsBindingSource.Current("Tenant_ID").ToString + "'"
                        gbDeposits.Top = 196
                        OtherAcctsBindingSource.Filter = "group_ID ='" + Guid.Empty.ToString + "'"

                        TreeView1.Visible = True
                        gbDeposits.Visible = True
                        TChargeDataGridView.Visible = True
                        TChargeDataGridView.ReadOnly = False
                        ' Only the Received column gets the highlight colour, marking it as the
                        ' column meant for input; the others are greyed with ButtonFace.
                        TChargeDataGridView.Columns("Title").DefaultCellStyle.BackColor = SystemColors.ButtonFace
                        TChargeDataGridView.Columns("Charges").DefaultCellStyle.BackColor = SystemColors.ButtonFace
                        TChargeDataGridView.Columns("Received").DefaultCellStyle.BackColor = SystemColors.ButtonHighlight
                        TChargeDataGridView.Columns("Amount").DefaultCellStyle.BackColor = SystemColors.ButtonFace
                        TChargeDataGridView.Columns("amtapplied").DefaultCellStyle.BackColor = SystemColors.ButtonFace
                        TChargeDataGridView.Columns("amtapplied").Visible = False

                        gbDeposits.Top = TChargeDataGridView.Top
                        Tenant_NameTextBox.ReadOnly = True
                        txtProperty.ReadOnly = True
                        ' With TCDTop 187, TextBox6 sits at 187, the other-amount row at 211 and
                        ' the taxes row at 233, stacked below the charge grid.
                        TCDTop = 187
                        TextBox6.Top = TCDTop
                        Other_AmtTextBox.Top = TCDTop + 24
                        cmbOther.Top = Other_AmtTextBox.Top
                        txtTaxes.Top = TCDTop + 22 + 24

                        cmbCash.Visible = CanPost
                        txtCash.Visible = Not CanPost
                        lblTtl.Visible = True
                        ttlDuetxt.Visible = True

                        ' Save, save-and-new and edit all start disabled for a new tenant or
                        ' member receipt.
                        ReceiptsBindingNavigatorSaveItem.Enabled = False
                        btnSaveAndNew.Enabled = False
                        btnEdit.Enabled = False
                    Case "Short Term Tenant Receipt", "Short Term Member Receipt"
                        TenantBindingSource.Filter = "ID = '" + ReceiptsBindingSource.Current("Tenant_ID").ToString + "'"
                        TreeView1.Visible = True
                        SplitContainer2.SplitterDistance = 240
                        pnlShortTerm.Left = 0
                        ' Places the short-term panel flush left, 2 pixels below the property
                        ' combo.
                        pnlShortTerm.Top = cmbProperty.Top + cmbProperty.Height + 2
                        pnlShortTerm.Visible = True
                        txtProperty.Visible = False
                        txtUnitNbr.Visible = False
                        cmbProperty.Visible = True
                        cmbUnit.Visible = True
                        ReceiptsBindingNavigatorSaveItem.Enabled = False
                        btnSaveAndNew.Enabled = False
                        btnEdit.Enabled = False
                        gbDeposits.Visible = False
                    Case "Vendor Credit/Refund"
                        ' The OpenAccounts setting widens the account picker from operating
                        ' accounts to all non-total accounts.
                        If My.Settings.OpenAccounts Then
                            cmbOther.Type = usrAcct.uType.AllButTotals
                        Else
                            cmbOther.Type = usrAcct.uType.Operating
                        End If

                        ' Hidden and then shown again a few lines later, so the vendor grid ends
                        ' up visible for this type.
                        VendorDataGridView.Visible = False
                        SplitContainer2.SplitterDistance = 165

                        VendorDataGridView.Visible = True
                        txtProperty.Visible = False
                        txtUnitNbr.Visible = False
                        cmbProperty.Visible = True
                        cmbUnit.Visible = True
                        btnEdit.Enabled = False
                    Case "Miscellaneous Receipt"
                        ReceiptsDataGridView1.Visible = False
                        ReceiptsDataGridView.Visible = False
                        VendorDataGridView.Visible = True
                        SplitContainer2.SplitterDistance = 165

                        If My.Settings.OpenAccounts Then
                            cmbOther.Type = usrAcct.uType.AllButTotals
                        Else
                            cmbOther.Type = usrAcct.uType.Operating
                        End If

                        ' Restricts the receipts source to rows with PostStatus 0 and Type 0.
                        ' PostValue was read before this filter, so it does not affect the posting
                        ' decision for this call.
                        ReceiptsBindingSource.Filter = "PostStatus= 0 And Type = 0"

                        txtUnitNbr.Visible = False
                        cmbProperty.Visible = True
                        cmbUnit.Visible = False
                        cmbCash.Visible = CanPost
                        txtCash.Visible = Not CanPost
                        ReceiptsDataGridView1.Columns("DataGridViewTextBoxColumn8").Visible = False
                        btnEdit.Enabled = False
                End Select

                ' Clears the tenant name for every new receipt type except Miscellaneous.
                If CurrentReceiptType <> "Miscellaneous Receipt" Then
                    Tenant_NameTextBox.Text = ""

                End If

            Else
                ' Existing-record layout. The greyed Control colour signals that the fields are
                ' not freely editable.
                myColor = SystemColors.Control
                ckPosting2.Checked = True
                gbOutOfBalance.Visible = False

                pnlSpread.Visible = False

                gbOutOfBalance.Visible = False
                txtUnitNbr.Visible = True
                lblAlert.Visible = False
                cmbUnit.Visible = txtUnitNbr.Visible
                ReceiptsBindingNavigatorSaveItem.Visible = True
                ReceiptsBindingNavigatorSaveItem.Text = "&Save"
                ReceiptsBindingNavigatorSaveItem.ToolTipText = "Save Item"
                btnSaveAndNew.Visible = False
                FormTitle = "Edit/Delete "
                lblInfo.Visible = True
                txtProperty.Visible = True
                ' Same test as CanPost. Editable records get the property and unit combos; locked
                ' ones get read-only text boxes and a read-only note.
                If PostValue = 0 And Not cmbStatus.Text.Contains("NSF/Reversed") Then
                    cmbUnit.Visible = True
                    txtUnitNbr.Visible = False
                    cmbProperty.Visible = True
                    txtProperty.Visible = False
                    NoteTextBox.ReadOnly = False
                Else
                    cmbUnit.Visible = False
                    txtUnitNbr.Visible = True
                    cmbProperty.Visible = False
                    txtProperty.Visible = True
                    NoteTextBox.ReadOnly = True
                End If

                ReceiptsDataGridView1.Visible = True
                Select Case CurrentReceiptType
                    Case "Tenant Receipt", "Member Receipt"
                        SplitContainer2.SplitterDistance = 165

                        TCDTop = 187
                        gbDeposits.Visible = True
                        TChargeDataGridView.Visible = True
                        gbDeposits.Top = TChargeDataGridView.Top
                        TChargeDataGridView.ReadOnly = True
                        ' Guards the deselection so it is attempted only when the grid has rows.
                        If TChargeDataGridView.Rows.Count > 0 Then
                            TChargeDataGridView.CurrentRow.Selected = False
                        End If
                        ' The first five columns are greyed by index rather than by name, so
                        ' reordering the grid columns changes which ones are affected.
                        TChargeDataGridView.Columns(0).DefaultCellStyle.BackColor = SystemColors.Control
                        TChargeDataGridView.Columns(1).DefaultCellStyle.BackColor = SystemColors.Control
                        TChargeDataGridView.Columns(2).DefaultCellStyle.BackColor = SystemColors.Control
                        TChargeDataGridView.Columns(3).DefaultCellStyle.BackColor = SystemColors.Control
                        TChargeDataGridView.Columns(4).DefaultCellStyle.BackColor = SystemColors.Control
                        TChargeDataGridView.Columns("Charges").Visible = False
                        TChargeDataGridView.Columns("amtapplied").Visible = True
                        Tenant_NameTextBox.ReadOnly = True
                        txtProperty.ReadOnly = True
                        TextBox6.Top = TCDTop
                        Other_AmtTextBox.Top = TCDTop + 24
                        txtTaxes.Top = TCDTop + 22 + 24
                        cmbOther.Top = Other_AmtTextBox.Top

                        UsrAcct1.Enable = CanPost
                        UsrAcct2.Enable = CanPost
                        UsrAcct3.Enable = CanPost
                        UsrAcct5.Enable = CanPost
                        ' The display totals mirror the check amount for existing tenant and
                        ' member receipts.
                        TextBox6.Text = Check_AmtTextBox.Text
                        TextBox4.Text = Check_AmtTextBox.Text
                    Case "Short Term Tenant Receipt", "Short Term Member Receipt"
                        SplitContainer2.SplitterDistance = 250
                        gbDeposits.Visible = False
                        pnlShortTerm.Visible = True
                        TextBox6.Text = Check_AmtTextBox.Text
                    Case "Vendor Credit/Refund"
                        SplitContainer2.SplitterDistance = 165
                    Case "Miscellaneous Receipt"
                        SplitContainer2.SplitterDistance = 165
                        txtUnitNbr.Visible = False
                        cmbUnit.Visible = txtUnitNbr.Visible
                        EnableRecieving()
                End Select

                ' The deposit number stays editable only while the receipt can still be posted.
                txtDepNum.Enabled = CanPost

            End If

            ' Right-aligns TableLayoutPanel1 with the charge grid. Example: grid Left 10 and Width
            ' 500 give aleft 510; column widths 80, 100 and 90 give a sum of 270; the panel's Left
            ' becomes 510 - 270 - 32 = 208.
            If TChargeDataGridView.Visible Then
                ' Column 2 first takes the Amount column's width, so that sum already reflects the
                ' grid.
                TableLayoutPanel1.ColumnStyles(2).Width = TChargeDataGridView.Columns("Amount").Width
                Dim aleft As Double = TChargeDataGridView.Left + TChargeDataGridView.Width
                Dim atop As Double = TableLayoutPanel1.ColumnStyles(2).Width + TableLayoutPanel1.ColumnStyles(1).Width + TableLayoutPanel1.ColumnStyles(0).Width
                TableLayoutPanel1.Left = aleft - atop - 32

            End If
            ' Window colour marks a new receipt and Control colour an existing one.
            Tenant_NameTextBox.BackColor = myColor
            Check_NbrTextBox.BackColor = myColor
            NoteTextBox.BackColor = myColor
            Other_AmtTextBox.BackColor = myColor
            txtTaxes.BackColor = myColor

            ckPrintReceipt.Visible = CanPost

            ' The same CanPost flag decides whether each of these fields can be edited.
            EnableControl(Other_AmtTextBox, CanPost)
            EnableControl(txtTaxes, CanPost)
            EnableControl(Tenant_NameTextBox, CanPost)
            EnableControl(Entry_DateTextBox, CanPost)
            EnableControl(NoteTextBox, CanPost)
            EnableControl(AddressTextBox, CanPost)
            EnableControl(CityTextBox, CanPost)
            EnableControl(Last_Mo_DepositTextBox, CanPost)
            EnableControl(Cleaning_DepositTextBox, CanPost)
            EnableControl(Security_DepositTextBox, CanPost)
            EnableControl(Check_AmtTextBox, CanPost)
            EnableControl(Check_NbrTextBox, CanPost)
            EnableControl(NoteTextBox, CanPost)

            EnableControl(txtUnitNbr, CanPost)
            EnableControl(txtProperty, CanPost)
            gbOutOfBalance.Top = Panel2.Top
            Other_AmtLabel.Top = Other_AmtTextBox.Top
            lblTaxes.Top = txtTaxes.Top
            Me.Text = FormTitle & CurrentReceiptType

            ' Final reconciliation: each text box is visible exactly when its combo is hidden, and
            ' the unit text box also stays hidden for Miscellaneous types.
            txtProperty.Visible = Not cmbProperty.Visible
            txtUnitNbr.Visible = Not cmbUnit.Visible And Not CurrentReceiptType.Contains("Miscellaneous")

            ' Panel2 stretches down to 5 pixels above the splitter. For example, splitter 165 and
            ' Panel2.Top 20 give a height of 140.
            Panel2.Height = SplitContainer2.SplitterDistance - Panel2.Top - 5
            RectangleShape1.Height = SplitContainer2.SplitterDistance - RectangleShape1.Top
            Label14.Top = TextBox6.Top
            nudTaxes.Top = txtTaxes.Top
            lblPercent.Top = txtTaxes.Top
            Label9.Top = TextBox6.Top
            ' The tax label, the total box and its label and checkbox are stacked relative to
            ' txtTaxes, so they follow whichever branch positioned it.
            Label11.Top = txtTaxes.Top + 10
            TextBox4.Top = txtTaxes.Top + 26

            Label12.Top = TextBox4.Top
            ckPrintReceipt.Top = TextBox4.Top
            ' Bottom-aligns the deposit number with Panel2's bottom edge.
            txtDepNum.Top = Panel2.Top + Panel2.Height - txtDepNum.Height
            lblDepNum.Top = txtDepNum.Top
            ' Users without Edit_Receivables get the whole split container disabled, whatever
            ' state the layout above produced.
            If Not gUser.Edit_Receivables Then
                SplitContainer2.Enabled = False

            End If

        Catch ex As Exception
            ' Any exception abandons the remaining layout, but the permission lock is still
            ' applied so that read-only users cannot edit a half-configured form.
            If Not gUser.Edit_Receivables Then
                SplitContainer2.Enabled = False
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Reads and writes DefaultGroup directly, without validation or any side effects.
    ''' </summary>
    Public Property Group() As Guid
        Get
            Return DefaultGroup
        End Get
        Set(ByVal value As Guid)

            DefaultGroup = value
        End Set
    End Property


End Class
