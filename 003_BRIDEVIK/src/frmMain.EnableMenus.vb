' Sets which toolbar buttons and menu items on the main form are enabled, visible and labelled. It
' works from the licence edition in gSerialrecord, the current user's rights in gUser, whether a
' database and a current checkbook are selected, and how many rows the property, unit and tenant
' binding sources hold. When a checkbook is current, the property labels follow its business type,
' and each posting item is enabled only if a count of postable records for that checkbook is above
' zero. The work runs in one pass, in order, with later steps reading the Enabled values set
' earlier. It ends by redrawing ToolStrip1 and calling EnableTicklers.
#Region "Imports"

Imports BRIDEVIK.modGeneral
Imports BRIDEVIK.modErrorHandling
Imports BRIDEVIK.modActivation
Imports System.Runtime.InteropServices
Imports System.Windows.Forms.ToolStripItem
Imports System.Windows.Forms.ToolStripMenuItem
Imports System.Windows.Forms.ToolStripComboBox


#End Region

Partial Public Class frmMain

	''' <summary>
	''' Recomputes every control's state from scratch on each call, so it can be called again
	''' whenever the database, checkbook, user or selected rows change.
	''' </summary>
	Public Sub EnableMenus()
		Dim IsDB As Boolean
		Dim canImport, canExport As Boolean
		Dim canEdit As Boolean
		Dim hasProp, hasUnit As Boolean
		Dim hasTenant As Boolean
		Dim ChkBkID As System.Guid

		Try
			' While the form is hidden nothing is updated, so a call made before the form is shown
			' has no effect and must be repeated once it is visible.
			If Not Me.Visible Then Exit Sub
			canExport = True
			' Only the EXPRESS case changes anything here: it turns off export (and through
			' canExport, import and archiving). The other cases leave canExport True.
			Select Case gSerialrecord.Edition	'Check edition code for capabilities
				Case Edition.STANDARD
				Case Edition.SINGLEUSER
				Case Edition.MULTIUSER
				Case Edition.EXPRESS
					canExport = False
				Case Edition.DATABASE
				Case Edition.BETA_RELEASE
			End Select
			' The database-users item is shown for every edition except EXPRESS and STANDARD.
			ShowDatabaseUsersToolStripMenuItem.Visible = (gSerialrecord.Edition <> Edition.EXPRESS) And (gSerialrecord.Edition <> Edition.STANDARD)

			ErrorLogToolStripMenuItem.Enabled = True
			' IsDB gates most items below. It needs three things at once: a database setting, a
			' current checkbook row and an edition other than INVALID.
			IsDB = (gBRIDEVIKDatabase > "") And (CheckBookBindingSource.Current IsNot Nothing) And (gSerialrecord.Edition <> Edition.INVALID)

			' The checkbook button and dropdown need only the database setting, not a current
			' checkbook, so a checkbook can still be chosen when none is current.
			btnCheckbook.Enabled = (gBRIDEVIKDatabase > "") And gUser.Access_Checkbook
			ddCheckbooks.Enabled = btnCheckbook.Enabled
			CheckbooksToolStripMenuItem.Enabled = btnCheckbook.Enabled
			btnVendor.Enabled = IsDB And gUser.Access_Vendor
			VendorsToolStripMenuItem.Enabled = btnVendor.Enabled
			btnCheck.Enabled = IsDB And gUser.Access_Payables
			btnAccount.Enabled = IsDB And gUser.Access_Accounting
			btnReport.Enabled = IsDB And gUser.Access_Reports

			BillsInvoicesToolStripMenuItem.Enabled = gSerialrecord.AP And (gSerialrecord.Edition <> Edition.EXPRESS) And gUser.Access_Payables
			' VB's And does not short-circuit, so CountInvoices is called on every pass even when
			' the licence or rights already rule the item out.
			EditOrDeleteBillsToolStripMenuItem.Enabled = gSerialrecord.AP And (gSerialrecord.Edition <> Edition.EXPRESS) And gUser.Access_Payables And CountInvoices()
			CustomToolStripMenuItem.Enabled = gSerialrecord.Reports And gUser.Access_Reports
			MiscellaneousPaymentsToolStripMenuItem.Enabled = gUser.Edit_Receivables
			ShortTermReceiptsToolStripMenuItem.Enabled = gUser.Edit_Receivables
			' btnReceipt has not been recomputed yet at this point. The item is assigned again
			' after btnReceipt is set further down, and that later value is the one that stays.
			ReceiveTenantPaymentToolStripMenuItem.Enabled = btnReceipt.Enabled
			ToolStripMenuItem6.Enabled = gUser.Edit_Receivables	'Receipts
			OneTToolStripMenuItem.Enabled = gUser.Edit_Receivables	'one time charges
			GenerateMonthlyChargesToolStripMenuItem.Enabled = gUser.Edit_Receivables	'Generate monthly charges
			BillsInvoicesToolStripMenuItem.Enabled = gUser.Edit_Payables
			' Copies btnCheck.Enabled, which was set above from IsDB and Access_Payables, so this
			' line must stay after that assignment.
			WriteCheckToolStripMenuItem.Enabled = btnCheck.Enabled
			CreditMemoToolStripMenuItem.Enabled = gUser.Edit_Payables
			MiscellenaeousDisbursementsToolStripMenuItem.Enabled = gUser.Edit_Payables
			BillsInvoicesToolStripMenuItem.Visible = gSerialrecord.AP And gUser.Access_Payables
			EditOrDeleteBillsToolStripMenuItem.Visible = gSerialrecord.AP And gUser.Access_Payables
			ToolStripSeparator9.Visible = gSerialrecord.AP
			AccountingToolStripMenuItem.Enabled = IsDB And gUser.Access_Accounting
			ReceivablesToolStripMenuItem.Enabled = IsDB And gUser.Access_Receivable
			PayablesToolStripMenuItem.Enabled = IsDB And gUser.Access_Payables
			JournalToolStripMenuItem.Enabled = IsDB And gUser.Access_Accounting
			BatchJournalEntriesToolStripMenuItem.Visible = (gSerialrecord.Edition <> Edition.EXPRESS)
			ToolsToolStripMenuItem.Enabled = IsDB And gUser.Access_Tools
			BatchJournalEntriesToolStripMenuItem.Enabled = IsDB And gUser.Access_Accounting
			WorkOrdersToolStripMenuItem.Enabled = IsDB And Not (gSerialrecord.Edition = Edition.EXPRESS Or gSerialrecord.Edition = Edition.STANDARD) And gUser.Access_WorkOrders
			UpdateToolStripMenuItem.Enabled = IsDB
			MailMergeToolStripMenuItem.Enabled = IsDB And (gSerialrecord.Edition <> Edition.EXPRESS)
			HistoryToolStripMenuItem.Enabled = IsDB
			ViewScreensToolStripMenuItem2.Enabled = IsDB
			BackupDatabaseToolStripMenuItem.Enabled = IsDB
			' With no database setting, IIf yields True, so import is allowed subject only to
			' canExport. For example, EXPRESS with no database gives True And False, which is
			' False. With a database setting, the user needs Access_Import plus Administrator
			' level, or Custom level with Edit_Tools.
			ImportToolStripMenuItem1.Enabled = IIf(gBRIDEVIKDatabase > "", gUser.Access_Import And ((gUser.Level = gLevel.Administrator) Or ((gUser.Level = gLevel.Custom) And (gUser.Edit_Tools))), True) And canExport
			' Export and the two previous-year items use the same rights test as import, but also
			' require IsDB.
			ExportToolStripMenuItem.Enabled = IsDB And canExport And gUser.Access_Import And ((gUser.Level = gLevel.Administrator) Or ((gUser.Level = gLevel.Custom) And (gUser.Edit_Tools)))
			PreviousYearToolStripMenuItem.Enabled = IsDB And canExport And gUser.Access_Import And ((gUser.Level = gLevel.Administrator) Or ((gUser.Level = gLevel.Custom) And (gUser.Edit_Tools)))
			ArchivePreviousYearToolStripMenuItem.Enabled = IsDB And canExport And gUser.Access_Import And ((gUser.Level = gLevel.Administrator) Or ((gUser.Level = gLevel.Custom) And (gUser.Edit_Tools)))

			' canEdit uses the same level test as above without Access_Import. It drives the tools
			' items that follow and Save As.
			canEdit = IsDB And ((gUser.Level = gLevel.Administrator) Or ((gUser.Level = gLevel.Custom) And (gUser.Edit_Tools)))
			TenantLookupToolStripMenuItem.Enabled = canEdit
			MassMaintenanceToolStripMenuItem.Enabled = canEdit
			AchiveTenants.Enabled = canEdit
			TenantsToolStripMenuItem1.Enabled = canEdit
			AccountViewToolStripMenuItem1.Enabled = canEdit
			CashAccountViewToolStripMenuItem.Enabled = canEdit
			TenantsToolStripMenuItem3.Enabled = canEdit
			PreviousYearToolStripMenuItem1.Enabled = canEdit
			SaveAsToolStripMenuItem.Enabled = canEdit

			OptionsToolStripMenuItem.Enabled = True
			hasProp = False
			hasUnit = False
			hasTenant = False
			' These flags show whether the bound lists have any rows. The unit and tenant items
			' below need a parent row to exist before they are enabled.
			If PropertyBindingSource.Count > 0 Then hasProp = True
			If UnitBindingSource.Count > 0 Then hasUnit = True
			If TenantBindingSource.Count > 0 Then hasTenant = True
			If CheckBookBindingSource.Current IsNot Nothing Then
				' Enabled when the checkbook's PostAfterDate falls in the year just before the
				' year of gPostingDate, e.g. year N-1 against year N. The assignment in the
				' posting block below runs under the same condition, so its result is the one that
				' remains.
				ClosePreviousFiscalYearToolStripMenuItem.Enabled = Year(CheckBookBindingSource.Current("PostAfterDate")) = Year(gPostingDate) - 1
			End If
			btnProperty.Enabled = IsDB And gUser.Access_Property
			ddProperties.Enabled = btnProperty.Enabled
			PropertiesToolStripMenuItem2.Enabled = IsDB And hasProp And gUser.Access_Property
			UnitsToolStripMenuItem1.Enabled = IsDB And hasProp And gUser.Access_Unit
			TenantsToolStripMenuItem2.Enabled = IsDB And hasUnit And gUser.Access_Tenant
			' Receipts need at least one tenant row, and the tenant button needs at least one unit
			' row.
			btnReceipt.Enabled = IsDB And hasTenant And gUser.Access_Receivable
			ReceiveTenantPaymentToolStripMenuItem.Enabled = btnReceipt.Enabled
			btnTenant.Enabled = IsDB And hasUnit And gUser.Access_Tenant
			btnUnit.Enabled = IsDB And hasProp And gUser.Access_Unit
			MoveIn.Enabled = IsDB And gUser.Access_Tenant And hasUnit And gUser.Edit_Tenant
			MoveOut.Enabled = IsDB And gUser.Access_Tenant And hasTenant And gUser.Edit_Tenant
			UnitsToolStripMenuItem1.Enabled = btnUnit.Enabled
			JournalEntriesToolStripMenuItem.Enabled = gUser.Edit_Accounting
			NewRecurringJournalEntryToolStripMenuItem.Enabled = gUser.Edit_Accounting
			' With no current checkbook the labels go back to the property wording. The Visible
			' state of MoveIn, MoveOut and short-term receipts is not reset, so it keeps whatever
			' the last checkbook set.
			If CheckBookBindingSource.Current Is Nothing Then
				LogInAsAnotherUserToolStripMenuItem.Enabled = False
				btnTenant.Text = "Tenants"
				btnProperty.Text = "Properties"
				ddProperties.ToolTipText = "Select a Property"
				lblProp.Text = " Property:"
			Else
				' The login-as-another-user item follows the PasswordsEnabled column of the
				' current default-settings row.
				LogInAsAnotherUserToolStripMenuItem.Enabled = dbDefaultBindingSource.Current("PasswordsEnabled")
				' A Condo checkbook renames tenants and properties to members and communities, and
				' hides move-in, move-out and short-term receipts.
				If CheckBookBindingSource.Current("Business") = uBusType.Condo Then
					btnTenant.Text = "Members"
					btnProperty.Text = "Communities"
					ddProperties.ToolTipText = "Select a Community"
					lblProp.Text = " Community:"
					GenerateMonthlyChargesToolStripMenuItem.Text = "Create Recurring &Charges (Assessments)"
					MoveIn.Visible = False
					MoveOut.Visible = False
					ShortTermReceiptsToolStripMenuItem.Visible = False
				ElseIf CheckBookBindingSource.Current("Business") = uBusType.MobileHome Then
					btnTenant.Text = "Tenants"
					btnProperty.Text = "Parks"
					ddProperties.ToolTipText = "Select a Park"
					lblProp.Text = " Park:"
					GenerateMonthlyChargesToolStripMenuItem.Text = "Create Recurring &Charges (Rent)"
					MoveIn.Visible = True
					MoveOut.Visible = True
					ShortTermReceiptsToolStripMenuItem.Visible = True
				Else
					btnTenant.Text = "Tenants"
					btnProperty.Text = "Properties"
					ddProperties.ToolTipText = "Select a Property"
					lblProp.Text = " Property:"
					GenerateMonthlyChargesToolStripMenuItem.Text = "Create Recurring &Charges (Rent)"
					MoveIn.Visible = True
					MoveOut.Visible = True
					ShortTermReceiptsToolStripMenuItem.Visible = True
				End If
			End If

			' The menu text follows whatever label the tenant button received above.
			TenantsToolStripMenuItem2.Text = btnTenant.Text
			'*** Post Batches ***
			If CheckBookBindingSource.Current IsNot Nothing Then ' Receipts
				PostPayablesToolStripMenuItem.Visible = (CheckBookBindingSource.Current("Accounting_Method") = 1) ' Cash method
				PostReceivablesToolStripMenuItem.Visible = True
				' Each posting item passes the current checkbook ID and the dataset to its own
				' count function. It is enabled only when the count is above zero and the user has
				' Access_Posting. Because And does not short-circuit, every count is computed even
				' without posting rights.
				PostReceivablesToolStripMenuItem.Enabled = (CountPostableReceipts(CheckBookBindingSource.Current("ID"), _2008dataDataSet, 0, 0, 0) > 0) And gUser.Access_Posting
				PostChargesAndCreditsToolStripMenuItem.Enabled = (CountPostableCharges(CheckBookBindingSource.Current("ID"), _2008dataDataSet) > 0) And gUser.Access_Posting
				PostPayablesToolStripMenuItem.Enabled = (CountPostableAccountsPayables(CheckBookBindingSource.Current("ID"), _2008dataDataSet, 0, 0, 0) > 0) And gUser.Access_Posting
				PostDisbursementsToolStripMenuItem.Enabled = (CountPostableDisbursements(CheckBookBindingSource.Current("ID"), _2008dataDataSet, 0, 0, 0) > 0) And gUser.Access_Posting
				PostEditedOrDeletedVoidedDisbursementsToolStripMenuItem.Enabled = (CountPostableChangevoid(CheckBookBindingSource.Current("ID"), _2008dataDataSet, 0, 0, 0) > 0) And gUser.Access_Posting
				PostJournalEntriesToolStripMenuItem.Enabled = (CountPostableJournalEntries(CheckBookBindingSource.Current("ID"), _2008dataDataSet) > 0) And gUser.Access_Posting
				PostRecurringJournalEntriesToolStripMenuItem.Enabled = (CountPostableRecurringJE(CheckBookBindingSource.Current("ID"), _2008dataDataSet) > 0) And gUser.Access_Posting
				PostMiscD.Enabled = (CountPostableMD(CheckBookBindingSource.Current("ID"), _2008dataDataSet) > 0) And gUser.Access_Posting
				' The edit/delete journal items are enabled exactly when there are postable
				' journal or recurring entries.
				EditOrDeleteJournalEntriesToolStripMenuItem.Enabled = PostJournalEntriesToolStripMenuItem.Enabled
				EditOrDeleteRecurringJournalEntriesToolStripMenuItem.Enabled = PostRecurringJournalEntriesToolStripMenuItem.Enabled
				' With no current property, the Direct Deposits item is disabled.
				If Not IsNothing(PropertyBindingSource.Current) Then
					' The direct-deposit count needs both the checkbook ID and the current
					' property ID.
					PostDirectDepositsToolStripMenuItem.Enabled = (CountPostableDirectDeposits(CheckBookBindingSource.Current("ID"), PropertyBindingSource.Current("ID"), _2008dataDataSet) > 0) And gUser.Access_Posting
				Else
					PostDirectDepositsToolStripMenuItem.Enabled = False
				End If
				' The final rule for closing the year requires Administrator level and a
				' PostAfterDate earlier than the checkbook's Fiscal_Begin.
				ClosePreviousFiscalYearToolStripMenuItem.Enabled = (gUser.Level = gLevel.Administrator) And
					(CheckBookBindingSource.Current("PostAfterDate") < CheckBookBindingSource.Current("Fiscal_Begin"))
			Else
				' Every posting item, including PostMiscD and the recurring journal edit item, is
				' reset here.
				PostMiscD.Enabled = False
				EditOrDeleteRecurringJournalEntriesToolStripMenuItem.Enabled = False
				PostPayablesToolStripMenuItem.Visible = False
				PostReceivablesToolStripMenuItem.Visible = False
				PostReceivablesToolStripMenuItem.Enabled = False
				PostChargesAndCreditsToolStripMenuItem.Enabled = False
				PostRecurringJournalEntriesToolStripMenuItem.Enabled = False
				PostPayablesToolStripMenuItem.Enabled = False
				PostDisbursementsToolStripMenuItem.Enabled = False
				PostEditedOrDeletedVoidedDisbursementsToolStripMenuItem.Enabled = False
				PostJournalEntriesToolStripMenuItem.Enabled = False
				PostDirectDepositsToolStripMenuItem.Enabled = False
				ClosePreviousFiscalYearToolStripMenuItem.Enabled = False
				EditOrDeleteJournalEntriesToolStripMenuItem.Enabled = False
			End If
			' Clears the payables posting visibility, then sets it again from Accounting_Method =
			' 1 when a checkbook is current. This is the value that remains.
			PostPayablesToolStripMenuItem.Visible = False
			If CheckBookBindingSource.Current IsNot Nothing Then ' Payments
				PostPayablesToolStripMenuItem.Visible = (CheckBookBindingSource.Current("Accounting_Method") = 1) ' Cash method
			End If

			'********************
			RepairDatabaseToolStripMenuItem.Enabled = gUser.Level = gLevel.Administrator
			TenantsToolStripMenuItem2.Enabled = btnTenant.Enabled
			TicklersToolStripMenuItem.Enabled = gUser.Access_Ticklers
			' The menu move-in and move-out items mirror the toolbar buttons, so these lines must
			' come after the buttons' Visible and Enabled values are set.
			MoveInToolStripMenuItem.Visible = MoveIn.Visible
			MoveOToolStripMenuItem.Visible = MoveOut.Visible
			MoveInToolStripMenuItem.Enabled = MoveIn.Enabled
			MoveOToolStripMenuItem.Enabled = MoveOut.Enabled
			' Redraws the toolbar so the new enabled states and labels show at once.
			ToolStrip1.Refresh()
			EnableTicklers()

		Catch ex As Exception
			' An exception part-way through leaves the items set before it updated and the rest
			' unchanged, and the error goes to HandleError.
			HandleError(ex)
		End Try

	End Sub

End Class
