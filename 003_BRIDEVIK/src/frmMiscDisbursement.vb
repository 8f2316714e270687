''' <summary>
''' Enters and saves miscellaneous disbursement journal entries, which are the ONjournal rows with
''' JE_Type 'MD'. Load fills the property list from the main form, points both account pickers at
''' the current checkbook and then fills the journal table. createnewdisb adds a row with a fresh
''' Guid. writeMD copies the form's values into the current row, saves, reloads and, when posting is
''' allowed, posts the entry and deletes it from the journal. enableinterface derives button and
''' control states from bCancelable, the grid's row count and the typed amount and description.
''' </summary>
Public Class frmMiscDisbursement

    Private bEditmode As Boolean
    ''' <summary>
    ''' Row 0 holds property names and row 1 their IDs as strings, both indexed by the position in
    ''' the main form's property list; writeMD uses it to map the combo text back to an ID.
    ''' </summary>
    Private aryProperty(,) As String = New String(2, 0) {}

    ''' <summary>
    ''' True while a new, unsaved entry is pending; Undo uses it and it disables New and Delete.
    ''' </summary>
    Private bCancelable As Boolean = False
    Public Property SetNew() As Boolean
        Get
            Return bSetNew
        End Get
        Set(ByVal value As Boolean)
            bSetNew = value
        End Set
    End Property
    Private bSetNew As Boolean = False

    Private Sub frmMiscDisbursement_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmMain.EnableMenus()
    End Sub
    Private Sub frmMiscDisbursement_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReadCurrencyText(Me)
        ' Static locals are per form instance and start False, so the toolbar is only rebuilt when
        ' labels are shown.
        Static v As Boolean
        Dim rs As DataRowView
        Dim i As Integer
        Dim strGroupID As Guid

        If v <> frmMain.ShowLabelsToolStripMenuItem.Checked Then
            v = frmMain.ShowLabelsToolStripMenuItem.Checked
            UpdateToolbar(ONjournalBindingNavigator, v)
        End If
        If v Then
            Height = 525
        Else
            Height = 500
        End If

        _2008dataDataSet.EnforceConstraints = True
        ONjournalTableAdapter.Connection.ConnectionString = DataConnection
        ONjournalBindingSource.Filter = "JE_Type = 'MD'"
        ComboBox2.Items.Clear()
        ' Resized to one column per property so the loop below can fill it by index.
        ReDim aryProperty(2, frmMain.PropertyBindingSource.Count - 1)
        i = 0
        For Each rs In frmMain.PropertyBindingSource
            ComboBox2.Items.Add(rs("Property_Name"))
            aryProperty(0, i) = rs("Property_Name")
            aryProperty(1, i) = rs("ID").ToString
            i = i + 1
        Next

        If ComboBox2.Items.Count > 0 Then
            ComboBox2.Text = frmMain.PropertyBindingSource.Current("Property_Name")
        End If
        ' The binary If takes the checkbook's ID unless that value is Nothing.
        UsrAcct1.GroupID = If(frmMain.CheckBookBindingSource.Current("ID"), strGroupID)
        If My.Settings.OpenAccounts Then
            UsrAcct1.Type = usrAcct.uType.AllButTotals
        Else
            UsrAcct1.Type = usrAcct.uType.CheckItem
        End If
        UsrAcct2.GroupID = If(frmMain.CheckBookBindingSource.Current("ID"), strGroupID)
        UsrAcct2.Type = usrAcct.uType.DefaultCash
        ' Filled once the account pickers hold their lists: Mono writes a picker's first account
        ' into the current row when the list moves (the first entry took 1010 on the next save).
        Me.ONjournalTableAdapter.Fill(Me._2008dataDataSet.ONjournal)
        ' And evaluates both sides; the box starts checked only when the default is autopost and
        ' the user may edit posting.
        ckpost.Checked = frmMain.dbDefaultBindingSource.Current("Autopost") And gUser.Edit_Posting
    End Sub
    Private Sub SplitContainer1_Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer1.Panel2.Paint

    End Sub
    Private Sub frmMiscDisbursement_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Runs after Load's Fill, so the new row is added to the loaded table and not discarded by
        ' the reload.
        If bSetNew Then
            createnewdisb()
            enableinterface()
        End If
    End Sub
    Public Sub createnewdisb()
        Dim rs As DataRowView
        Dim g As Guid
        UsrAcct1.Enable = True
        UsrAcct2.Enable = True
        bCancelable = True
        rs = ONjournalBindingSource.AddNew
        ' Moving the position to the new row makes the bound controls show it.
        ONjournalBindingSource.Position = ONjournalBindingSource.IndexOf(rs)
        g = System.Guid.NewGuid
        rs("ID") = g
        rs("JE_Type") = "PD"
        OJ_DateDateTimePicker.Value = gPostingDate
    End Sub
    Public Sub writeMD()
        Dim GID As Guid
        Dim Trow As Integer
        Dim TROW2 As Integer
        Dim strpropID As String
        Dim i As Integer
        Dim strfilter As String


        ' Kept so the entry can be found again after Fill reloads the table and resets positions.
        GID = ONjournalBindingSource.Current("ID")
        ' Mono's Validate and EndEdit don't pull the bound controls' values (the accounts) into
        ' the row as .NET does, so they are written in before the save changes it.
        WriteBindings(ONjournalBindingSource, True)
        TROW2 = UBound(aryProperty, 2)
        strpropID = ""
        Try
            For Trow = 0 To TROW2
                If aryProperty(0, Trow) = ComboBox2.Text Then
                    strpropID = aryProperty(1, Trow)
                    Exit For
                End If
            Next Trow
            ONjournalBindingSource.Current("Group_ID") = frmMain.CheckBookBindingSource.Current("ID")
            ONjournalBindingSource.Current("Updated_By") = gUser.Name
            ' Going through the short date string drops the time, so only the day is stored.
            ONjournalBindingSource.Current("Date_Update") = CDate(Now.ToShortDateString)
            ONjournalBindingSource.Current("JE_Type") = "MD"
            ONjournalBindingSource.Current("Property_ID") = New System.Guid(strpropID)
            ONjournalBindingSource.Current("Property_Name") = ComboBox2.Text
            ONjournalBindingSource.Current("Description") = DescriptionTextBox.Text
            ' CDbl throws on non-numeric text; enableinterface only enables saving for numeric,
            ' non-zero amounts.
            ONjournalBindingSource.Current("Debit") = CDbl(DebitTextBox.Text)
            ONjournalBindingSource.Current("OJ_Date") = OJ_DateDateTimePicker.Value
            ' Saved so that the MD filter can be restored after RemoveFilter; it is still Nothing
            ' if an error occurs before this line, and the Catch checks for that.
            strfilter = ONjournalBindingSource.Filter
            ValidateActive(Me)
            ONjournalBindingSource.EndEdit()
            ONjournalTableAdapter.Update(_2008dataDataSet.ONjournal)
            ONjournalTableAdapter.Fill(_2008dataDataSet.ONjournal)
            My.Application.DoEvents()
            If ckpost.Checked And gUser.Edit_Posting Then
                Dim rrv As DataRowView
                i = 0
                ' Removing the filter lets Find search every loaded row; Find returns -1 if the ID
                ' is absent, and then posting is skipped.
                ONjournalBindingSource.RemoveFilter()
                i = ONjournalBindingSource.Find("ID", GID)
                If i > -1 Then
                    ONjournalBindingSource.Position = i
                    rrv = ONjournalBindingSource.Current
                    ' The entry is only deleted from the journal and saved when PostCashMiscD
                    ' returns True.
                    If PostCashMiscD(rrv, OJ_DateDateTimePicker.Value) Then
                        ONjournalBindingSource.RemoveCurrent()
                        ValidateActive(Me)
                        ONjournalBindingSource.EndEdit()
                        ONjournalTableAdapter.Update(_2008dataDataSet.ONjournal)
                        ONjournalTableAdapter.Fill(_2008dataDataSet.ONjournal)
                    End If
                End If
                ONjournalBindingSource.Filter = strfilter
            End If
            ' Only reached without an exception, so after a failed save Undo stays available.
            bCancelable = False
        Catch ex As Exception
            If strfilter IsNot Nothing Then ONjournalBindingSource.Filter = strfilter
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        createnewdisb()
        enableinterface()
    End Sub
    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveandnew.Click
        ' writeMD handles its own errors, so a new entry is started even if this save failed.
        writeMD()
        createnewdisb()
        enableinterface()
    End Sub
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The form closes whether or not writeMD succeeded.
        writeMD()
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub ONjournalBindingNavigator_RefreshItems(ByVal sender As Object, ByVal e As System.EventArgs) Handles ONjournalBindingNavigator.RefreshItems

    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub btnUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUndo.Click
        ' Discards the pending edit, including a row that AddNew has not yet committed.
        ONjournalBindingSource.CancelEdit()
        bCancelable = False
        enableinterface()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' The removal is written to the database at once.
        ONjournalBindingSource.RemoveCurrent()
        ONjournalBindingSource.EndEdit()
        ONjournalTableAdapter.Update(_2008dataDataSet.ONjournal)
        enableinterface()
    End Sub
    ''' <summary>
    ''' For example, an amount of "12.50" with a description of "Rent" enables both save buttons,
    ''' while "0", "abc" or an empty description leaves them disabled.
    ''' </summary>
    Public Sub enableinterface()
        Dim inumrows As Integer
        inumrows = Me.ONjournalDataGridView.RowCount
        btnUndo.Enabled = bCancelable
        btnDelete.Enabled = inumrows > 0 And Not bCancelable
        btnSave.Enabled = False
        btnNew.Enabled = Not bCancelable
        If DebitTextBox.Text.Trim = "" Then
            btnSave.Enabled = False
        ElseIf IsNumeric(DebitTextBox.Text) Then
            ' A string compared > "" is True for any non-empty trimmed description.
            btnSave.Enabled = CDec(DebitTextBox.Text) <> CDec(0) And DescriptionTextBox.Text.Trim > ""
        End If


        btnSaveandnew.Enabled = btnSave.Enabled

        ' The editing controls are only enabled when the grid shows at least one row.
        UsrAcct2.Enable = (inumrows > 0)
        ckpost.Enabled = UsrAcct2.Enable
        UsrAcct1.Enable = UsrAcct2.Enable
        DebitTextBox.Enabled = UsrAcct2.Enable
        ComboBox2.Enabled = UsrAcct2.Enable
        OJ_DateDateTimePicker.Enabled = UsrAcct2.Enable

    End Sub

    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        frmMain.DisplayReports("Payables", "Disbursements", "", False, -1, -1, -1, False)
    End Sub

    Private Sub ONjournalBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ONjournalBindingSource.CurrentChanged
        ' Keeps the button states in step as the user moves between entries.
        enableinterface()
    End Sub

    Private Sub DebitTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DebitTextBox.TextChanged
        ' Button states refresh on typing for forms opened with SetNew or while a new entry is pending.
        If bSetNew Or bCancelable Then
            enableinterface()
        End If
    End Sub

    Private Sub DescriptionTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescriptionTextBox.TextChanged
        If bSetNew Or bCancelable Then
            enableinterface()
        End If
    End Sub

End Class
