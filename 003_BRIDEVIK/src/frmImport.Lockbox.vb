' Turns comma-separated files into tenant payments or one-time charges through the steps of a
' wizard form. ReadImportTemplate reads a template file that sets the import name, the income
' account, the field count, the shared aryFields array and the headings of DataGridView1. It must
' run before ImportLockboxData or ImportChargeData, which load the data file into DataGridView1
' using that field count. CreateLegacyLockboxGrid or CreateChargeGrid then matches each row to a
' tenant and builds the review grid DataGridView2. CreateLockboxReceipts or CreateCharges posts
' the rows of that grid, and rows that fail the tenant lookup can be printed page by page.
Imports BRIDEVIK.modTenLedger
Imports BRIDEVIK.modGeneral
Imports BRIDEVIK.modLeaseRoutines
Imports BRIDEVIK.modDatabaseValidation
Imports BRIDEVIK.modOutlook
Imports System.Data
Imports System.IO
Partial Public Class frmImport
    Inherits System.Windows.Forms.Form
#Region "Lockbox Import"
    ''' <summary>
    ''' Loads every line of the data file as a row of DataGridView1; unlike ImportChargeData, it
    ''' treats no line as a header.
    ''' </summary>
    Sub ImportLockboxData()
        Dim strFilePath As String = txtImportFile.Text
        ' The lockbox flag on the serial record gates this import; without it the grid stays as it
        ' was.
        If Not gSerialrecord.lockbox Then
            MsgBox("The Lockbox function is not enabled for this PC. Please contact LorlaRex Software.", MsgBoxStyle.OkOnly, "Lockbox Import Not Enabled")
            Exit Sub
        End If
        Using delimitedReader As New _
  Microsoft.VisualBasic.FileIO.TextFieldParser(strFilePath)
            delimitedReader.TextFieldType = _
          Microsoft.VisualBasic.FileIO.FieldType.Delimited

            delimitedReader.SetDelimiters(",")
            Dim CurrentRecord As String()
            Dim blnData As Boolean = True
            Dim nbrFields As Integer = 0
            ' UBound equals the field count read from the template, because ReadImportTemplate
            ' redimensions aryFields to exactly that bound.
            nbrFields = UBound(aryFields) 'number of records
            Me.DataGridView1.Rows.Clear()
            ' A malformed line is reported and skipped, so the loop continues with the next line
            ' instead of stopping the import.
            Do While Not delimitedReader.EndOfData
                Try
                    CurrentRecord = delimitedReader.ReadFields()
                    ' A line with fewer fields than the template expects would index past the end
                    ' of CurrentRecord, so it is reported and dropped; extra fields beyond the
                    ' count are ignored.
                    If CurrentRecord.Length < nbrFields Then
                        MsgBox("Line " & String.Join(",", CurrentRecord) & " has too few fields and will be skipped.")
                        Continue Do
                    End If
                    ' Cells are filled by position, so DataGridView1 must already have the
                    ' template's columns, in the template's order.
                    DataGridView1.Rows.Add()
                    For i As Integer = 0 To nbrFields - 1
                        DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(i).Value = CurrentRecord(i)
                    Next
                Catch ex As _
           Microsoft.VisualBasic.FileIO.MalformedLineException
                    MsgBox("Line " & ex.Message & "is not valid and will be skipped.")
                End Try
            Loop
            delimitedReader.Dispose()
        End Using
        DateTimePicker1.Visible = False
        UsrAcct1.Visible = False
        DateTimePicker1.Visible = False
        ' The posting check box starts from the Autopost value of the current default record.
        ckPosting.Checked = frmMain.dbDefaultBindingSource.Current("Autopost")
        Label2.Text = "This data will be converted to Receipts for BRIDEVIK in the next step. If the fields don't make sense, or don't match their headings, do not continue. Select another import template or modify this one and try again."
    End Sub
#End Region
#Region "Charge Import"
    ''' <summary>
    ''' Loads the charge file into DataGridView1, treating the first line as a heading, then
    ''' prepares the income account picker and the posting date for the charges step.
    ''' </summary>
    Sub ImportChargeData()
        Dim strFilePath As String = txtImportFile.Text
        Using delimitedReader As New _
    Microsoft.VisualBasic.FileIO.TextFieldParser(strFilePath)
            delimitedReader.TextFieldType = _
            Microsoft.VisualBasic.FileIO.FieldType.Delimited

            delimitedReader.SetDelimiters(",")
            Dim CurrentRecord As String()
            Dim blnData As Boolean = True
            Dim nbrFields As Integer = 0
            Dim lngNbrRecords As Integer = 0
            Dim GroupID As Guid
            Dim PropertyID As Guid
            Dim STR As String
            ' Same field count as in ImportLockboxData, taken from the bound of aryFields.
            nbrFields = UBound(aryFields) 'number of records
            Me.DataGridView1.Rows.Clear()
            Do While Not delimitedReader.EndOfData
                Try
                    CurrentRecord = delimitedReader.ReadFields()
                    ' The first line is kept aside as a heading and never becomes a grid row.
                    If lngNbrRecords = 0 Then
                        STR = CurrentRecord(0)
                    ElseIf CurrentRecord.Length < nbrFields Then
                        MsgBox("Line " & String.Join(",", CurrentRecord) & " has too few fields and will be skipped.")
                    ElseIf lngNbrRecords > 0 Then
                        DataGridView1.Rows.Add()
                        For i As Integer = 0 To nbrFields - 1
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(i).Value = CurrentRecord(i)
                        Next
                    End If
                    ' Counts every parsed line, including the heading and short lines, so only the
                    ' first line is skipped as a heading.
                    lngNbrRecords = lngNbrRecords + 1
                Catch ex As _
           Microsoft.VisualBasic.FileIO.MalformedLineException
                    MsgBox("Line " & ex.Message & "is not valid and will be skipped.")
                End Try
            Loop
            delimitedReader.Dispose()
            ' Group and property come from whatever records are current in the main form, so those
            ' must be selected before this runs.
            GroupID = frmMain.CheckBookBindingSource.Current("ID")
            PropertyID = frmMain.PropertyBindingSource.Current("ID")
            DateTimePicker1.Visible = True
            UsrAcct1.Visible = True
            DateTimePicker1.Visible = True

            ' The account picker is limited to income accounts for that group and property, with
            ' the template's income account preselected.
            UsrAcct1.GroupID = GroupID
            UsrAcct1.PropertyID = PropertyID
            UsrAcct1.Type = usrAcct.uType.Income
            UsrAcct1.Account = CStr(IncomeAccount)
            ckPosting.Checked = frmMain.dbDefaultBindingSource.Current("Autopost")
            ' Charges default to the global posting date; the user can change it before charges
            ' are created.
            DateTimePicker1.Value = gPostingDate
            Label2.Text = "This data will be converted to Charges for BRIDEVIK in the next step. If the fields don't make sense, or don't match their headings, do not continue. Select another import template or modify this one and try again."
        End Using
    End Sub
#End Region
#Region "Read Import Template"
    ''' <summary>
    ''' Parses the template line by line with a counter, where the position of a line decides its
    ''' meaning; it also rebuilds the columns of DataGridView1 and sets the shared import name,
    ''' income account and aryFields.
    ''' </summary>
    Sub ReadImportTemplate(ByVal ImportTemplate As String)


        Using delimitedReader As New _
Microsoft.VisualBasic.FileIO.TextFieldParser(ImportTemplate)
            delimitedReader.TextFieldType = _
           Microsoft.VisualBasic.FileIO.FieldType.Delimited

            delimitedReader.SetDelimiters(",")
            Dim CurrentRecord As String()
            Dim blnData As Boolean = True
            Dim nbrFields As Integer = 0
            Dim lngNbrRecords As Integer = 0
            Me.DataGridView1.Columns.Clear()
            Do While Not delimitedReader.EndOfData
                Try
                    'there are three records at least that determine this ImportTemplate:
                    '1. Template name
                    '2. Income Account for the charge or payment
                    '3. Number of fields
                    '-- in subsequent record(s) are the fieldnames to be used for this data
                    CurrentRecord = delimitedReader.ReadFields()
                    If lngNbrRecords = 0 Then
                        strImportName = CurrentRecord(0)
                        If UBound(CurrentRecord) > 1 Then
                            ImportEx = CurrentRecord(1)
                        End If
                    ElseIf lngNbrRecords = 1 Then
                        ' Val gives 0 for non-numeric text, so a bad account line yields account 0
                        ' rather than an error.
                        IncomeAccount = Val(CurrentRecord(0))
                    ElseIf lngNbrRecords = 2 Then
                        'Data to be imported has these fields:
                        nbrFields = Val(CurrentRecord(0))
                        ' ReDim with bound nbrFields gives nbrFields + 1 slots; only 0 to
                        ' nbrFields - 1 are filled below. For a count of 5, the array has indexes
                        ' 0 to 5.
                        ReDim aryFields(nbrFields)
                    Else
                        ' Every line after the third is handled here, and each one needs at least
                        ' nbrFields fields or CurrentRecord(i) fails.
                        For i As Integer = 0 To nbrFields - 1
                            aryFields(i) = CurrentRecord(i)
                            ' Each field name serves as both column name and heading; later code
                            ' reads cells by these names, such as Postdate, Amount and CheckNbr.
                            Me.DataGridView1.Columns.Add(CurrentRecord(i), CurrentRecord(i))
                        Next
                    End If
                    lngNbrRecords = lngNbrRecords + 1
                Catch ex As _
           Microsoft.VisualBasic.FileIO.MalformedLineException
                    MsgBox("Line " & ex.Message & "is not valid and will be skipped.")

                End Try
            Loop
            delimitedReader.Dispose()

            ' Finding a data file and viewing the template are enabled only once a template has
            ' been read.
            Me.btnFindImportFile.Enabled = True
            btnView.Enabled = True
            lblImporttitle.Text = "Import for " & _
            strImportName & " with " & nbrFields.ToString & " fields of data."
        End Using
    End Sub
#End Region
#Region "Wizard Stuff"


    ''' <summary>
    ''' Any non-blank path enables Next on the receipt template page; clearing the box disables it
    ''' again.
    ''' </summary>
    Private Sub txtImportFile_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtImportFile.TextChanged
        If Me.txtImportFile.Text.Trim > "" Then
            Me.ReceiptTemplate.HasNextButton = True
        Else
            Me.ReceiptTemplate.HasNextButton = False
        End If
    End Sub
    ''' <summary>
    ''' Redirects Previous to a set page index depending on which import option is checked, so the
    ''' wizard can step back past pages that do not apply to that option.
    ''' </summary>
    Private Sub WizardTemplate1_OnMovePrevious( _
     ByVal PreviousWizPanel As GNWizardFrameWork.WizardPage) Handles _
     WizardTemplate1.OnMovePrevious
        'Gets fired whenever the user presses "Previous" button 
        'below the Wizard

        If RadioButton2.Checked Or RadioButton1.Checked Then
            If PreviousWizPanel.Name = "WizardPage1" Then
                WizardTemplate1.GotoPage(1)
            End If
        ElseIf RadioButton4.Checked Then

            If PreviousWizPanel.Name = "ReceiptTemplate" Then
                WizardTemplate1.GotoPage(0)
            ElseIf PreviousWizPanel.Name = "WizardPage3" Then
                WizardTemplate1.GotoPage(2)
            End If
        End If
    End Sub
#End Region

#Region "Create Lockbox Receipts and Charges"
    ''' <summary>
    ''' Posts one payment for each review row whose tenant ID matches exactly one tenant record;
    ''' rows with no match are skipped silently.
    ''' </summary>
    Sub CreateLockboxReceipts()
        Dim ms As New _2008dataDataSet
        Dim bs As BindingSource = New BindingSource
        Dim ta As New _2008dataDataSetTableAdapters.TenantTableAdapter
        ' Constraints are turned off so that the Tenant table can be filled on its own, without
        ' its related tables in the dataset.
        ms.EnforceConstraints = False
        bs.DataMember = "Tenant"

        bs.DataSource = ms
        ta.Connection.ConnectionString = modGeneral.DataConnection
        ta.Fill(ms.Tenant)

        For Each r As DataGridViewRow In Me.DataGridView2.Rows

            ' The filter is rebuilt for each row, so bs.Current is the matched tenant; the check
            ' number, amount and post date come from the review grid as built by
            ' CreateLegacyLockboxGrid.
            bs.Filter = "ID = '" & r.Cells("tenant_id").Value.ToString & "'"
            If bs.Count = 1 Then
                CreateLBPayment(bs.Current("ID"), _
                "Lockbox payment", CStr(r.Cells("CheckNbr").Value), CDec(r.Cells("Amount").Value), _
                CDate(r.Cells("Post_Date").Value), Me.ckPosting.Checked)
            End If
        Next
        ta.Dispose()
        bs.Dispose()
        ms.Dispose()
    End Sub

    ''' <summary>
    ''' Creates one one-time charge for each review row with a single matching tenant, using the
    ''' account picked in UsrAcct1 and the chosen posting date.
    ''' </summary>
    Sub CreateCharges()
        Dim ms As New _2008dataDataSet
        Dim bs As BindingSource = New BindingSource
        Dim ta As New _2008dataDataSetTableAdapters.TenantTableAdapter
        ms.EnforceConstraints = False
        bs.DataMember = "Tenant"

        bs.DataSource = ms
        ta.Connection.ConnectionString = modGeneral.DataConnection
        ta.Fill(ms.Tenant)

        For Each r As DataGridViewRow In Me.DataGridView2.Rows

            bs.Filter = "ID = '" & r.Cells("tenant_id").Value.ToString & "'"
            If bs.Count = 1 Then
                ' The whole tenant row is passed, unlike the payment path, which passes only the
                ' ID; the last two arguments are passed as 0 and an empty string.
                CreateCharge(bs.Current, _
              UsrAcct1.Account, CDbl(r.Cells("Amount").Value), _
              CStr(r.Cells("Description").Value), _
              ChargeType.OneTime, Me.DateTimePicker1.Value, ckPosting.Checked, 0, "")
            End If
        Next
        ta.Dispose()
        bs.Dispose()
        ms.Dispose()
    End Sub
#End Region

#Region "Import Lockbox"
    ''' <summary>
    ''' Builds the review grid from DataGridView1: each row is looked up as a legacy tenant by its
    ''' second column; matches become review rows and misses go to the error list.
    ''' </summary>
    Sub CreateLegacyLockboxGrid()
        If Not gSerialrecord.lockbox Then
            MsgBox("The Lockbox function is not enabled for this PC. Please contact LorlaRex Software.", MsgBoxStyle.OkOnly, "Lockbox Import Not Enabled")
            Exit Sub
        End If

        Me.DataGridView2.Columns.Clear()
        DataGridView2.Columns.Clear()


        ' Column names here are the keys read later by CreateLockboxReceipts, so renaming one
        ' breaks that step.
        DataGridView2.Columns.Add("Name", "Name")
        DataGridView2.Columns.Add("Property", "Property")
        DataGridView2.Columns.Add("Unit", "Unit")
        DataGridView2.Columns.Add("Post_Date", "Post_Date")
        DataGridView2.Columns.Add("Description", "Description")
        DataGridView2.Columns.Add("CheckNbr", "CheckNbr")
        DataGridView2.Columns.Add("Amount", "Amount")
        DataGridView2.Columns.Add("Group_ID", "Group_ID")
        DataGridView2.Columns.Add("Property_ID", "Property_ID")
        DataGridView2.Columns.Add("Unit_ID", "Unit_ID")
        DataGridView2.Columns.Add("Tenant_ID", "Tenant_ID")

        DataGridView2.Columns("Name").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
        DataGridView2.Columns("Property").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
        DataGridView2.Columns("Unit").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
        DataGridView2.Columns("Amount").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
        DataGridView2.Columns("Description").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        DataGridView2.Columns("CheckNbr").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
        ' The ID columns are hidden but carried along, so posting can find the tenant without
        ' another lookup by name.
        DataGridView2.Columns("Tenant_ID").Visible = False
        DataGridView2.Columns("Unit_ID").Visible = False
        DataGridView2.Columns("Property_ID").Visible = False
        DataGridView2.Columns("Group_ID").Visible = False
        DataGridView2.Rows.Clear()

        Me.lblErrorInfo.Text = "BRIDEVIK cannot import these records.  There may be a problem with the format, or the data itself - most often with the Unique Tenant ID"
        Me.lstError.Items.Clear()

        Dim val As String = ""
        Dim nbrRecord As Integer = 0
        ' nbrRecord counts every source row, matched or not, so error numbers match positions in
        ' the data file.
        For Each r As DataGridViewRow In DataGridView1.Rows
            nbrRecord = nbrRecord + 1
            Dim D As DataRowView = modDatabaseValidation.FindTenantLegacy(r.Cells(1).Value)
            If Not IsNothing(D) Then
                'add the row
                DataGridView2.Rows.Add()
                Dim dr As DataGridViewRow = DataGridView2.Rows(DataGridView2.Rows.Count - 1)
                dr.Cells("Name").Value = D("DisplayName")

                dr.Cells("Property").Value = modDatabaseValidation.FindPropertyname(D.Item("Property_ID").ToString)

                dr.Cells("Unit").Value = D.Item("Unit_nbr")
                dr.Cells("Tenant_ID").Value = D.Item("ID")
                dr.Cells("Group_ID").Value = D.Item("Group_ID")
                ' Postdate is expected to be a run of digits and is split as two, two, and the
                ' rest: "071524" becomes "07/15/24". Values shorter than four characters make
                ' Substring throw.
                dr.Cells("Post_Date").Value = r.Cells("Postdate").Value.ToString.Substring(0, 2) _
                & "/" & r.Cells("Postdate").Value.ToString.Substring(2, 2) _
                & "/" & r.Cells("Postdate").Value.ToString.Substring(4)
                dr.Cells("Property_ID").Value = D("Property_ID")
                dr.Cells("Unit_ID").Value = D("Unit_ID")
                ' Lockbox amounts are taken as they are; other formats are treated as whole cents,
                ' so "12550" becomes 125.50, and both are stored as currency text.
                If ComboBox3.Text = "Lockbox" Then
                    dr.Cells("Amount").Value = CDec(r.Cells("Amount").Value).ToString("c2")
                Else
                    dr.Cells("Amount").Value = (CDec(r.Cells("Amount").Value) / 100).ToString("c2")
                End If
                dr.Cells("Description").Value = "Payment from " & strImportName
                ' A check number of "0" is replaced with a label built from the post date, for
                ' example "Lockbox 07/15/24".
                If r.Cells("CheckNbr").Value = "0" Then
                    dr.Cells("CheckNbr").Value = "Lockbox " & dr.Cells("Post_Date").Value.ToString
                Else
                    dr.Cells("CheckNbr").Value = r.Cells("CheckNbr").Value
                End If
                dr = Nothing
            Else
                ' Rebuilds the unmatched row as comma-separated text so the user can see exactly
                ' what failed.
                val = ""
                For n As Integer = 0 To DataGridView1.ColumnCount - 1
                    val = val & r.Cells(n).Value.ToString
                    If n < DataGridView1.ColumnCount - 1 Then
                        val = val & ", "
                    End If

                Next
                Me.lstError.Items.Add("Record " & nbrRecord.ToString & ": " & val)
            End If
        Next
        Me.Label24.Visible = False
        ' The summary turns red and the error button appears when any row failed; otherwise it
        ' reports how many rows are ready for review.
        If lstError.Items.Count > 0 Then
            Me.Label23.ForeColor = Color.Red
            btnErrors.Visible = True
            Me.Label23.Text = lstError.Items.Count & Pluralize(" record", lstError.Items.Count) & " failed to import."
        Else
            btnErrors.Visible = False
            Me.Label23.ForeColor = Color.Black
            Me.Label23.Text = "All " & DataGridView2.RowCount & Pluralize(" record", DataGridView2.RowCount) & " imported without error. Verify the information before proceeding."
        End If
        ' With no rows to post, the Finish button on the last page is turned off.
        If DataGridView2.RowCount < 1 Then
            WizardPage3.HasFinishButton = False
        End If

    End Sub
#End Region

#Region "Create Charges"
    ''' <summary>
    ''' Builds the charge review grid with the same tenant columns as the lockbox grid, but with no
    ''' date or check number.
    ''' </summary>
    Sub CreateChargeGrid()
        DataGridView2.Columns.Clear()


        DataGridView2.Columns.Add("Name", "Name")
        DataGridView2.Columns.Add("Property", "Property")
        DataGridView2.Columns.Add("Unit", "Unit")

        DataGridView2.Columns.Add("Description", "Description")

        DataGridView2.Columns.Add("Amount", "Amount")
        DataGridView2.Columns.Add("Group_ID", "Group_ID")
        DataGridView2.Columns.Add("Property_ID", "Property_ID")
        DataGridView2.Columns.Add("Unit_ID", "Unit_ID")
        DataGridView2.Columns.Add("Tenant_ID", "Tenant_ID")

        DataGridView2.Columns("Name").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
        DataGridView2.Columns("Property").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
        DataGridView2.Columns("Unit").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
        DataGridView2.Columns("Amount").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
        DataGridView2.Columns("Description").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        DataGridView2.Columns("Tenant_ID").Visible = False
        DataGridView2.Columns("Unit_ID").Visible = False
        DataGridView2.Columns("Property_ID").Visible = False
        DataGridView2.Columns("Group_ID").Visible = False
        DataGridView2.Rows.Clear()
        ' Each row is checked by the value in its ID column; rows that fail are skipped without
        ' any entry in the error list.
        For Each r As DataGridViewRow In DataGridView1.Rows

            'get the data for this tenant        

            Dim D As DataRowView = ValidateTenant(r.Cells("ID").Value)
            If Not IsNothing(D) Then
                'add the row
                Me.DataGridView2.Rows.Add()
                Dim dr As DataGridViewRow = Me.DataGridView2.Rows(Me.DataGridView2.Rows.Count - 1)
                dr.Cells("Name").Value = D("DisplayName")
                dr.Cells("Property").Value = modDatabaseValidation.FindPropertyname(D.Item("Property_ID").ToString)
                dr.Cells("Unit").Value = D.Item("Unit_nbr")
                dr.Cells("Tenant_ID").Value = D.Item("ID")
                dr.Cells("Group_ID").Value = D.Item("Group_ID")
                dr.Cells("Property_ID").Value = D("Property_ID")
                dr.Cells("Unit_ID").Value = D("Unit_ID")
                ' The amount is read by position from the eleventh column of the data, not by
                ' name, so the template must put it there.
                dr.Cells("Amount").Value = r.Cells(10).Value
                ' Unlike the lockbox grid, the amount is copied as it is, with no division or
                ' currency formatting.
                dr.Cells("Description").Value = "Billing from " & strImportName
                dr = Nothing
            Else

            End If
        Next
    End Sub
#End Region

#Region "Screen Display"
    ''' <summary>
    ''' Shows the raw template file read-only in an overlay panel, headed with the import name from
    ''' ReadImportTemplate.
    ''' </summary>
    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        Me.lblTemplateHeader.Text = "Template for '" & strImportName & "'"
        Me.RichTextBox1.ReadOnly = True
        RichTextBox1.LoadFile(Me.txtTemplate.Text, RichTextBoxStreamType.PlainText)
        Me.Panel1.Visible = True
    End Sub


    Private Sub btnOkTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOkTemplate.Click
        Me.Panel1.Visible = False
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged


    End Sub


    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        pnlErrors.Visible = False
    End Sub

    Private Sub btnErrors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnErrors.Click
        pnlErrors.Visible = True
    End Sub

    ''' <summary>
    ''' Next on the first page becomes available only when this box holds non-blank text.
    ''' </summary>
    Private Sub txtBRIDEVIKImport_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBRIDEVIKImport.TextChanged
        If txtBRIDEVIKImport.Text.Trim > "" Then
            WizardPage1.HasNextButton = True
        Else
            WizardPage1.HasNextButton = False

        End If
    End Sub

    Private Sub frmImport_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
    End Sub
#End Region

#Region "Invalid Lockbox Records"


    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim linesPerPage As Single
        Dim linecount As Integer
        Dim i As Integer
        Dim fnt As New Font("Arial", 10, FontStyle.Regular)

        ' Draws one page of the error list and uses the form field currentitem to resume on the
        ' next page where the last one stopped.
        linecount = e.PageBounds.Top
        ' Lines per page is set once the header is drawn, from the room left above the bottom
        ' margin. Lines are drawn 12 units apart, starting below a three-line header at 48.
        linecount = 48
        e.Graphics.DrawString(Space(10) & "BRIDEVIK 10 Lockbox Import Errors", fnt, Brushes.Black, e.PageBounds.Left, linecount)
        linecount = linecount + 12
        e.Graphics.DrawString(Space(10) & "Printed " & Now.ToShortDateString, fnt, Brushes.Black, e.PageBounds.Left, linecount)
        linecount = linecount + 12
        e.Graphics.DrawString(Space(10) & "File: " + Me.txtImportFile.Text, fnt, Brushes.Black, e.PageBounds.Left, linecount)
        linecount = linecount + 48
        ' With a bottom margin of 1000, the list starts at 120 (48 + 12 + 12 + 48), leaving room
        ' for Floor(880 / 12) = 73 lines.
        linesPerPage = Math.Floor((e.MarginBounds.Bottom - linecount) / 12)
        Do While i < linesPerPage And currentitem < lstError.Items.Count
            e.Graphics.DrawString(Space(10) & lstError.Items.Item(currentitem).ToString, fnt, Brushes.Black, e.PageBounds.Left, linecount)
            linecount = linecount + 12
            i = i + 1
            currentitem = currentitem + 1
        Loop
        fnt.Dispose()
        ' More pages are requested while errors remain; PrintPage is then raised again and
        ' continues from currentitem.
        If currentitem < lstError.Items.Count Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            PrintDocument1.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' currentitem is reset only after the user confirms the dialog, so each print run starts from
    ''' the first error.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintErrors.Click
        PrintDialog1.Document = PrintDocument1
        If PrintDialog1.ShowDialog = DialogResult.OK Then
            currentitem = 0
            PrintDocument1.Print()
        End If
    End Sub

#End Region
End Class
