''' <summary>
''' Lets the user pick tenants or members, by group, by the current property or by a list of chosen
''' properties plus a billing frequency, and then creates their recurring charges in one batch.
''' SetFilter turns the selector, the frequency combo and a Status rule into a filter on
''' TenantBindingSource, and it runs again whenever those inputs change. CreateChargesInterface
''' walks the filtered grid rows and opens the company database through DAO. For each row it asks
''' before duplicating existing charges, calls CreateRecurringCharges, may update the ledger
''' balance, and logs the result to TextBox1. While that run is going, bPosting makes the grid's
''' CellFormatting handler skip its lookups, and afterward the Tenant table is saved and refilled.
''' </summary>
Public Class frmRecurringCharges


    Public Sub UpdateProperty(ByVal PropID As Guid)

    End Sub


    Public Sub CreateChargesInterface()
        Dim tmpLog As String
        Dim errors As Integer


        ' Every input that could change the selection or the options is locked before the loop, so
        ' the rows being processed cannot change partway through the run.
        GroupBox1.Enabled = False
        ProgressBar1.Value = 0
        ProgressBar1.Visible = True
        UsrPropSelect1.Enabled = False
        ComboBox1.Enabled = False
        DateTimePicker1.Enabled = False
        Button3.Enabled = False
        Button2.Enabled = False

        ckShowCharges.Enabled = False
        CheckBox1.Enabled = False
        ckPost.Enabled = False

        Label9.Text = "Creating Charges"

        Dim tRS As DAO.Recordset
        Dim NumCharges As Decimal
        Dim CompDB As DAO.Database
        Dim CompWS As DAO.DBEngine
        Dim IsOkay As Boolean

        Dim TmpStr As String = "Preparing charges..." & vbCrLf

        TextBox1.Visible = True
        TenantDataGridView.Visible = False
        ' Lets the form repaint, so the log box replaces the grid before the long loop starts.
        My.Application.DoEvents()

        ' While this is True, TenantDataGridView_CellFormatting returns at once and skips
        ' property-name and charge-total lookups for each cell it paints.
        bPosting = True
        Dim Div As Double
        Dim Total As Integer = 0
        errors = 0


        Div = 100 / TenantDataGridView.Rows.Count
        TmpStr = TmpStr & "These charges will " & IIf(ckPost.Checked, "", " not ") & " be automatically posted." & vbCrLf
        TmpStr = TmpStr & "Generating charges for:" & vbCrLf
        TextBox1.Text = TmpStr

        Button1.Enabled = False
        ' Stops the binding source from raising change events while charges are written. This flag
        ' is turned back on only after the Tenant table is refilled.
        TenantBindingSource.RaiseListChangedEvents = False

        Dim ChargeDate As Date

        CompWS = New DAO.DBEngine
        ' The workgroup file is set on the engine before OpenDatabase, so the database opens under
        ' that security file.
        CompWS.SystemDB = "System.mdw"
        IsOkay = True


        ' One DAO connection is shared by every row's duplicate check and is closed after the
        ' loop.
        CompDB = CompWS.OpenDatabase(gBRIDEVIKDatabase)

        For Each dr As DataGridViewRow In TenantDataGridView.Rows

            Try
                ' A row is included when its checkbox is True or was never set. Load makes unset
                ' checkboxes display as checked (NullValue = True), so these two cases match what
                ' the user sees.
                If CBool(dr.Cells(0).Value) Or (dr.Cells(0).Value Is Nothing) Then
                    ' RadioButton1 takes each row's own date from its fifth cell. Otherwise every
                    ' row uses the single date in the picker, with the time dropped through
                    ' ToShortDateString.
                    If RadioButton1.Checked Then
                        ChargeDate = CDate(dr.Cells(4).Value.ToString)
                    Else
                        ChargeDate = CDate(DateTimePicker1.Value.ToShortDateString)
                    End If

                    ' Looks for charges of type 8 or 9 already posted for this tenant on the
                    ' charge date. The date is written as MM/dd/yyyy with the invariant culture
                    ' because Jet reads #...# date literals in US month/day order.
                    tRS = CompDB.OpenRecordset("Select * from tcharge where tenant_ID = '" & dr.Cells("ColID").Value.ToString & "' and Post_date = #" & ChargeDate.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and (Type =8 or Type = 9)")


                    IsOkay = True
                    If tRS.RecordCount > 0 Then
                        ' The user is asked about each duplicate one row at a time. Answering No
                        ' leaves IsOkay False, and the row is logged as skipped.
                        IsOkay = MsgBox("There are already charges for '" & dr.Cells("DataGridViewTextBoxColumn8").Value & " for " & ChargeDate.ToShortDateString & "." & vbCrLf & "Do you want to create additional charges?", MsgBoxStyle.YesNo, "Duplicate Charges") = MsgBoxResult.Yes
                    End If
                    tRS.Close()
                    tRS = Nothing
                    If IsOkay Then
                        ' The returned count decides the branches below: above zero means charges
                        ' were made, zero means the tenant had none, and a negative value is
                        ' counted as an error.
                        NumCharges = CreateRecurringCharges(dr.Cells("ColID").Value, ChargeDate, ckPost.Checked)

                        If NumCharges > 0 Then
                            If ckPost.Checked Then
                                Dim TmpID As New Guid(dr.Cells("ColID").Value.ToString)
                                ' The ledger balance is recalculated only when the charges were
                                ' posted, since unposted charges are not applied here.
                                UpdateTenantLedgerBalance(TmpID, True, "", False)
                            End If
                            ' Each entry is put in front of tmpLog, so the newest tenant appears
                            ' at the top of the log below the fixed header in TmpStr.
                            tmpLog = "     " & dr.Cells("DataGridViewTextBoxColumn8").Value & vbCrLf & tmpLog
                        ElseIf NumCharges = 0 Then
                            tmpLog = "     No Charges for " & dr.Cells("DataGridViewTextBoxColumn8").Value & vbCrLf & tmpLog
                        Else
                            tmpLog = "Error creating charges for charges for " & dr.Cells("DataGridViewTextBoxColumn8").Value & vbCrLf & tmpLog
                            errors += 1
                        End If

                    Else
                        tmpLog = "      " & dr.Cells("DataGridViewTextBoxColumn8").Value & " - skipped" & vbCrLf & tmpLog
                    End If


                    TextBox1.Text = TmpStr & tmpLog
                    ' Total counts only the included rows. Rows with unchecked boxes are neither
                    ' counted nor advance the progress bar.
                    Total = Total + 1
                    ProgressBar1.Value = Math.Min(ProgressBar1.Maximum, CInt(ProgressBar1.Value + Div))
                    ProgressBar1.Update()
                    ProgressBar1.Refresh()

                End If
                My.Application.DoEvents()
            Catch ex As Exception
                errors += 1
            End Try
        Next
        CompDB.Close()
        CompDB = Nothing
        CompWS = Nothing


        'Update the Tenant table to show the next billing date.

        TenantTableAdapter.Update(_2008dataDataSet.Tenant)
        ' The table is refilled after saving so the grid shows the values stored in the database.
        ' Events are turned back on only after that, so the grid rebinds once.
        TenantTableAdapter.Fill(_2008dataDataSet.Tenant)
        TenantBindingSource.RaiseListChangedEvents = True

        TextBox1.Text = TextBox1.Text & vbCrLf

        TextBox1.Text = TextBox1.Text & Total.ToString & " records processed." & vbCrLf

        If errors > 0 Then
            TextBox1.Text = TextBox1.Text & errors.ToString & " Errors."
        End If


        ' Button1 becomes Close and btnProcess stays disabled, so the batch cannot be run a second
        ' time from this form instance.
        Button1.Text = "&Close"
        Button1.Enabled = True
        ProgressBar1.Value = 100
        btnProcess.Enabled = False
        bPosting = False
    End Sub


    Private Sub frmRecurringCharges_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub frmRecurringCharges_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Turns the main form's menus back on whenever this form closes.
        frmMain.EnableMenus()
    End Sub

    Public Sub New()

        InitializeComponent()
    End Sub
    Public Initing As Boolean = False
    ''' <summary>
    ''' Set only for the length of CreateChargesInterface and read by
    ''' TenantDataGridView_CellFormatting.
    ''' </summary>
    Public bPosting As Boolean = False
    Private Sub Recur_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim scope As String
        Try
            ' A Business value of 1 titles the form for assessments. Any other value titles it for
            ' rent.
            If frmMain.CheckBookBindingSource.Current("Business") = 1 Then
                Me.Text = "Recurring Charges (Assessments)"
            Else
                Me.Text = "Recurring Charges (Rent)"
            End If
            Dim TmpDg As DataGridView
            TmpDg = TenantDataGridView
            ' DisplayIndex changes only the on-screen column order. Code elsewhere that uses
            ' numeric cell indexes, such as cell 0 and cell 4, still gets the designer column
            ' order.
            TmpDg.Columns("Include").DisplayIndex = 0
            TmpDg.Columns("colProperty").DisplayIndex = 1
            TmpDg.Columns("DataGridViewTextBoxColumn7").DisplayIndex = 2
            TmpDg.Columns("DataGridViewTextBoxColumn8").DisplayIndex = 3
            TmpDg.Columns("BillDate").DisplayIndex = 4
            TmpDg.Columns("CalcDate").DisplayIndex = 5
            TmpDg.Columns("Amount").DisplayIndex = 6

            TmpDg = Nothing

            ' Constraints are turned off so the Unit, Tenant and Property tables can be filled one
            ' at a time without failing on relations between them.
            _2008dataDataSet.EnforceConstraints = False
            ' The adapters must get the connection string before the Fill calls below.
            TenantTableAdapter.Connection.ConnectionString = DataConnection
            UnitTableAdapter.Connection.ConnectionString = DataConnection
            PropertyTableAdapter.Connection.ConnectionString = DataConnection

            Me.UnitTableAdapter.Fill(Me._2008dataDataSet.Unit)
            Me.TenantTableAdapter.Fill(Me._2008dataDataSet.Tenant)
            Me.PropertyTableAdapter.Fill(Me._2008dataDataSet._Property)
            UsrPropSelect1.Group = frmMain.CheckBookBindingSource.Current("ID")
            ' Index 0 chooses group scope, which makes SetFilter and SetCloseFilter filter by
            ' Group_Id.
            UsrPropSelect1.ComboBox1.SelectedIndex = 0
            UsrPropSelect2.Group = frmMain.CheckBookBindingSource.Current("ID")
            UsrPropSelect2.ComboBox1.SelectedIndex = 0


            TenantBindingSource.Sort = "Property_Id ASC, Unit_Nbr ASC, DisplayName ASC"

            TextBox1.Visible = False

            scope = "tenants"


            If frmMain.CheckBookBindingSource.Current("Business") = uBusType.Condo Then
                scope = "members"
                RadioButton1.Text = "Use Member's Next Billing Date"
            Else
                RadioButton1.Text = "Use Tenant's Next Billing Date"
            End If

            Label2.Text = "BRIDEVIK will create charges for all the " & scope & " selected."
            ' Makes include checkboxes with no value display as checked. CreateChargesInterface
            ' treats them as included too.
            TenantDataGridView.Columns(0).DefaultCellStyle.NullValue = True
            CheckNullCells(TenantDataGridView)
            ComboBox1.Text = "Monthly"
            ProgressBar1.Visible = False
            btnProcess.Enabled = True
            TextBox1.Size = TenantDataGridView.Size
            ' The tenant filter is built only after the adapters are filled and the selectors are
            ' set up, because it reads both.
            SetFilter()
            SetCloseFilter()
            ' The Post checkbox starts from the company's Autopost default.
            ckPost.Checked = frmMain.dbDefaultBindingSource.Current("Autopost")

            ' Hides the property ID column in the second grid. TenantDataGridView1_CellFormatting
            ' still reads it to show the property name.
            TenantDataGridView1.Columns("DataGridViewTextBoxColumn4").Visible = False


        Catch ex As Exception
            MsgBox("Unable to load recurring charges: " & ex.Message, MsgBoxStyle.Exclamation, "Recurring Charges")


        End Try

    End Sub

    Private Sub SplitContainer1_Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub frmRecurringCharges_QueryAccessibilityHelp(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryAccessibilityHelpEventArgs) Handles Me.QueryAccessibilityHelp

    End Sub

    Private Sub Recur_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Clears a wait cursor that may still be showing when the form first appears.
        If Cursor.Current = Cursors.WaitCursor Then Cursor.Current = Cursors.Default
    End Sub

    Private Sub btnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcess.Click
        CreateChargesInterface()
        ' Keeps the grid hidden after the run so the log in TextBox1 stays in view.
        TenantDataGridView.Visible = False
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub


    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub



    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim bDat As DateTime
        ' Only Monthly computes a date: it passes the date one month ahead to StartOfMonth. Every
        ' other frequency leaves the picker at the current date and time.
        bDat = Now
        Select Case ComboBox1.Text
            Case "Weekly"

            Case "Monthly"
                bDat = StartOfMonth(DateAdd(DateInterval.Month, 1, Now))
            Case "Bi-Weekly"

            Case "Bi-Monthly"

            Case "Quarterly"

            Case "Semi-Annual"

            Case "Annual"

        End Select
        DateTimePicker1.Value = bDat
        ' Changing the frequency also changes the Payment_type clause, so the filter is rebuilt.
        SetFilter()

    End Sub


    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SplitContainer3_Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    ''' <summary>
    ''' Works out a filter string for the second property selector from its selection index, in the
    ''' same way as the first three cases of SetFilter.
    ''' </summary>
    Public Sub SetCloseFilter()
        Dim SelectString As String = ""
        Dim GrpID As Guid

        GrpID = UsrPropSelect2.Group
        Select Case UsrPropSelect2.ComboBox1.SelectedIndex
            Case 0
                SelectString = "Group_Id = '" & GrpID.ToString & "'"
            Case 1
                SelectString = "Property_Id = '" & frmMain.PropertyBindingSource.Current("ID").ToString & "'"
            Case 2
                SelectString = ""
                Dim TmpStr As String = ""
                Dim I As Integer
                I = 0
                For Each p As String In UsrPropSelect2.Props
                    TmpStr = "Property_ID ='" & p & "'"
                    If I > 0 Then
                        TmpStr = TmpStr & " or "
                    End If
                    I += 1
                Next
                SelectString = TmpStr
        End Select
    End Sub

    ''' <summary>
    ''' Builds TenantBindingSource.Filter from the selector scope, Status = 0 and a Payment_type
    ''' chosen from the frequency. Group and property IDs are written in quotes as GUID strings.
    ''' </summary>
    Private Sub SetFilter()
        Dim SelectString As String = ""
        Dim TmpScript As String
        Dim GrpID As Guid

        Cursor = Cursors.WaitCursor
        GrpID = UsrPropSelect1.Group

        If ckShowCharges.Checked Then
            TenantDataGridView.Columns("Amount").Visible = True
        Else
            TenantDataGridView.Columns("Amount").Visible = False
        End If

        Select Case UsrPropSelect1.ComboBox1.SelectedIndex
            Case 0
                SelectString = "Group_Id = '" & GrpID.ToString & "'"
            Case 1
                SelectString = "Property_Id = '" & frmMain.PropertyBindingSource.Current("ID").ToString & "'"
            Case 2
                SelectString = ""
                Dim TmpStr As String = ""
                Dim I As Integer
                I = 0
                For Each p As String In UsrPropSelect1.Props
                    If I > 0 Then
                        TmpStr = TmpStr & " or "
                    End If
                    TmpStr = TmpStr & "Property_ID ='" & p & "'"
                    I += 1
                Next
                ' The OR list is put in parentheses so the AND clauses that follow apply to all of
                ' it. For example, properties A and B with Monthly give "(Property_ID ='A' or
                ' Property_ID ='B') and Status = 0 and Payment_type = 2". An empty selection gives
                ' "false", so no rows are shown.
                If I > 0 Then SelectString = "(" & TmpStr & ")" Else SelectString = "false"
        End Select


        SelectString = SelectString & " and Status = 0"
        TmpScript = ""

        ' Frequencies map to Payment_type codes as follows: Weekly 0, Bi-Weekly 1, Monthly 2,
        ' Bi-Monthly 3, Quarterly 4, Semi-Annual 5, Annual 6, Custom 9. Any other text adds no
        ' frequency clause.
        Select Case ComboBox1.Text
            Case "Weekly"
                TmpScript = " and Payment_type = 0"
            Case "Monthly"
                TmpScript = " and Payment_type = 2"
            Case "Bi-Weekly"
                TmpScript = " and Payment_type = 1"
            Case "Bi-Monthly"
                TmpScript = " and Payment_type = 3"
            Case "Quarterly"
                TmpScript = " and Payment_type = 4"
            Case "Semi-Annual"
                TmpScript = " and Payment_type = 5"
            Case "Annual"
                TmpScript = " and Payment_type = 6"
            Case "Custom"
                TmpScript = " and Payment_type = 9"
        End Select

        TenantBindingSource.Filter = SelectString & TmpScript

        ' Processing is allowed only when the new filter leaves at least one row.
        btnProcess.Enabled = TenantDataGridView.Rows.Count > 0

        Cursor = Cursors.Default
    End Sub

    Private Sub TenantDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TenantDataGridView.CellContentClick

    End Sub

    Private Sub TenantDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles TenantDataGridView.CellFormatting

        ' Skips the name and total lookups while charges are being created, which keeps repainting
        ' cheap during the loop.
        If bPosting Then
            Exit Sub
        End If


        Dim s As String
        s = TenantDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).OwningColumn.Name
        If s = "colProperty" Then
            If Not (TenantDataGridView.Rows(e.RowIndex).Cells("Property_Id").Value Is Nothing) Then
                ' The property column is filled from Property_Id each time the cell is painted.
                ' Nothing is stored in the row.
                e.Value = FindPropertyname(PropertyBindingSource, TenantDataGridView.Rows(e.RowIndex).Cells("Property_Id").Value.ToString)
            End If

        End If

        If s = "Amount" Then
            If ckShowCharges.Checked Then
                If Not (TenantDataGridView.Rows(e.RowIndex).Cells("ColID").Value Is Nothing) Then
                    ' The total is computed for each painted cell and only while Show Charges is
                    ' ticked. SetFilter shows or hides this column to match that checkbox.
                    e.Value = TenantTotalCharges(TenantDataGridView.Rows(e.RowIndex).Cells("ColID").Value)
                End If
            End If
        End If


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        For Each r As DataGridViewRow In TenantDataGridView.Rows
            ' Sets every row in the current filter to included. Rows hidden by the filter are not
            ' touched.
            r.Cells(0).Value = True
        Next

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        For Each r As DataGridViewRow In TenantDataGridView.Rows
            r.Cells(0).Value = False
        Next
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Try
            ' Dates are taken from the picker only when RadioButton2 is selected, so the picker is
            ' enabled only then.
            DateTimePicker1.Enabled = RadioButton2.Checked
        Catch ex As Exception

        End Try

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Try
            ' Reads RadioButton2 rather than RadioButton1, so the picker stays in step no matter
            ' which button raised the event.
            DateTimePicker1.Enabled = RadioButton2.Checked
        Catch ex As Exception

        End Try

    End Sub

    Private Sub UsrPropSelect1_PropertiesSelected1(ByVal Selection As Integer)
        SetFilter()
    End Sub

    Private Sub UsrPropSelect1_Load_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SplitContainer1_Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer1.Panel2.Paint

    End Sub

    Private Sub UsrPropSelect1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsrPropSelect1.Load

    End Sub


    Private Sub UsrPropSelect1_SelectionChanged(ByVal Selection As Integer) Handles UsrPropSelect1.SelectionChanged
        SetFilter()
    End Sub

    Private Sub ClosesDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub ClosesDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)

    End Sub


    Private Sub UsrPropSelect2_PropertiesSelected(ByVal Selection As Integer) Handles UsrPropSelect2.PropertiesSelected
        SetCloseFilter()
    End Sub

    Private Sub UsrPropSelect2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsrPropSelect2.Load

    End Sub

    Private Sub UsrPropSelect2_SelectionChanged(ByVal Selection As Integer) Handles UsrPropSelect2.SelectionChanged
        SetCloseFilter()
    End Sub

    Private Sub ClosesDataGridView_ColumnHeaderMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs)

    End Sub

    ''' <summary>
    ''' Runs SetFilter so the Amount column's visibility follows this checkbox.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckShowCharges.CheckedChanged
        SetFilter()
    End Sub

    Private Sub TenantDataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TenantDataGridView1.CellContentClick

    End Sub

    Private Sub TenantDataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles TenantDataGridView1.CellFormatting
        Select Case e.ColumnIndex
            Case 1
                ' Column 1 shows the property name looked up from the hidden ID column. Rows whose
                ' ID is DBNull keep their original value.
                If Not (IsDBNull(TenantDataGridView1.Rows(e.RowIndex).Cells("DataGridViewTextBoxColumn4").Value)) Then
                    e.Value = FindPropertyname(TenantDataGridView1.Rows(e.RowIndex).Cells("DataGridViewTextBoxColumn4").Value.ToString)
                End If
        End Select

    End Sub
End Class
