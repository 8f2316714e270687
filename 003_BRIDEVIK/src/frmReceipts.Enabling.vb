' Recomputes the receipt form's state whenever entries change: the receipt type shown in
' ToolStripTextBox2, together with the amount, payment type, check number and total due, decides
' the payment warnings, whether the amount is spread through SpreadAmountReceived or split into
' tax and other amounts, the grid styling, and which save and cancel buttons are enabled. The
' form's unposted value is subtracted from the total due in every comparison, and IsNew governs
' the out-of-balance box. Unit choices are rebuilt from the selected property, with a flag that
' stops the rebuild from re-entering itself.
Partial Public Class frmReceipts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the over/underpayment warnings, the tax split and which buttons are enabled.
    ''' Check_AmtTextBox must hold a number whenever this runs, because it is converted with CDec
    ''' and by implicit conversion; the amount due is compared only once ttlDuetxt shows it.
    ''' </summary>
    Private Sub EnableRecieving()

        ' Both save buttons start disabled, so any path that never sets them again leaves saving
        ' blocked.
        Me.ReceiptsBindingNavigatorSaveItem.Enabled = False
        Me.btnSaveAndNew.Enabled = False

        Dim DisplayDistribution As Boolean = False
        Dim enableCancel As Boolean = False
        Dim bl_Display As Boolean = True

        ' Member and tenant receipts take this branch; any text containing "Short" or naming
        ' neither falls to the Else branch.
        If Not Me.ToolStripTextBox2.Text.Contains("Short") And (Me.ToolStripTextBox2.Text.Contains("Member") Or Me.ToolStripTextBox2.Text.Contains("Tenant")) Then

            If Trim(Me.Tenant_NameTextBox.Text) > "" And Me.ttlDuetxt.Text > "" Then
                Dim pay As Decimal
                enableCancel = True
                ' Warnings appear only when the amount is nonzero and differs from the net due;
                ' for example, due 500, unposted 100 and a check of 300 gives 400 > 300, so
                ' "Underpayment" is shown.
                If ((CDec(Me.ttlDuetxt.Text) - unposted) <> CDec(Me.Check_AmtTextBox.Text) And CDec(Me.Check_AmtTextBox.Text) <> 0) Then
                    If CDec(Me.ttlDuetxt.Text) - unposted <> CDec(Me.Check_AmtTextBox.Text) Then
                        ' A positive amount with nothing net due is reported as an overpayment
                        ' with its own message.
                        If CDec(Me.ttlDuetxt.Text) - unposted = 0 And CDec(Me.Check_AmtTextBox.Text) > 0 Then
                            Me.Label21.Text = "Overpayment"
                            Me.Label16.Text = "There is nothing due. Select where you want to apply the payment."

                        ElseIf CDec(Me.ttlDuetxt.Text) - unposted > CDec(Me.Check_AmtTextBox.Text) Then
                            Me.Label21.Text = "Underpayment"
                            Me.Label16.Text = "This payment does not cover  amount due. Apply the payment, or click the button to let BRIDEVIK spread it."
                        ElseIf CDec(Me.ttlDuetxt.Text) - unposted < CDec(Me.Check_AmtTextBox.Text) Then
                            Me.Label21.Text = "Overpayment"
                            Me.Label16.Text = "This payment exceeds the amount due. Apply the payment or click the button to let BRIDEVIK spread it."
                        End If
                        ' bl_Display is cleared whenever the spread panel is shown, and is then
                        ' passed to SpreadAmountReceived below.
                        bl_Display = False
                        Me.Label16.Visible = True
                        Me.pnlSpread.Visible = True
                    End If
                Else
                    Me.Label16.Visible = False
                    Me.pnlSpread.Visible = False
                End If

                If IsNumeric(Me.Check_AmtTextBox.Text) Then
                    If Me.Check_AmtTextBox.Text <> 0 Then

                        ' A check number is required for every payment type except Cash.
                        If (Trim(Me.cmbPmtType.Text) <> "Cash" And Trim(Me.Check_NbrTextBox.Text) > "") Or Trim(Me.cmbPmtType.Text) = "Cash" Then
                            DisplayDistribution = True

                            Me.TotalDistributed()
                            Dim holdNewPmt As Decimal = CDec(CDbl(Me.Check_AmtTextBox.Text))

                            ' Only these two exact texts spread the amount; other matching texts
                            ' split it into taxes and the remainder instead.
                            If Me.ToolStripTextBox2.Text = "Tenant Receipt" Or Me.ToolStripTextBox2.Text = "Member Receipt" Then

                                SpreadAmountReceived(Me.TenantBindingSource.Current, bl_Display)

                            Else
                                If Me.chkTax.Checked = True Then
                                    ' For example, 250.00 at a tax rate of 8 gives 20.00 in taxes
                                    ' and leaves 230.00 for Other_AmtTextBox.
                                    pay = Math.Round((holdNewPmt * (Me.nudTaxes.Value / 100)), 2)

                                    Me.txtTaxes.Text = pay.ToString("c2")
                                    holdNewPmt = holdNewPmt - pay

                                Else
                                    Me.txtTaxes.Text = "$0.00"
                                End If

                                Me.Other_AmtTextBox.Text = holdNewPmt.ToString("c2")
                            End If

                        End If
                    End If
                End If
            End If

            ' Saving needs a distributable payment and TextBox3 converting to zero; TextBox3 must
            ' therefore hold a number here.
            Me.ReceiptsBindingNavigatorSaveItem.Enabled = (DisplayDistribution And CDec(Me.TextBox3.Text) = 0)
            Me.btnSaveAndNew.Enabled = Me.ReceiptsBindingNavigatorSaveItem.Enabled

            ' The Title column gets a smaller minimum width when the grid's ScrollBars setting is
            ' Vertical.
            If Me.TChargeDataGridView.ScrollBars = ScrollBars.Vertical Then
                Me.TChargeDataGridView.Columns("Title").MinimumWidth = 80
            Else
                Me.TChargeDataGridView.Columns("Title").MinimumWidth = 128
            End If

            Me.TChargeDataGridView.Refresh()

        Else
            enableCancel = True
            DisplayDistribution = False

            ' In this branch the payment type or a check number enables distribution before the
            ' amount and tenant name are checked.
            If Me.cmbPmtType.Text.Contains("Cash") Or Me.Check_NbrTextBox.Text.Trim.Length > 0 Then
                DisplayDistribution = True

            End If
            ' A non-numeric amount leaves the flag as the payment type set it; a zero amount
            ' clears it.
            If IsNumeric(Me.Check_AmtTextBox.Text) Then

                If CDec(Me.Check_AmtTextBox.Text) <> 0 Then
                    DisplayDistribution = (DisplayDistribution And True)
                Else
                    DisplayDistribution = (DisplayDistribution And False)
                End If

            End If

            ' bl_Display is still True on this path, so the spread always runs with display on.
            SpreadAmountReceived(Me.TenantBindingSource.Current, bl_Display)
            DisplayDistribution = (DisplayDistribution And Me.Tenant_NameTextBox.Text.Trim.Length > 0)

            Me.ReceiptsBindingNavigatorSaveItem.Enabled = DisplayDistribution
            Me.btnSaveAndNew.Enabled = DisplayDistribution
        End If

        Me.btnCancel.Enabled = enableCancel
        ' The out-of-balance box shows only for a new record that can be distributed.
        Me.gbOutOfBalance.Visible = DisplayDistribution And IsNew

        If DisplayDistribution = True Then
            Me.Label13.ForeColor = Color.Black
            Me.Z.BorderColor = Color.Black
            Me.TChargeDataGridView.ForeColor = Color.Black
            Me.TChargeDataGridView.ColumnHeadersVisible = True

        Else
            Me.Z.BorderColor = Color.Silver
            Me.Label13.ForeColor = Color.Silver
            Me.TChargeDataGridView.ForeColor = Color.Silver
            Me.TChargeDataGridView.ColumnHeadersVisible = False
            If Me.TChargeDataGridView.Rows.Count > 0 Then Me.TChargeDataGridView.Rows(0).Selected = False
        End If

        ' The alert applies only to tenant receipts that have a total due; the text comparisons
        ' below convert the strings implicitly to numbers.
        If Not Me.ToolStripTextBox2.Text.Contains("Tenant") Then
            Me.lblAlert.Visible = False

        ElseIf Me.ttlDuetxt.Text > "" Then

            If CDbl(Me.Check_AmtTextBox.Text) = 0 Then
                Me.lblAlert.Visible = False
            ElseIf Me.Check_AmtTextBox.Text > Me.ttlDuetxt.Text - unposted Then
                ' For example, a check of 600 against a due of 500 with nothing unposted shows
                ' "Overpayment of $100.00".
                Me.lblAlert.Text = "Overpayment of " & (Me.Check_AmtTextBox.Text - (Me.ttlDuetxt.Text - unposted)).ToString("c2")
                Me.lblAlert.Visible = True

            ElseIf Me.Check_AmtTextBox.Text < Me.ttlDuetxt.Text - unposted Then
                Me.lblAlert.Text = "Payment short by " & (Me.ttlDuetxt.Text - unposted - Me.Check_AmtTextBox.Text).ToString("c2")
                Me.lblAlert.Visible = True
            ElseIf Me.Check_AmtTextBox.Text - unposted = Me.ttlDuetxt.Text - unposted Then
                Me.lblAlert.Visible = False
            End If

        Else
            Me.lblAlert.Visible = False
        End If

        ' The distribution group box is editable only under the same conditions that enable saving
        ' in the second branch.
        Me.GroupBox3.Enabled = DisplayDistribution

    End Sub

    ''' <summary>
    ''' Read-only boxes take the form's background colour and editable ones white; the text stays
    ''' black either way.
    ''' </summary>
    Private Sub EnableControl(ByRef Con As System.Windows.Forms.TextBox, ByVal Active As Boolean)
        Con.ReadOnly = Not Active
        Con.ForeColor = Color.Black

        If Not Active Then
            Con.BackColor = Me.BackColor
        Else
            Con.BackColor = Color.White

        End If
    End Sub

    Private bUpdatingUnits As Boolean
    Private Sub UpdateUnits()
        ' Calls arriving while a rebuild is still running return at once, so the unit list is
        ' rebuilt only once at a time.
        If bUpdatingUnits Then
            Exit Sub
        End If
        ' Every exit path must reset bUpdatingUnits, or unit loading stops for good.
        bUpdatingUnits = True

        ' The list is cleared first, so a blank property name or a failed lookup leaves cmbUnit
        ' empty.
        Me.cmbUnit.Items.Clear()
        If Me.cmbProperty.Text > "" Then

            If Me.PropertyBindingSource.Current Is Nothing Then
                bUpdatingUnits = False
                Exit Sub
            End If
            ' When the current property row does not match the typed name, and the receipt text is
            ' not exactly "Tenant", the property view is filtered to the checkbook group and that
            ' name, with single quotes doubled for the filter expression.
            If Me.PropertyBindingSource.Current("Property_Name").ToString <> cmbProperty.Text And Me.ToolStripTextBox2.Text <> "Tenant" Then
                ' List-change events stay off while the table is refilled and repositioned, then
                ' are turned back on.
                Me.PropertyBindingSource.RaiseListChangedEvents = False
                Me.PropertyBindingSource.Filter = "Group_ID = '" & Replace(frmMain.CheckBookBindingSource.Current("ID").ToString, "'", "''") & "' and Property_Name='" & Replace(Me.cmbProperty.Text, "'", "''") & "'"
                Me.PropertyTableAdapter.Fill(Me._2008dataDataSet._Property)
                Me.PropertyBindingSource.ResetBindings(False)
                Me.PropertyBindingSource.MoveFirst()
                Me.PropertyBindingSource.RaiseListChangedEvents = True
                ' If no property matches, the filter is dropped and the method returns with no
                ' units.
                If Me.PropertyBindingSource.Current Is Nothing Then
                    Me.PropertyBindingSource.RemoveFilter()
                    bUpdatingUnits = False
                    Exit Sub
                End If
            End If

            ' Units are limited to the current property's ID, and the first unit is selected when
            ' any exist.
            Me.UnitBindingSource.Filter = "Property_ID ='" & Me.PropertyBindingSource.Current("ID").ToString & "'"
            Dim dr As DataRowView
            For Each dr In Me.UnitBindingSource
                Me.cmbUnit.Items.Add(dr("Unit_Nbr").ToString)
            Next

            If Me.cmbUnit.Items.Count > 0 Then Me.cmbUnit.SelectedIndex = 0
        End If

        bUpdatingUnits = False
    End Sub


End Class
