' Handles the checkbook settings window's events: when the current checkbook row changes, its
' stored values are pushed into the combo boxes and the related binding sources are filtered to
' that checkbook's ID, while user edits in those combo boxes are written back into the current
' row. The flags bChanging and bInit mark the times when the code itself is setting controls, so
' the change handlers skip writing back while a row is loading or a checkbook is being created.
' Creating or deleting a checkbook refills the table adapters here and on the main form, then
' rebinds both. The user-field panel adds rows numbered one past the highest existing field
' number.
Imports VB = Microsoft.VisualBasic
Imports vb6 = Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
Imports System.IO
Imports CrystalDecisions.CrystalReports.engine
Imports System.Drawing.Imaging
Imports CrystalDecisions.Shared
Imports System.Runtime.InteropServices.Marshal

Partial Public Class frmCheckbook
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' sdate, edate, sdate1 and edate1 each start as the time the form instance is built.
    ''' </summary>
    Public sdate As Date = Now 'Start Date
    Public edate As Date = Now 'End Date
    Public sdate1 As Date = Now
    Public edate1 As Date = Now
    Dim sd As New frmShadow(Me)

    Dim bEditCam As Boolean = False
    Dim bEditUser As Boolean = False
    ''' <summary>
    ''' True only while btnNewCheckbook_Click rebuilds the data, so ComboBox8's handler does not
    ''' store a date format during that reload.
    ''' </summary>
    Dim bInit As Boolean = False
    ''' <summary>
    ''' True while CheckBookBindingSource_CurrentChanged loads a row into the controls, so the
    ''' ComboBox1 and ComboBox9 handlers don't write the just-loaded values back.
    ''' </summary>
    Dim bChanging As Boolean = False
    ''' <summary>
    ''' Picks the chart-of-accounts source in btnNewCheckbook_Click: 1 is the base template, 2
    ''' copies from the checkbook in cmbDefCK, 3 copies from cmbDefOtherck using the path in
    ''' txtCKPath, and 4 uses the template file in txtPath.
    ''' </summary>
    Public DefChoice As Integer = 1

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbNum.SelectedIndexChanged
        ' Index 0 means zero-filled check numbers; the label previews number 1245 padded to six
        ' places with zeros or with spaces.
        If cmbNum.SelectedIndex = 0 Then
            lblZerofill.Text = "001245"
        Else
            lblZerofill.Text = "  1245"
        End If
        ' The MICR row stores a Boolean, True only when index 0 is selected.
        FKCheckBookMICRBindingSource.Current("ZeroFill") = (cmbNum.SelectedIndex = 0)
    End Sub

    Private Sub Label31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MaskedTextBox1_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles MaskedTextBox1.MaskInputRejected

    End Sub

    Private Sub LockBox_EnabledLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox9.SelectedIndexChanged
        ' Skipped during a row load, because CurrentChanged sets SelectedIndex from the stored
        ' value and writing it back would be redundant.
        If Not bChanging Then
            ' The method is stored as the list index itself, which is also how CurrentChanged sets
            ' the selection back from row.Accounting_Method.
            CheckBookBindingSource.Current("Accounting_Method") = CInt(sender.selectedindex)
        End If
    End Sub

    Private Sub GroupBox4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.Click

    End Sub

    Private Sub TabControl1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.GotFocus

    End Sub

    Private Sub TabControl1_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles TabControl1.Layout

    End Sub

    Private Sub mon1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ChangeFY()
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        ChangeFY()
    End Sub

    Private Sub mskFYEnd_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub

    Private Sub TableLayoutPanel5_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TableLayoutPanel5.Paint

    End Sub

    Private Sub Label37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label37.Click

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Forms.frmMain.DisplayPost("Payables")
    End Sub

    Private Sub pic1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        ' Ignored while a new checkbook is being created.
        If Not bInit Then
            ' Converts the displayed pattern to a .NET date format: "MM/DD/YYYY" lowercases to
            ' "mm/dd/yyyy", then every m becomes M, giving "MM/dd/yyyy", because lowercase m means
            ' minutes and d and y must be lowercase.
            Dim strFormat As String = LCase(ComboBox8.Text)
            strFormat = strFormat.Replace("m", "M")
            lblIndicator.Text = ComboBox8.Text
            lblDate.Text = Format(Now, strFormat)
            ' The converted pattern is stored in the row, not the text shown in the combo.
            CheckBookBindingSource.Current("DateFormat") = strFormat
            UpdateCheck()
        End If
    End Sub

    Private Sub LockBox_EnabledCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockBox_EnabledCheckBox.CheckedChanged
        ' The lockbox settings are shown only while the box is checked.
        gbLockbox.Visible = LockBox_EnabledCheckBox.Checked
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim BusType As modGeneral.uBusType

        ' During a row load the text-to-type mapping is skipped, but the label below still updates
        ' from the stored value.
        If Not bChanging Then
            ' Text matching none of these cases leaves BusType at the enum's zero value, and that
            ' value is then stored.
            Select Case ComboBox1.Text
                Case "Commercial Rentals"
                    BusType = modGeneral.uBusType.Commercial
                Case "Condo/HOA Association"
                    BusType = modGeneral.uBusType.Condo
                Case "Manufactured Home Park"
                    BusType = modGeneral.uBusType.MobileHome
                Case "Other"
                    BusType = modGeneral.uBusType.Other
                Case "Residential Rentals"
                    BusType = modGeneral.uBusType.Residential
                Case "Self-Storage"
                    BusType = modGeneral.uBusType.SelfStorage
                Case "Slip/Fixed Base Operation"
                    BusType = modGeneral.uBusType.Marina
            End Select
            CheckBookBindingSource.Current("Business") = BusType
        End If

        ' Condo/HOA checkbooks call prepaid money an assessment; all other types call it rent.
        If CheckBookBindingSource.Current("Business") = modGeneral.uBusType.Condo Then
            lblPrepaid.Text = "Prepaid Assessment:"
        Else
            lblPrepaid.Text = "Prepaid Rent:"
        End If
    End Sub

    Private Sub TableLayoutPanel5_Paint_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub TextBox4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.DoubleClick
        RunExecute(FKCheckBookMICRBindingSource.Current("Website"), "")
    End Sub

    Private Sub TextBox4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox4.MouseDoubleClick

    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

    End Sub

    Private Sub Label48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SplitContainer2_Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer2.Paint

    End Sub

    Private Sub CheckBookBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBookBindingSource.CurrentChanged
        Dim row As _2008dataDataSet.CheckBookRow

        ' Nothing is loaded when the list has no current row, for example when no checkbook
        ' exists.
        If Not CheckBookBindingSource.Current Is Nothing Then
            ' Held True until the end of the load, so the combo handlers fired by the assignments
            ' below don't write back into the row.
            bChanging = True
            ComboBox3.SelectedIndex = 0
            row = CType(CType(CheckBookBindingSource.Current, DataRowView).Row, _2008dataDataSet.CheckBookRow)

            ' A null PrintChecks is treated as manual printing and is written back into the row as
            ' False.
            If Not IsDBNull(row("PrintChecks")) Then
                If Not row.PrintChecks Then
                    cmbPrinting.Text = "Manual"
                Else
                    cmbPrinting.Text = "Computer Generated"
                End If
            Else
                row.PrintChecks = False
                cmbPrinting.Text = "Manual"
            End If
            ChangePrintStatus()

            ' A null Business selects the fourth list item by position; stored values are mapped
            ' to the same texts that ComboBox1_SelectedIndexChanged maps back to types.
            If IsDBNull(row("Business")) Then
                ComboBox1.SelectedIndex = 3
            Else
                Select Case row.Business
                    Case modGeneral.uBusType.Commercial
                        ComboBox1.Text = "Commercial Rentals"
                    Case modGeneral.uBusType.Condo
                        ComboBox1.Text = "Condo/HOA Association"
                    Case modGeneral.uBusType.Marina
                        ComboBox1.Text = "Slip/Fixed Base Operation"
                    Case modGeneral.uBusType.MobileHome
                        ComboBox1.Text = "Manufactured Home Park"
                    Case modGeneral.uBusType.Other
                        ComboBox1.Text = "Other"
                    Case modGeneral.uBusType.Residential
                        ComboBox1.Text = "Residential Rentals"
                    Case modGeneral.uBusType.SelfStorage
                        ComboBox1.Text = "Self-Storage"
                End Select
                ComboBox1.Refresh()
            End If

            If IsDBNull(row("Accounting_Method")) Then
                ComboBox9.SelectedIndex = 0
            Else
                ' The stored integer must lie within the combo's item range, or setting
                ' SelectedIndex throws ArgumentOutOfRangeException.
                ComboBox9.SelectedIndex = row.Accounting_Method
            End If

            ' Months are stored from 1 and the list counts from 0, so stored month 1 selects index
            ' 0; a null month selects index 1.
            If IsDBNull(CheckBookBindingSource.Current("Fiscal_Yr_Start_Mo")) Then
                Fiscal_Yr_Start_MoComboBox.SelectedIndex = 1
            Else
                Fiscal_Yr_Start_MoComboBox.SelectedIndex = CheckBookBindingSource.Current("Fiscal_Yr_Start_Mo") - 1
            End If

            ' If this text matches a list item, the selection change runs ComboBox8's handler,
            ' which checks bInit rather than bChanging, so the converted pattern is stored in the
            ' row.
            If IsDBNull(CheckBookBindingSource.Current("DateFormat")) Then ComboBox8.Text = "MM/DD/YYYY"

            ' Each filter compares the Group_ID column with the checkbook's GUID written as quoted
            ' text.
            FKCheckBookMICRBindingSource.Filter = "Group_ID = '" & CheckBookBindingSource.Current("ID").ToString & "'"
            ' Checks and receipts are listed only when PostStatus is above zero.
            FKCheckBookChecksBindingSource.Filter = "PostStatus > 0"
            ReceiptsBindingSource.Filter = "PostStatus > 0"
            SetMiscFields()
            PropertyBindingSource.Filter = "Group_ID ='" & CheckBookBindingSource.Current("ID").ToString & "'"
            ToolStripComboBox3.SelectedIndex = 0
            UpdateUserFields()
            ToolStripComboBox1.Text = "Current Fiscal Year"
            ToolStripComboBox2.Text = "Current Fiscal Year"
            ' Limits defaults to this checkbook's cash defaults that belong to no property, i.e.
            ' whose property_id is the empty GUID.
            DefaultsBindingSource.Filter = "Group_ID ='" & CheckBookBindingSource.Current("ID").ToString & "' and property_id = '" & System.Guid.Empty.ToString & "' and defaultcash =true"
            UsrAcct2.Type = usrAcct.uType.Income
            UsrAcct2.GroupID = CheckBookBindingSource.Current("ID")
            SetDefaultFormat()
            bChanging = False
        End If
    End Sub

    Private Sub pnlGL_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub CheckBookDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CheckBookDataGridView.CellContentClick

    End Sub

    Private Sub CheckBookDataGridView_CellFormatting1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CheckBookDataGridView.CellFormatting
        ' The Business column's display text comes from the colType cell of the same row; values
        ' matching no case are shown unchanged.
        If CheckBookDataGridView.Columns(e.ColumnIndex).Name = "colBusiness" Then
            If Not IsDBNull(CheckBookDataGridView.Rows(e.RowIndex).Cells("colType").Value) Then
                Select Case CheckBookDataGridView.Rows(e.RowIndex).Cells("colType").Value
                    Case modGeneral.uBusType.Commercial
                        e.Value = "Commercial"
                    Case modGeneral.uBusType.Condo
                        e.Value = "Condo/HOA"
                    Case modGeneral.uBusType.Other
                        e.Value = "Other"
                    Case modGeneral.uBusType.Residential
                        e.Value = "Residential"
                    Case modGeneral.uBusType.SelfStorage
                        e.Value = "Self-Storage"
                    Case modGeneral.uBusType.MobileHome
                        e.Value = "Man. Homes"
                    Case modGeneral.uBusType.Marina
                        e.Value = "Fixed Base"
                End Select
            End If
        End If
    End Sub

    Private Sub CheckBookDataGridView_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles CheckBookDataGridView.RowsAdded

    End Sub

    Private Sub CheckBookDataGridView_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles CheckBookDataGridView.RowsRemoved

    End Sub

    Private Sub SplitContainer1_SplitterMoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles SplitContainer1.SplitterMoved

    End Sub

    Private Sub Checkbook_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged

    End Sub

    Private Sub Checkbook_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Restores the normal cursor if a wait cursor is still set from loading.
        If System.Windows.Forms.Cursor.Current = Cursors.WaitCursor Then System.Windows.Forms.Cursor.Current = Cursors.Default

        ' With no checkbooks yet, the new-checkbook panel opens with option 1 forced, and copying
        ' from an existing checkbook is disabled because there is none to copy.
        If CheckBookBindingSource.Count < 1 Then
            rbCA1.Checked = True
            rbca2.Enabled = False
            cmbDefCK.Enabled = False
            pnlNew.Visible = True
        End If

        ' Only positive positions are applied, since position 0 is where the list already starts.
        If DefaultPosition > 0 Then CheckBookBindingSource.Position = DefaultPosition
        SetDefaultInterface()
    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBookDataGridView_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles CheckBookDataGridView.UserDeletedRow

    End Sub

    Private Sub BindingNavigator1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigator1.MouseHover

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Limits the dialog to choosing one existing .mdb file.
        With OpenFileDialog1
            .CheckFileExists = True
            .SupportMultiDottedExtensions = False
            .Multiselect = False
            .Title = "Open Database"
            .AddExtension = True
            .Filter = "BRIDEVIK Databases (*.mdb)|*.mdb"
            .FileName = ""
            .ShowDialog()
        End With
    End Sub

    Private Sub btnNewCheckbook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewCheckbook.Click
        ProgressBar1.Value = 10
        Dim strPath As String
        Dim newID As Guid = System.Guid.NewGuid
        ' Set before the chart is built and cleared only after all lists are refilled, so
        ' date-format changes during the rebinding are not stored.
        bInit = True
        ProgressBar1.Value = 0

        Select Case DefChoice
            Case 1
                ' The base template lives under guBasePath in Templates\CA.
                strPath = Path.Combine(guBasePath, "Templates\CA\glDef.ca")
                NewDefaultChartofAccounts(strPath)
            Case 2
                CopyChartOfAccounts(cmbDefCK.Text, "")
            Case 3
                CopyChartOfAccounts(cmbDefOtherck.Text, txtCKPath.Text)
            Case 4
                NewDefaultChartofAccounts(txtPath.Text)
        End Select

        ProgressBar1.Value = 60
        ProgressBar1.Value = 80
        ' The defaults adapter fills the GLAccts table, so the accounts just created or copied
        ' appear in the lists.
        DefaultsTableAdapter.Fill(Me._2008dataDataSet.GLAccts)
        CheckBookTableAdapter.Fill(Me._2008dataDataSet.CheckBook)
        ' Any exception from resetting the bindings is swallowed, and the steps below still run.
        Try
            DefaultsBindingSource.ResetBindings(False)
            CheckBookBindingSource.ResetBindings(False)
        Catch ex As Exception
        End Try
        ' The checkbook was written apart from the list, so the window is moved onto it by its ID.
        CheckBookBindingSource.Position = CheckBookBindingSource.Find("ID", CreatedID)
        MICRTableAdapter.Fill(Me._2008dataDataSet.MICR)
        ' The main form's bInitDate is raised only around its checkbook refill and rebind, and
        ' lowered again below.
        My.Forms.frmMain.bInitDate = True
        My.Forms.frmMain.CheckBookTableAdapter.Fill(My.Forms.frmMain._2008dataDataSet.CheckBook)
        My.Forms.frmMain.RebindCheckbooks()
        SetDefaultInterface()
        pnlNew.Visible = False
        My.Forms.frmMain.bInitDate = False
        ProgressBar1.Value = 100
        bInit = False
        pnlNew.Visible = False
        ProgressBar1.Value = 0
    End Sub

    Private Sub btnCancelNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelNew.Click
        pnlNew.Visible = False
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Dim id As Guid
        Dim strMsg As String = "Removing this checkbook will remove all properties, units, tenants within this checkbook" & vbCrLf & "and delete all general ledger entries related to it."
        strMsg &= vbCrLf & vbCrLf & "Do you really want to remove this checkbook?"

        ' The checkbook is removed only if the user answers Yes.
        If MsgBox(strMsg, MsgBoxStyle.YesNo, "Delete Checkbook '" & CheckBookBindingSource.Current("cHECKBOOK_NAME") & "'") = MsgBoxResult.Yes Then
            Me.SuspendLayout()
            Dim rv As DataRowView = CType(CheckBookBindingSource.Current, DataRowView)
            ' A row that was never saved only has its pending edit cancelled; there is nothing in
            ' the database to delete.
            If rv.IsNew Then
                rv.CancelEdit()
            Else
                id = rv("ID")
                ' The empty GUIDs leave the other ID arguments unset, and the "Checkbook" argument
                ' selects which kind of record is deleted.
                DeleteEverything(id, System.Guid.Empty, System.Guid.Empty, System.Guid.Empty, "Checkbook")
                ' Both the main form's checkbooks and properties are refilled, because deleting a
                ' checkbook also removes its properties.
                My.Forms.frmMain.bInitDate = True
                My.Forms.frmMain.CheckBookTableAdapter.Fill(My.Forms.frmMain._2008dataDataSet.CheckBook)
                My.Forms.frmMain.RebindCheckbooks()
                My.Forms.frmMain.bInitDate = False
                My.Forms.frmMain.PropertyTableAdapter.Fill(My.Forms.frmMain._2008dataDataSet._Property)
                My.Forms.frmMain.RebindProperties()
                ' This form's own list is refilled last and its bindings reset, so the current row
                ' moves off the deleted checkbook.
                CheckBookTableAdapter.Fill(Me._2008dataDataSet.CheckBook)
                CheckBookBindingSource.ResetBindings(False)
                My.Forms.frmMain.progressbar.Value = 0
                My.Forms.frmMain.StatusStrip1.Refresh()
            End If
            Me.ResumeLayout()
        End If
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

        'Initialize MICR Format Combo Box
        With cmbCheckStyle.Items
            ' The 14 standard styles take indices 0 to 13, so Custom is index 14 without MICR
            ' styles and index 19 with them.
            .Clear()
            .Add("Deluxe 81064")
            .Add("Generic Check On Top")
            .Add("Generic Check In Middle")
            .Add("Generic Check On Bottom")
            .Add("Deluxe 81013")
            .Add("Deluxe 81004")
            .Add("Intuit 085")
            .Add("Intuit 103G or 414")
            .Add("NEBS DCB166 or 9024")
            .Add("NEBS DCT153/154 or 9025")
            .Add("NEBS DLM105/108 or 9039")
            .Add("NEBS 915403")
            .Add("NEBS DLM102")
            .Add("SF 5001")
            ' The five MICR check styles are offered only when gSerialRecord.MICR is True.
            If gSerialRecord.MICR = True Then
                .Add("Deluxe 80502 [MICR]")
                .Add("SV 30101B [MICR]")
                .Add("Generic Check On Top [MICR]")
                .Add("Generic Check In Middle [MICR]")
                .Add("Generic Check On Bottom [MICR]")
            End If
            .Add("Custom")
        End With

        ' Six formats; index 3 is "Text", which every new user field starts with.
        With User_FormatComboBox.Items
            .Clear()
            .Add("Currency")
            .Add("Date")
            .Add("Number")
            .Add("Text")
            .Add("Time")
            .Add("Yes/No")
        End With

        micrp = TabControl2.TabPages("MicrPage")

        ' Any failure creating the printer object or reading its fonts is swallowed, and cmbFont
        ' keeps whatever fonts were added before the failure.
        Try
            Dim objPrinter As New vb6.Printer
            Dim i As Integer
            Dim strFont As String

            'See if MICR font is available
            With cmbFont.Items
                .Clear()
                For i = 0 To objPrinter.FontCount - 1
                    strFont = UCase(objPrinter.Fonts(i))
                    ' Names are compared in uppercase: a font must contain "MICR" followed by a
                    ' space or be exactly "MICR" after trimming, so "MICR E13B" matches but
                    ' "MICROGRAPH" does not; the font is added under its original name.
                    If strFont.ToString.Contains("MICR ") Or strFont.ToString.Trim = "MICR" Then
                        .Add(objPrinter.Fonts(i))
                    End If
                Next
            End With

        Catch ex As Exception
        End Try

    End Sub

   
    Private Sub ReceiptsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ReceiptsDataGridView.CellContentClick

    End Sub

    Private Sub ToolStripComboBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.Click

    End Sub

    Private Sub UserFieldsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles UserFieldsDataGridView.CellContentClick
        ' Clicking the content of any cell opens the user-field editing panel.
        pnlCustom.Visible = True

    End Sub
    Private Sub BindingNavigatorAddNewItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem1.Click
        ' Declared as Object, so the comparisons and the addition below are late-bound against the
        ' FieldNum values.
        Dim cntr As Object = 0
        Dim rv As DataRowView

        Dim strCaption As String


        ' Finds the highest FieldNum among the rows the binding source currently lists.
        If UserFieldsBindingSource.Count > 0 Then

            For Each rv In UserFieldsBindingSource
                If rv("FieldNum") > cntr Then
                    cntr = rv("FieldNum")
                End If
            Next

        End If
        ' The new number is one past the highest: an empty list gives 1, and numbers 1, 2 and 5
        ' give 6.
        cntr += 1

        ' Clears the saved previous values; Button16_Click clears the same three on cancel.
        strOldName = ""
        strOldDescription = ""
        strOldFormat = ""
        ' The binding source is moved onto the new row, so Current refers to it when the title is
        ' set below.
        rv = UserFieldsBindingSource.AddNew
        UserFieldsBindingSource.Position = UserFieldsBindingSource.IndexOf(rv)
        rv("FieldNum") = cntr
        rv("group_ID") = CheckBookBindingSource.Current("ID")
        rv("property_ID") = CheckBookBindingSource.Current("ID")
        rv("unit_ID") = System.Guid.Empty
        rv("Vendor_ID") = System.Guid.Empty
        rv("Owner_ID") = System.Guid.Empty
        rv("Tenant_ID") = System.Guid.Empty


        Dim f As Boolean = False
        ' Button17 stays disabled until the new row is filled in.
        Button17.Enabled = False
        ' Sets the flag column that matches the chosen category; any other text sets no flag.
        Select Case ToolStripComboBox3.Text
            Case "Tenant User Fields"
                rv("Tenant") = True
            Case "Property User Fields"
                rv("Property") = True
            Case "Unit User Fields"
                rv("UNit") = True
            Case "Vendor User Fields"
                rv("Vendor") = True
            Case "Owner User Fields"
                rv("Owner") = True
        End Select


        User_FormatComboBox.SelectedIndex = 3

        ' The caption drops the category text's last character and appends the number, so "Tenant
        ' User Fields" with number 6 gives "Tenant User Field 6".
        strCaption = ToolStripComboBox3.Text.Remove(ToolStripComboBox3.Text.Length - 1) & " " & cntr.ToString

        PanelCaption.Text = ToolStripComboBox3.Text
        UserFieldsBindingSource.Current("User_Title") = strCaption
        User_TitleTextBox.Text = strCaption
        bEditUser = False

        pnlCustom.Visible = True
        Button17.Enabled = True
    End Sub

    Private Sub ToolStripComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox3.SelectedIndexChanged

        UpdateUserFields()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click

        ' Discards the pending edits on the current row; for a row just added with AddNew, this
        ' removes the row.
        UserFieldsBindingSource.CancelEdit()
        strOldName = ""
        strOldDescription = ""
        strOldFormat = ""
        pnlCustom.Visible = False

    End Sub
End Class
