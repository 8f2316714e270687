Imports System.Data.OleDb

Public Class frmQueryBuilder

    ''' <summary>
    ''' Folder that the Save and Open dialogs start in. Load sets it to the "Queries\" folder under
    ''' the parent of the application directory.
    ''' </summary>
    Dim QueryPath As String
    ''' <summary>
    ''' Row 0 holds field names and row 1 holds their type codes as text, with one column per field
    ''' of the selected table. The starting shape (2,0) gives a second-dimension UBound of 0, so
    ''' getquote and the cmbField handler loop zero times until a table has been loaded.
    ''' </summary>
    Dim aryFields(,) As String = New String(2, 0) {}

    ''' <summary>
    ''' Empties the selectable field list. CheckBox1 stays disabled until the cmbTables handler
    ''' refills the list with at least one field.
    ''' </summary>
    Public Sub ClearFields()
        CheckedListBox1.Items.Clear()
        CheckBox1.Enabled = False
    End Sub

    ''' <summary>
    ''' Finds the first item whose text exactly equals FIELD and checks it, which raises ItemCheck
    ''' and so updates the count label. It returns False when no item matches, and ReadQuery uses
    ''' that to reject a saved query.
    ''' </summary>
    Public Function CheckField(ByVal FIELD As String) As Boolean
        Dim bResult As Boolean = False
        Dim i As Integer
        For i = 0 To (CheckedListBox1.Items.Count - 1)
            If CheckedListBox1.Items(i) = FIELD Then
                CheckedListBox1.SetItemCheckState(i, CheckState.Checked)
                bResult = True
                Exit For
            End If
        Next

        Return bResult
    End Function

    ''' <summary>
    ''' Selects the first table entry equal to STRTABLE and returns whether one was found. Changing
    ''' SelectedIndex to a different index raises cmbTables_SelectedIndexChanged, which reloads the
    ''' field lists from the database; picking the index already selected raises nothing, so the
    ''' current lists stay.
    ''' </summary>
    Function settable(ByVal STRTABLE As String) As Boolean
        Dim bResult As Boolean = False
        Dim i As Integer
        For i = 0 To (cmbTables.Items.Count - 1)
            If cmbTables.Items(i) = STRTABLE Then
                cmbTables.SelectedIndex = i
                bResult = True
                Exit For
            End If
        Next

        Return bResult
    End Function

    ''' <summary>
    ''' Returns every entry control to no selection and resets the status count. Because cmbConj
    ''' ends at -1, the next Button1 click on a non-empty grid asks for And/Or before adding a row.
    ''' </summary>
    Public Sub ClearEntry()
        cmbConj.SelectedIndex = -1
        cmbLP.SelectedIndex = -1
        cmbField.SelectedIndex = -1
        cmbOperator.SelectedIndex = -1
        cmbValue.SelectedIndex = -1
        txtValue.Text = ""
        cmbRP.SelectedIndex = -1
        ToolStripStatusLabel1.Text = "Records returned: 0"
    End Sub

    ''' <summary>
    ''' With the grid emptied, EnableButtons disables every grid-dependent button. Blanking txtsql
    ''' raises TextChanged, which unbinds the results grid.
    ''' </summary>
    Public Sub ClearScreen()
        Me.dgQuery.Rows.Clear()
        Me.txtsql.Text = ""
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Writes the query file in the format ReadQuery expects. Line one is "checkbox;table;sql".
    ''' Line two, present only when the checkbox is ticked, lists the checked field names. Each
    ''' further line holds one grid row as six ';'-separated cells. Any exception is passed to
    ''' HandleError, and the lines written before it stay in the file.
    ''' </summary>
    Public Sub WriteQuery(ByVal filepath As String)

        Try

            Dim strRow As String

            strRow = CStr(Me.CheckBox1.Checked) & ";" & Me.cmbTables.Text & ";" & Me.txtsql.Text & vbCrLf
            ' Append = False replaces any existing file, and every later write in this method
            ' appends to it.
            My.Computer.FileSystem.WriteAllText(filepath, strRow, False)

            If CheckBox1.Checked Then
                ' bFirst turns True after the first name, so ';' goes only between names. Checked
                ' Name and Rent give "Name;Rent".
                Dim bFirst As Boolean = False
                strRow = ""
                For i As Integer = 0 To Me.CheckedListBox1.Items.Count - 1

                    If Me.CheckedListBox1.GetItemChecked(i) Then
                        If bFirst Then strRow = strRow & ";"
                        strRow = strRow & Me.CheckedListBox1.Items.Item(i).ToString()
                        bFirst = True
                    End If
                Next
                strRow = strRow & vbCrLf
                My.Computer.FileSystem.WriteAllText(filepath, strRow, True)
            End If

            Dim drnew As DataGridViewRow
            For i As Integer = 0 To Me.dgQuery.Rows.Count - 1
                drnew = dgQuery.Rows.Item(i)
                ' Cell order is conjunction, left parenthesis, field, operator, value, right
                ' parenthesis. This is the same order Button1_Click fills and ReadQuery restores.
                strRow = drnew.Cells.Item(0).Value.ToString & ";" & drnew.Cells.Item(1).Value.ToString & ";" & drnew.Cells.Item(2).Value.ToString & ";" & drnew.Cells.Item(3).Value.ToString & ";" & drnew.Cells.Item(4).Value.ToString & ";" & drnew.Cells.Item(5).Value.ToString & vbCrLf
                My.Computer.FileSystem.WriteAllText(filepath, strRow, True)
                drnew = Nothing
            Next
        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Rebuilds the form from a file written by WriteQuery. The first record restores the checkbox,
    ''' table and SQL text. The next record is read as the checked-field list only when that
    ''' checkbox flag is True. Every remaining record becomes a grid row. Loading stops with a
    ''' message as soon as the table or a field is missing from the current database.
    ''' </summary>
    Public Sub ReadQuery(ByVal FileName As String)
        ' Clears the grid and SQL first so loaded rows don't join those of the previous query.
        ClearScreen()
        Dim File1 As Integer = FreeFile()
        Using FileReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(FileName)
            FileReader.TextFieldType = FileIO.FieldType.Delimited
            ' Each line is split on ';', so a record arrives as an array of its parts.
            FileReader.SetDelimiters(";")
            Dim andor As String
            Dim And_or As String

            Dim tfirst, tChecklist, tFields As Boolean
            tfirst = False
            tChecklist = False
            tFields = False
            Dim Txtline As String = ""
            Dim strTable As String = ""
            While FileReader.EndOfData = False
                Try
                    Dim strColumns() As String = FileReader.ReadFields

                    If Not tfirst Then
                        'first row, get table
                        tfirst = True
                        ' The flag is text written by CStr, such as "True", converted back to
                        ' Boolean.
                        tChecklist = CType(strColumns(0), Boolean)
                        strTable = strColumns(1)
                        Txtline = strColumns(2)
                        ' settable can reload the field list for the saved table, and this happens
                        ' before the field record is checked, so CheckField searches that table's
                        ' fields.
                        If Not settable(strTable) Then
                            MsgBox("Query doesn't match the current database. Table not found", MsgBoxStyle.OkOnly, "Query Load Error")
                            Exit Sub

                        Else
                            ' Setting the checkbox raises CheckedChanged, which shows the field
                            ' panel when the flag is True.
                            CheckBox1.Checked = tChecklist
                        End If

                    Else
                        ' second row of query.  get checked fields.
                        If tChecklist And Not tFields Then
                            ' Marks the field list as read, so only the one record after the
                            ' header is treated as field names.
                            tFields = True
                            For i As Integer = 0 To UBound(strColumns)
                                ' Each saved name must exist in the current table. Each one found
                                ' is ticked as a side effect.
                                If Not CheckField(strColumns(i)) Then
                                    MsgBox("Query doesn't match the current database. Field not found", MsgBoxStyle.OkOnly, "Query Load Error")
                                    Exit Sub
                                End If
                            Next
                        Else
                            ' Any record after the header (and after the field list when there is
                            ' one) is a saved grid row, read by position.
                            andor = strColumns(0)
                            And_or = strColumns(1)
                            Dim Field1 As String = strColumns(2)
                            Dim Field2 As String = strColumns(3)
                            Dim Field3 As String = strColumns(4)
                            Dim Field4 As String = strColumns(5)
                            ' The new row is the last one, and the With block fills its six cells
                            ' in WriteQuery's order.
                            dgQuery.Rows.Add()
                            With dgQuery.Rows(dgQuery.Rows.Count - 1)
                                .Cells(0).Value = andor
                                .Cells(1).Value = And_or
                                .Cells(2).Value = Field1
                                .Cells(3).Value = Field2
                                .Cells(4).Value = Field3
                                .Cells(5).Value = Field4
                            End With
                        End If
                    End If

                    ' Runs after every record with the header's SQL, so the saved SQL text is
                    ' shown as it was written and is not rebuilt by GetSymbol.
                    txtsql.Text = Txtline

                Catch ex As Exception
                    ' A bad record, for example one with fewer than six parts, is reported and
                    ' reading continues with the next record.
                    HandleError(ex)
                End Try
            End While

            FileReader.Dispose()
        End Using
        'enable proper buttons
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Grid-editing buttons and the conjunction box are usable only when the grid has at least one
    ''' row.
    ''' </summary>
    Public Sub EnableButtons()
        Dim b As Boolean
        b = (dgQuery.Rows.Count > 0)
        Me.btnRefresh.Enabled = b
        Me.btnUp.Enabled = b
        Me.btnDown.Enabled = b
        Me.btnRemove.Enabled = b
        Me.btnRemAll.Enabled = b
        Me.btnPreview.Enabled = b
        Me.btnPreview.Enabled = b
        Me.cmbConj.Enabled = b
        ' Save depends on the results grid instead, which only Preview fills and which is cleared
        ' whenever the SQL text becomes blank.
        Me.btnSave.Enabled = (dgResults.Rows.Count > 0)
    End Sub

    ''' <summary>
    ''' Looks InField up in aryFields and formats inVal by that field's type code. Code "1" is
    ''' uppercased. Codes 3, 4, 5 and 7 pass through unchanged. Code 8 is wrapped in '#', code 15 in
    ''' braces, and codes 10 and 12 in single quotes. If the name is not found or the code is not
    ''' listed, the result is Nothing.
    ''' </summary>
    Public Function getquote(ByVal InField As String, ByVal inVal As String) As String
        For i As Integer = 0 To UBound(aryFields, 2) - 1
            If aryFields(0, i) = InField Then
                Dim Ftype As String = aryFields(1, i)
                If Ftype = "1" Then
                    getquote = UCase(inVal)
                ElseIf Ftype = "3" OrElse Ftype = "4" OrElse Ftype = "5" OrElse Ftype = "7" Then
                    getquote = inVal
                ElseIf Ftype = "8" Then
                    getquote = "#" & inVal & "#"
                ElseIf Ftype = "10" Then
                    ' Embedded quotes are doubled inside the quotes, so O'Neil becomes 'O''Neil'.
                    getquote = "'" & Replace(inVal, "'", "''") & "'"
                ElseIf Ftype = "12" Then
                    getquote = "'" & Replace(inVal, "'", "''") & "'"
                ElseIf Ftype = "15" Then
                    getquote = "{" & inVal & "}"
                End If

            End If
        Next


    End Function

    ''' <summary>
    ''' Maps English weekday names to 1 (Sunday) through 7 (Saturday) for DayofWeek comparisons. Any
    ''' other input returns Nothing.
    ''' </summary>
    Public Function getdate(ByVal Inday As String) As String
        Select Case Inday
            Case "Sunday"
                getdate = "1"
            Case "Monday"
                getdate = "2"
            Case "Tuesday"
                getdate = "3"
            Case "Wednesday"
                getdate = "4"
            Case "Thursday"
                getdate = "5"
            Case "Friday"
                getdate = "6"
            Case "Saturday"
                getdate = "7"
        End Select
    End Function

    ''' <summary>
    ''' Regenerates the whole SQL text from the grid rows, top to bottom. Each row contributes its
    ''' conjunction, left parenthesis, a criteria/operator/value triple chosen by the operator text,
    ''' and its right parenthesis. The checked-field list then decides between "Select *" and a
    ''' column list.
    ''' </summary>
    Public Sub GetSymbol()
        Dim ir As Integer
        Dim total As Integer
        Dim strLP As String
        Dim strField As String
        Dim strOperator As String
        Dim strCriteria As String = ""
        Dim strOper As String = ""
        Dim strValue As String = ""
        Dim strInValue As String
        Dim Output As String

        total = Me.dgQuery.Rows.Count
        ir = 0
        Output = ""
        For i As Integer = 0 To (total - 1)
            strCriteria = ""
            strOper = ""
            strValue = ""

            strLP = dgQuery.Rows(i).Cells(1).Value
            strField = dgQuery.Rows(i).Cells(2).Value
            ' Trimming matters because FILLOPERATOR adds some entries with a trailing space. "is
            ' equal to " must match the Case "is equal to" below.
            strOperator = Trim(dgQuery.Rows(i).Cells(3).Value)
            strInValue = dgQuery.Rows(i).Cells(4).Value
            Dim strrt As String = dgQuery.Rows(i).Cells(5).Value

            Select Case strOperator
                Case "is true"
                    strCriteria = strField
                    strOper = "= "
                    strValue = "True"
                Case "is false"
                    strCriteria = strField
                    strOper = "= "
                    strValue = "false"
                Case "is equal to"
                    strCriteria = strField
                    strOper = "= "
                    strValue = strInValue
                Case "is not equal to"
                    strCriteria = strField
                    strOper = "!= "
                    strValue = strInValue
                Case "is less than"
                    strCriteria = strField
                    strOper = "< "
                    strValue = strInValue
                Case "is greater than"
                    strCriteria = strField
                    strOper = "> "
                    strValue = strInValue
                Case "is less than or equal to"
                    strCriteria = strField
                    strOper = "<= "
                    strValue = strInValue
                Case "is greater than or equal to"
                    strCriteria = strField
                    strOper = ">= "
                    strValue = strInValue
                ' The blank tests put the whole expression into strOper, giving for example
                ' "isnull( Tenant.Name) =true".
                Case "is blank"
                    strCriteria = ""
                    strOper = "isnull( " & strField & ") ="
                    strValue = "true"
                Case "is not blank"
                    strCriteria = ""
                    strOper = "isnull( " & strField & ") ="
                    strValue = "false"
                Case "is before date"
                    strCriteria = strField
                    strOper = "<"
                    strValue = strInValue
                Case "is after date"
                    strCriteria = strField
                    strOper = ">"
                    strValue = strInValue
                Case "is equal to month"
                    strCriteria = "Month({" & strField & "})"
                    strOper = "= "
                    strValue = "Month({" & strInValue & "})"
                Case "is before month"
                    strCriteria = "Month({" & strField & "})"
                    strOper = "< "
                    strValue = "Month({" & strInValue & "})"
                Case "is after month"
                    strCriteria = "Month({" & strField & "})"
                    strOper = "> "
                    strValue = "Month({" & strInValue & "})"
                ' For a field with type code 8, getquote stored "Monday" as "#Monday#". Trimming
                ' '#' and calling getdate yields "2", giving "DayofWeek({Tenant.Field})= 2".
                Case "is on day of week"
                    strCriteria = "DayofWeek({" & strField & "})"
                    strOper = "= "
                    strValue = getdate(strInValue.Trim("#"c))
                Case "is before day of week"
                    strCriteria = "DayofWeek({" & strField & "})"
                    strOper = "< "
                    strValue = getdate(strInValue.Trim("#"c))
                Case "is after day of week"
                    strCriteria = "DayofWeek({" & strField & "})"
                    strOper = "> "
                    strValue = getdate(strInValue.Trim("#"c))
                ' The value is already quoted by getquote. "starts with" 'Sm' gives
                ' "instr(Tenant.Name,'Sm')=1", and "contains" compares the same instr result with
                ' "> 0".
                Case "starts with"
                    strCriteria = "instr(" & strField & "," & strInValue & ")"
                    strOper = "="
                    strValue = "1"
                Case "contains"
                    strCriteria = "instr(" & strField & "," & strInValue & ")"
                    strOper = ">"
                    strValue = "0"
                ' These two operators, and any unlisted text, leave all three parts empty, so the
                ' row adds only its conjunction and parentheses.
                Case "is before"
                Case "is after"
                Case Else
            End Select
            ' A blank conjunction adds nothing. A non-blank one is padded with a space on each
            ' side.
            If Trim(dgQuery.Rows(i).Cells.Item(0).Value) > "" Then
                Output = Output & " " & dgQuery.Rows(i).Cells.Item(0).Value & " "
            End If
            ' Example: a first row with no conjunction, "(", "Tenant.Rent", "is greater than",
            ' "500", ")" yields "(Tenant.Rent> 500)". A second row starting with "And" appends "
            ' And " before its own text.
            Output = Output & strLP & strCriteria & strOper & strValue & strrt


        Next i
        Dim Select_from As String
        Select_from = "Select * from "
        ' Checked names are joined with ", ". Ticking Name and Rent gives "Select Name, Rent from
        ' ". With the box unticked, "Select * from " is kept.
        If Me.CheckBox1.Checked Then
            Select_from = "Select "
            Dim iv As Integer = 0
            For i As Integer = 0 To Me.CheckedListBox1.Items.Count - 1

                If Me.CheckedListBox1.GetItemChecked(i) Then
                    iv += 1
                    If iv > 1 Then Select_from = Select_from & ", "
                    Select_from = Select_from & Me.CheckedListBox1.Items.Item(i).ToString()


                End If
            Next
            Select_from = Select_from & " from "
        Else

        End If
        ' Example result: "Select * from Tenant where (Tenant.Rent> 500)".
        txtsql.Text = Select_from & Me.cmbTables.Text & " where " & Output
    End Sub

    ''' <summary>
    ''' Fills the operator list allowed for a field type code and selects the first entry. That
    ''' selection raises the operator change handler, which shows the matching value control. An
    ''' unlisted code shows a message and leaves the list empty.
    ''' </summary>
    Public Sub FILLOPERATOR(ByVal FieldType As Integer)
        cmbOperator.Items.Clear()
        Select Case FieldType

            Case 1

                cmbOperator.Items.Add("is true")
                cmbOperator.Items.Add("is false")
            Case 3, 4, 5, 7

                ' The trailing spaces on these entries are removed by Trim in GetSymbol before
                ' matching.
                cmbOperator.Items.Add("is equal to ")
                cmbOperator.Items.Add("is less than ")
                cmbOperator.Items.Add("is greater than ")
                cmbOperator.Items.Add("is not equal to")
                cmbOperator.Items.Add("is less than or equal to ")
                cmbOperator.Items.Add("is greater than or equal to ")
                cmbOperator.Items.Add("is blank")
                cmbOperator.Items.Add("is not blank")
            Case 8
                cmbOperator.Items.Add("is equal to")
                cmbOperator.Items.Add("is before date")
                cmbOperator.Items.Add("is after date")
                cmbOperator.Items.Add("is equal to month")
                cmbOperator.Items.Add("is before month")
                cmbOperator.Items.Add("is after month")
                cmbOperator.Items.Add("is on day of week")
                cmbOperator.Items.Add("is before day of week")
                cmbOperator.Items.Add("is after day of week")
                cmbOperator.Items.Add("is blank")
                cmbOperator.Items.Add("is not blank")
            Case 10
                cmbOperator.Items.Add("starts with")
                cmbOperator.Items.Add("contains")
                cmbOperator.Items.Add("is before")
                cmbOperator.Items.Add("is after")
                cmbOperator.Items.Add("is equal to")
                cmbOperator.Items.Add("is not equal to")
                cmbOperator.Items.Add("is blank")
                cmbOperator.Items.Add("is not blank")
            Case 12
                cmbOperator.Items.Add("contains")
                cmbOperator.Items.Add("is blank")
                cmbOperator.Items.Add("is not blank")
            Case 15
                cmbOperator.Items.Add("contains")
                cmbOperator.Items.Add("is equal to ")
                cmbOperator.Items.Add("is not equal to ")
            Case Else
                MsgBox("Undefined type")
                Exit Sub

        End Select
        cmbOperator.SelectedIndex = 0

    End Sub
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbValue.SelectedIndexChanged

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    ''' <summary>
    ''' Chooses the value control for the chosen operator. The day-of-week operators show cmbValue
    ''' filled with weekday names, the blank tests hide both controls, and every other operator
    ''' shows txtValue. Button1_Click reads whichever control is visible.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOperator.SelectedIndexChanged
        If cmbOperator.Text = "is blank" Or cmbOperator.Text = "is not blank" Then
            cmbValue.Visible = False
            txtValue.Visible = False
        End If
        Select Case cmbOperator.Text

            Case "is on day of week", "is before day of week", "is after day of week"
                cmbValue.Visible = True
                txtValue.Visible = False
                cmbValue.Items.Clear()
                cmbValue.Items.Add("Sunday")
                cmbValue.Items.Add("Monday")
                cmbValue.Items.Add("Tuesday")
                cmbValue.Items.Add("Wednesday")
                cmbValue.Items.Add("Thursday")
                cmbValue.Items.Add("Friday")
                cmbValue.Items.Add("Saturday")
            Case "is blank", "is not blank"
                cmbValue.Visible = False
                txtValue.Visible = False
            Case Else
                cmbValue.Visible = False
                txtValue.Visible = True
        End Select
    End Sub


    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub


    Private Sub QueryBuilder_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed


    End Sub

    Private Sub QueryBuilder_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave

    End Sub

    ''' <summary>
    ''' Prepares the form. The field panel is centred and hidden, the query folder is set, all
    ''' entries are cleared, and the fixed table list is built.
    ''' </summary>
    Private Sub QueryBuilder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        CenterPanel(Me, Me.pnlFields, 0.5)
        pnlFields.Visible = False
        Me.txtsql.Text = ""
        QueryPath = modGeneral.GetParentPath(My.Application.Info.DirectoryPath)
        'back up a directory

        QueryPath = System.IO.Path.Combine(QueryPath, "Queries\")
        'default path to queries

        ' A grid takes a list or Nothing as its source; an empty string throws.
        Me.dgResults.DataSource = Nothing
        ' Clears the grid, the entry controls and the field list before the table list is rebuilt.
        Me.btnRemAll_Click(sender, e)
        Me.btnSave.Enabled = False
        Me.btnPreview.Enabled = False
        Me.cmbTables.Items.Clear()
        Me.cmbTables.Items.Add("Tenant")
        Me.cmbTables.Items.Add("TenantAlternates")
        Me.cmbTables.Items.Add("Owner")
        Me.cmbTables.Items.Add("Property")
        Me.cmbTables.Items.Add("Checkbook")
        Me.cmbTables.Items.Add("Unit")
        Me.cmbTables.Items.Add("Vendor")
        Me.cmbTables.Items.Add("Violations")
        Me.cmbTables.Items.Add("WorkOrder")
        Me.cmbTables.Items.Add("Attachments")
        Me.cmbTables.Items.Add("Leases")
        Me.cmbTables.Items.Add("Receipts")
        Me.cmbTables.Items.Add("Checks")
        Me.cmbTables.Items.Add("UserFields")
        ' Selecting the first table raises the cmbTables handler, which loads that table's fields
        ' and, through cmbField, its operators.
        Me.cmbTables.SelectedIndex = 0
        If cmbField.Items.Count > -1 Then
            Me.cmbField.SelectedIndex = 0
        End If
        Me.cmbLP.SelectedIndex = 0
        Me.cmbRP.SelectedIndex = 0
        Me.cmbConj.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Reloads everything that depends on the table. The table's fields are read from the database
    ''' definition, aryFields receives each name and type code, and the same names fill both
    ''' cmbField and the selectable field list.
    ''' </summary>
    Private Sub cmbTables_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTables.SelectedIndexChanged

        Dim iFields As Integer
        Dim tdAccess As New DAO.DBEngineClass
        Dim wsAccess As DAO.Workspace
        Dim dbAccess As DAO.Database
        Dim dctblAccess As DAO.TableDef
        Dim fldAccess As DAO.Field
        cmbField.Items.Clear()
        cmbOperator.Items.Clear()
        txtValue.Text = ""
        cmbValue.Items.Clear()
        CheckedListBox1.Items.Clear()

        iFields = 0
        tdAccess.SystemDB = "system.mdw"
        dbAccess = tdAccess.OpenDatabase(gBRIDEVIKDatabase)
        dctblAccess = dbAccess.TableDefs(Me.cmbTables.Text)
        cmbField.Items.Clear()
        ' ReDim leaves one spare column. With 5 fields, columns 0 to 5 exist and UBound is 5, so
        ' loops running to UBound - 1 visit exactly fields 0 to 4.
        ReDim aryFields(1, dctblAccess.Fields.Count)
        For Each fldAccess In dctblAccess.Fields
            aryFields(0, iFields) = fldAccess.Name
            ' The type is stored as its numeric code in text, and getquote compares it against
            ' "1", "8" and so on. The cmbField handler converts it back with CInt.
            aryFields(1, iFields) = fldAccess.Type.ToString
            cmbField.Items.Add(fldAccess.Name)
            CheckedListBox1.Items.Add(fldAccess.Name)
            iFields = iFields + 1
        Next fldAccess
        dctblAccess = Nothing
        dbAccess.Close()
        dbAccess = Nothing
        tdAccess = Nothing
        ' Selecting the first field raises the cmbField handler, which loads its operators. Field
        ' selection is enabled only when the table has at least one field.
        If Me.cmbField.Items.Count > 0 Then
            Me.cmbField.SelectedIndex = 0
            CheckBox1.Enabled = True
        End If

    End Sub


    ''' <summary>
    ''' Finds the selected field in aryFields and fills the operator list for its type code. With no
    ''' match, such as after ClearEntry, the existing operators stay.
    ''' </summary>
    Private Sub cmbField_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbField.SelectedIndexChanged
        For i As Integer = 0 To UBound(aryFields, 2) - 1
            If Me.aryFields(0, i) = Me.cmbField.Text Then
                FILLOPERATOR(CInt(aryFields(1, i)))
            End If
        Next

    End Sub

    ''' <summary>
    ''' Appends one condition row built from the entry controls and then regenerates the SQL. A
    ''' conjunction is required once the grid has a row.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim fld, VAL As String
        ' The grid stores the table-qualified name, while getquote is looked up by the bare field
        ' name.
        fld = Me.cmbTables.Text & "." & Me.cmbField.Text
        If dgQuery.Rows.Count > 0 And cmbConj.Text = "" Then
            MsgBox("Please select 'And' or 'Or' to connect your phrases.", MsgBoxStyle.OkOnly, "SQL Error")
        Else
            If Me.cmbValue.Visible Then
                VAL = Me.cmbValue.Text
            Else
                VAL = Me.txtValue.Text
            End If
            dgQuery.Rows.Add()
            dgQuery.Rows.Item(dgQuery.Rows.Count - 1).Cells(0).Value = cmbConj.Text
            dgQuery.Rows.Item(dgQuery.Rows.Count - 1).Cells(1).Value = cmbLP.Text
            dgQuery.Rows.Item(dgQuery.Rows.Count - 1).Cells(2).Value = fld
            dgQuery.Rows.Item(dgQuery.Rows.Count - 1).Cells(3).Value = cmbOperator.Text
            ' Stores the value already formatted for its type, so GetSymbol uses it without
            ' further quoting.
            dgQuery.Rows.Item(dgQuery.Rows.Count - 1).Cells(4).Value = getquote(cmbField.Text, VAL)
            dgQuery.Rows.Item(dgQuery.Rows.Count - 1).Cells(5).Value = cmbRP.Text
            ' Order matters. GetSymbol reads the new row, EnableButtons reflects the new count,
            ' and ClearEntry runs last because it resets the controls the row was read from.
            GetSymbol()
            EnableButtons()
            ClearEntry()
            cmbConj.Enabled = True
        End If

    End Sub

    Private Sub Column2_Disposed(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub dgQuery_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgQuery.CellClick

    End Sub

    ''' <summary>
    ''' Removes the first selected row.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        'removes the selected row
        dgQuery.Rows.Remove(dgQuery.SelectedRows.Item(0))
        ' Blanks the SQL instead of rebuilding it, and the text change unbinds the results.
        ' Refresh regenerates the SQL from the remaining rows.
        txtsql.Text = ""
        EnableButtons()
        ClearEntry()
    End Sub

    ''' <summary>
    ''' Used both by the button and by Load to reset the grid, SQL, entry controls and field list.
    ''' </summary>
    Private Sub btnRemAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemAll.Click
        'clear all rows
        ClearScreen()
        ClearEntry()
        ClearFields()

    End Sub

    ''' <summary>
    ''' The top row is left in place. Any other row swaps with the one above it.
    ''' </summary>
    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        Dim iRow As Integer = dgQuery.SelectedRows.Item(0).Index
        If iRow > 0 Then SwapQueryRows(iRow, iRow - 1)
    End Sub

    ''' <summary>
    ''' Rebuilds the SQL from the current grid, for example after rows were moved or removed.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        GetSymbol()
    End Sub

    Private Sub cmbConj_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbConj.SelectedIndexChanged

    End Sub


    ''' <summary>
    ''' Runs the SQL text against the database and binds the returned rows to the results grid. On
    ''' any error the SQL message is shown.
    ''' </summary>
    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        Try

            Dim AccessDataAdaptor As New OleDbDataAdapter
            Dim custDataTable As DataTable
            Dim objCommandBuilder As OleDbCommandBuilder

            ' Fill opens the closed connection for the query and closes it again afterwards.
            AccessDataAdaptor.SelectCommand = New OleDbCommand(Me.txtsql.Text, New OleDbConnection(DataConnection))
            objCommandBuilder = New OleDbCommandBuilder(AccessDataAdaptor)
            custDataTable = New DataTable
            AccessDataAdaptor.Fill(custDataTable)


            Me.dgResults.DataSource = custDataTable
            Me.btnSave.Enabled = True
            ' Counts the rows now shown in the results grid.
            Me.ToolStripStatusLabel1.Text = "Records returned: " & dgResults.Rows.Count.ToString
        Catch ex As Exception
            HandleError(ex)
            MsgBox("SQL Query error: " & ex.Message, MsgBoxStyle.OkOnly, "Query Builder")
        End Try
    End Sub

    ''' <summary>
    ''' Asks for a .QRY file name and writes the query.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        With Me.SaveFileDialog1
            ' Set the InitialDirectory property to the query folder.
            .CheckFileExists = False
            .InitialDirectory = QueryPath
            .SupportMultiDottedExtensions = False
            .Title = "Save Query"
            .AddExtension = True
            .Filter = "Query File (*.QRY)|*.QRY"
            ' Clearing the name first means a cancelled dialog leaves it empty, so nothing is
            ' written.
            .FileName = ""
            .ShowDialog()

            If .FileName <> "" Then
                WriteQuery(.FileName)
            End If


        End With
    End Sub

    ''' <summary>
    ''' Asks for an existing .QRY file and loads it. As with Save, an empty name after the dialog
    ''' means it was cancelled.
    ''' </summary>
    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        With Me.OpenFileDialog1
            ' Set the InitialDirectory property to the query folder.
            .CheckFileExists = True
            .InitialDirectory = QueryPath
            .SupportMultiDottedExtensions = False
            .Multiselect = False
            .Title = "Open Query"
            .AddExtension = True
            .Filter = "Query File (*.QRY)|*.QRY"
            .FileName = ""
            .ShowDialog()

            If .FileName <> "" Then
                ReadQuery(.FileName)
            End If


        End With
    End Sub


    Private Sub dgQuery_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgQuery.CellContentClick

    End Sub

    ' The builder is always shown modal: Close ends the dialog (under Mono a modal window that
    ' disposes itself leaves its owner and the main window disabled); the caller disposes it.
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Hands the SQL to the reports form, through gSQL and its label, before closing.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        gSQL = Me.txtsql.Text
        frmReports.lblSql.Text = Me.txtsql.Text
        Me.Close()
    End Sub

    ''' <summary>
    ''' Blank SQL unbinds the results. EnableButtons then disables Save because the results grid has
    ''' no rows.
    ''' </summary>
    Private Sub txtsql_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsql.TextChanged
        If Trim(txtsql.Text) = "" Then
            dgResults.DataSource = Nothing

        End If
        EnableButtons()
    End Sub


    ''' <summary>
    ''' Closes the field panel and allows it to be reopened with btnReview.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        pnlFields.Visible = False
        btnReview.Enabled = True

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        pnlFields.Visible = False


    End Sub

    ''' <summary>
    ''' Ticking shows the field panel and the review button. The review button stays disabled while
    ''' the panel is open, because the panel is already visible.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        pnlFields.Visible = CheckBox1.Checked
        btnReview.Visible = CheckBox1.Checked
        btnReview.Enabled = False


    End Sub

    ''' <summary>
    ''' Unticks every field, then recounts. Indeterminate means no pending change, since the loop
    ''' has already applied its changes.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Dim i As Integer
        For i = 0 To (CheckedListBox1.Items.Count - 1)
            CheckedListBox1.SetItemCheckState(i, CheckState.Unchecked)
        Next
        countfields(CheckState.Indeterminate)
    End Sub

    Private Sub btnAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAll.Click
        Dim i As Integer

        For i = 0 To (CheckedListBox1.Items.Count - 1)
            CheckedListBox1.SetItemCheckState(i, CheckState.Checked)
        Next

        countfields(CheckState.Indeterminate)


    End Sub

    ''' <summary>
    ''' ItemCheck fires before the item's state changes, so the new value is passed on to be counted
    ''' as pending.
    ''' </summary>
    Private Sub CheckedListBox1_ItemCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles CheckedListBox1.ItemCheck
        countfields(e.NewValue)

    End Sub

    ''' <summary>
    ''' Counts ticked fields and adds the pending change. Example: with 3 ticked, ticking a fourth
    ''' gives 3 from GetItemChecked plus 1 = 4. Over 100 disables Select All and the panel's close
    ''' button until fields are unticked.
    ''' </summary>
    Sub countfields(Optional ByVal newval As CheckState = CheckState.Indeterminate)
        Dim iCount = 0
        For i As Integer = 0 To (CheckedListBox1.Items.Count - 1)
            If CheckedListBox1.GetItemChecked(i) Then
                iCount = iCount + 1
            End If
        Next
        'add pending change
        If newval = CheckState.Checked Then
            iCount += 1
        ElseIf newval = CheckState.Unchecked Then
            iCount -= 1
        End If
        'run checks
        If iCount > 100 Then
            btnAll.Enabled = False
            lblCount.Text = "Fields Exceed SQL Limit."
            Me.Button5.Enabled = False
        Else
            btnAll.Enabled = True
            lblCount.Text = "Fields Selected: " & iCount.ToString
            Me.Button5.Enabled = True
        End If

        ' Clear is available only when at least one field would be ticked.
        btnClear.Enabled = (iCount > 0)
    End Sub

    Private Sub CheckedListBox1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckedListBox1.Leave

    End Sub

    Private Sub CheckedListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckedListBox1.SelectedIndexChanged

    End Sub

    Private Sub CheckedListBox1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckedListBox1.Validated

    End Sub

    ''' <summary>
    ''' Reopens the field panel and disables itself until the panel is closed again.
    ''' </summary>
    Private Sub btnReview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReview.Click
        pnlFields.Visible = True
        btnReview.Enabled = False

    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click

    End Sub

    ''' <summary>
    ''' The bottom row is left in place. Any other row swaps with the one below it.
    ''' </summary>
    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
        Dim iRow As Integer = dgQuery.SelectedRows.Item(0).Index
        If iRow < dgQuery.Rows.Count - 1 Then SwapQueryRows(iRow, iRow + 1)
    End Sub

    ''' <summary>
    ''' Moves a row by swapping every cell value between the two rows, then selects the destination
    ''' so repeated Up/Down clicks keep moving the same condition.
    ''' </summary>
    Private Sub SwapQueryRows(ByVal iFrom As Integer, ByVal iTo As Integer)
        For c As Integer = 0 To dgQuery.Columns.Count - 1
            Dim tmp As Object = dgQuery.Rows(iFrom).Cells(c).Value
            dgQuery.Rows(iFrom).Cells(c).Value = dgQuery.Rows(iTo).Cells(c).Value
            dgQuery.Rows(iTo).Cells(c).Value = tmp
        Next
        dgQuery.ClearSelection()
        dgQuery.Rows(iTo).Selected = True
    End Sub
End Class
