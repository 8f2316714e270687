' Drives the later steps of the mail-merge wizard: filtering recipient grids, reporting progress,
' and handing a generated Access file to Word. Moving to WizardPage5 or WizardPage6 sets bMerge,
' which FinishClick reads to choose between merging into an existing document and creating a new
' blank one. SetFilter turns the property selector's mode and the group from UsrCkSelect1 into a
' BindingSource filter for the visible recipient grid, but only while gSQL is blank. EnableLookup
' swaps those selectors for the SQL text when it is not.
Partial Public Class frmMailMerge
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' selection is the property selector's mode: 0 filters by group, 1 by the property current in
    ''' frmMain, 2 by every id in UsrPropSelect1.Props. Filter serves the owner, tenant, property
    ''' and lease grids; PropertyFilter serves only the vendor grid, which also takes the group's
    ''' status-0 rows and all status -1 rows.
    ''' </summary>
    Private Sub SetFilter(ByVal selection As Integer)
        Dim Filter As String
        Dim PropertyFilter As String
        ' Group is kept in step with the group chooser by UsrCkSelect1_SelectionChanged.
        Dim Group As Guid = UsrPropSelect1.Group
        ' With a query-builder statement in gSQL no filter is changed; only the grid-enabling step
        ' below runs.
        If gSQL.Trim.Length = 0 Then
            Select Case selection
                Case 0
                    Filter = "Group_Id = '" & Group.ToString & "'"
                    'Just the group's property
                    PropertyFilter = "status <> 9"
                Case 1
                    'Single property
                    Filter = "Property_Id = '" & _
                        frmMain.PropertyBindingSource.Current("ID").ToString & "'"
                    ' The property grid instead gets the group's own record, matched by Id.
                    If dgvendor.Visible Then
                        PropertyFilter = "((Property_ID = '" & frmMain.PropertyBindingSource.Current("ID").ToString & "' and status=1) or (Group_ID = '" & Group.ToString & "' and status=0)) or (status = -1)"

                    ElseIf dgProp.Visible Then
                        'All the group's properties 
                        Filter = "Id = '" & Group.ToString & "'"
                    ElseIf dgLeases.Visible Then

                    End If

                Case 2
                    'All Active and Commitedproperties 
                    Filter = ""
                    Dim strProp As String = ""
                    Dim i
                    i = 0
                    ' Each id becomes one clause joined by " or ", and i only prevents a leading "
                    ' or ". With Props A and B and the vendor grid showing, strProp becomes
                    ' "(property_ID = 'A'   and status=1) or (property_ID = 'B'   and status=1)".
                    For Each Prop As String In UsrPropSelect1.Props
                        If i > 0 Then strProp = strProp & " or "
                        'VENDOR ONLY - get every prop, doesn't matter the group
                        If dgvendor.Visible Then
                            strProp = strProp & "("
                        End If

                        strProp = strProp & "property_ID = '" & Prop & "' "

                        If dgvendor.Visible Then
                            strProp = strProp & "  and status=1)"
                        End If
                        i = i + 1
                    Next
                    Filter = strProp
                    ' With no props selected the vendor filter starts directly at the group
                    ' clause. An empty Filter makes a BindingSource show every row.
                    PropertyFilter = If(strProp.Length > 0, strProp & " or ", "") & "(Group_ID = '" & Group.ToString & "' and status=0) or (status = -1)"

            End Select
            ' Only the first visible grid in this order is filtered, so the grids are expected to
            ' be shown one at a time.
            If dgOwner.Visible Then
                OwnerBindingSource.Filter = Filter

            ElseIf dgvendor.Visible Then
                VendorBindingSource.Filter = PropertyFilter
            ElseIf dgtenant.Visible Then
                Dim statusfilter As String = ""
                If gSQL.Trim.Length = 0 Then
                    'if not using the query builder
                    Select Case cmbStatus.Text
                        Case "All"
                        Case "Active"
                            statusfilter = " and Status = 0"
                        Case "Application"
                            statusfilter = " and Status = 1"
                        Case "Bankrupt"
                            statusfilter = " and Status = 2"
                        Case "Inactive"
                            statusfilter = " and Status = 3"
                    End Select
                End If
                TenantBindingSource.Filter = Filter & statusfilter
            ElseIf dgProp.Visible Then
                PropertyBindingSource.Filter = Filter
            ElseIf dgLeases.Visible Then
                LeasesBindingSource.Filter = Filter
            End If
        Else
        End If

        If dgOwner.Visible Then
            ' The visible grid can be used only while SQL is blank.
            dgOwner.Enabled = SQL.Trim.Length = 0
        ElseIf dgvendor.Visible Then
            dgvendor.Enabled = SQL.Trim.Length = 0
        ElseIf dgtenant.Visible Then
            dgtenant.Enabled = SQL.Trim.Length = 0
        ElseIf dgProp.Visible Then
            dgProp.Enabled = SQL.Trim.Length = 0
        ElseIf dgLeases.Visible Then
            dgLeases.Enabled = SQL.Trim.Length = 0
        End If
    End Sub


    Private Sub UsrPropSelect1_SelectionChanged(ByVal Selection As Integer) Handles UsrPropSelect1.SelectionChanged
        SetFilter(Selection)
    End Sub

    Private Sub UsrCkSelect1_SelectionChanged(ByVal Group As System.Guid) Handles UsrCkSelect1.SelectionChanged
        ' Only the group is stored; the next SetFilter call reads it.
        UsrPropSelect1.Group = Group
    End Sub
    Private Sub UsrCkSelect1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles UsrCkSelect1.Load

    End Sub
    ''' <summary>
    ''' Progress goes to lblStatus2 and ProgressBar2 while WizardPage6 shows, else to lblStatus and
    ''' ProgressBar1. A percent of zero or less hides the pair and restores the default cursor,
    ''' while a positive one shows them with the wait cursor. The bar is clamped to 0-100, so 150
    ''' shows as 100.
    ''' </summary>
    Public Sub updateStatus(ByVal Status As String, ByVal percent As Double)
        If Me.WizardPage6.Visible Then
            lblStatus2.Visible = CBool(percent > 0)
            ProgressBar2.Visible = lblStatus2.Visible
            lblStatus2.Text = Status
            ' Refresh repaints the label at once, so the text appears during the long synchronous
            ' steps of FinishClick.
            lblStatus2.Refresh()
            ProgressBar2.Value = Max(0, Min(100, percent))
        Else
            lblStatus.Visible = CBool(percent > 0)
            ProgressBar1.Visible = lblStatus.Visible
            lblStatus.Text = Status
            lblStatus.Refresh()
            ProgressBar1.Value = Max(0, Min(100, percent))
        End If
        If If(Me.WizardPage6.Visible, lblStatus2.Visible, lblStatus.Visible) Then Me.Cursor = Cursors.WaitCursor Else Me.Cursor = Cursors.Default
        frmMain.lblstatus.Text = Status
    End Sub
    Private Sub WizardTemplate1_CancelClick() Handles WizardTemplate1.CancelClick
        ' Cancelling disposes the form outright.
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Builds the merge data into temp.mdb, then drives Word through late-bound COM. openfile works
    ''' as a failure flag: it is set when an existing document is requested but missing, and then
    ''' leads to "Merge Failed." and the loss of WizardPage5's Finish button.
    ''' </summary>
    Private Sub WizardTemplate1_FinishClick() Handles WizardTemplate1.FinishClick
        Dim Database As String
        Dim openfile As Boolean = False
        Dim wordapp, wordDoc As Object
        Dim Filename As String
        Dim docFilename As Object


        updateStatus("Creating Mail Merge...", 1)


        Filename = IO.Path.Combine(RootPath, "Documents\Temp") + "\temp.mdb"

        Database = gBRIDEVIKDatabase

        'start MS Word
        Try
            ' GetObject attaches to a running Word; if there is none it throws and a new instance
            ' is created.
            wordapp = GetObject(, "Word.Application")
        Catch ex As Exception
            wordapp = CreateObject("Word.Application")
        End Try


        updateStatus("Opening Word Document...", 5)


        ' A False result from BuildDatabase stops before any document is opened and reports that
        ' there is no data.
        If BuildDatabase(Database, Filename) Then

            ' The path joins the folder in TextBox2 to the name in TextBox1 after CompleteName
            ' adds ".Doc".
            docFilename = IO.Path.Combine(TextBox2.Text, CompleteName(TextBox1.Text, ".Doc"))

            ' bMerge is True only after reaching WizardPage6, so a merge always uses an existing
            ' document, while finishing from WizardPage5 creates a new one.
            If bMerge Then

                'open existing document
                If IO.File.Exists(docFilename) Then
                    updateStatus("Opening Word Document...", 90)
                    wordDoc = wordapp.Documents.Open(docFilename)
                Else
                    openfile = True
                End If
            Else

                'create new document
                updateStatus("Creating Word Document...", 90)

                If IO.File.Exists(docFilename) Then
                    ' A result of 7 is MsgBoxResult.No, which abandons the finish and leaves the
                    ' existing file alone.
                    If MsgBox("The file '" & docFilename.ToString & "' exists." & vbNewLine & _
                           "Do you want to replace it?", MsgBoxStyle.YesNo, "BRIDEVIK Mail Merge") = 7 Then
                        If wordDoc IsNot Nothing Then wordDoc.close()
                        wordapp = Nothing
                        wordDoc = Nothing
                        Exit Sub
                    End If
                End If

                wordDoc = wordapp.Documents.Add
                ' Saving at once gives the new document its path before the data source is
                ' attached.
                wordDoc.SaveAs(docFilename)
            End If
            wordapp.Visible = True
            If Not openfile Then

            ' activate the window that hosts the doc
            wordDoc.Activate()
            ' set the doc's data source to the merge file
            updateStatus("Passing data to Word...", 95)
            Try
                ' Linking to the Merge table of temp.mdb makes that table's columns the document's
                ' merge fields.
                wordDoc.MailMerge.OpenDataSource(Name:=Filename,
                                                LinkToSource:=True,
                                                Connection:="TABLE Merge",
                                                SQLStatement:="SELECT * FROM [Merge]")
            Catch ex As Exception
                openfile = False
            End Try

            If bMerge Then
                Try
                    ' After the merge runs, the source document is closed by its path, and Finish
                    ' is removed so the merge is not repeated.
                    wordDoc.MailMerge.Execute()
                    'save the document
                    wordapp.Documents(docFilename).Close()
                    Me.WizardPage6.HasFinishButton = False
                    updateStatus("Done!", 100)

                Catch ex1 As Runtime.InteropServices.COMException
                    Select Case ex1.ErrorCode
                        ' This COM error code is reported as a document without merge fields, and
                        ' any other COM error shows Word's own message; other exception types are
                        ' not caught here.
                        Case &H800A11FD
                            MsgBox("The Mail Merge document doesn't have any merge fields defined." & vbNewLine & _
                                   "Review the document and try again.", MsgBoxStyle.OkOnly, "BRIDEVIK Mail Merge")
                        Case Else
                            MsgBox(ex1.Message, MsgBoxStyle.OkOnly, "BRIDEVIK Mail Merge")
                    End Select
                End Try
            End If
            End If
            If openfile Then
                updateStatus("Merge Failed.", 1)
                Me.WizardPage5.HasFinishButton = False
            End If
            Me.Cursor = Cursors.Default
            wordapp.Visible = True
            ' Releasing the references leaves Word open and visible.
            wordapp = Nothing
            wordDoc = Nothing
        Else
            ' oops!  we're in trouble
            Me.WizardPage5.HasFinishButton = False
            updateStatus("No data for Mail Merge. Mail Merge cannot continue.", 1)
            Me.Cursor = Cursors.Default
        End If

    End Sub
    Private Sub WizardTemplate1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles WizardTemplate1.KeyUp

    End Sub
    Private Sub WizardTemplate1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles WizardTemplate1.Load

    End Sub
    ''' <summary>
    ''' On every move, WizardPage5 offers Finish only for a non-blank name with RadioButton2 ("New")
    ''' checked, and Next only with RadioButton1 ("Existing") checked. So only existing documents
    ''' continue to recipient selection and the merge.
    ''' </summary>
    Private Sub WizardTemplate1_OnMoveNext1(ByVal NextWizPanel As GNWizardFrameWork.WizardPage) Handles WizardTemplate1.OnMoveNext
        If NextWizPanel.Name = "WizardPage5" Then
            updatePage2()
            ' When folderpath is DBNull, TextBox2 is filled from a temp of 0.
            If Not IsDBNull(folderpath) Then
                temp = folderpath
            Else
                temp = 0
            End If
            TextBox2.Text = temp
            RadioButton1.Text = "Existing " & title & " Document"
            RadioButton2.Text = "New " & title & " Document"
            Me.WizardPage5.HasNextButton = False
            Me.WizardPage5.HeaderCaption = "Select a " & title & " document"
            Me.WizardPage5.SubHeaderCaption = "Choose an existing merge document or create a new one."
            bMerge = False

        ElseIf NextWizPanel.Name = "WizardPage6" Then
            EnableLookup()
            Me.WizardPage6.HeaderCaption = "Choose which " & title & "s receive the document"
            Me.WizardPage6.SubHeaderCaption = "Select the " & title & " records to be used in the merge"
            Label12.Text = title & "s:"
            bMerge = True
            Me.WizardPage6.HasFinishButton = True
        End If
        Me.WizardPage5.HasFinishButton = TextBox1.Text.Trim.Length > 0 And RadioButton2.Checked
        Me.WizardPage5.HasNextButton = TextBox1.Text.Trim.Length > 0 And RadioButton1.Checked

    End Sub
    Private Sub WizardPage6_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles WizardPage6.Paint

    End Sub

    Private Sub WizardPage4_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles WizardPage4.Paint

    End Sub
    Private Sub cmbStatus_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbStatus.SelectedIndexChanged
        ' The status choice only affects tenant rows, yet the whole filter is rebuilt from the
        ' selector's current index.
        SetFilter(Me.UsrPropSelect1.ComboBox1.SelectedIndex)
    End Sub

    Private Sub WizardPage5_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles WizardPage5.Paint

    End Sub

    Private Sub btnLease_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLease.CheckedChanged
        SelectOption()
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        frmQueryBuilder.ShowDialog(Me)
        frmQueryBuilder.Dispose()
        ' Refiltering and EnableLookup after the dialog closes mean that, if gSQL is now
        ' non-blank, the filters are left as they are and the selectors give way to the SQL text.
        SetFilter(Me.UsrPropSelect1.ComboBox1.SelectedIndex)
        EnableLookup()
    End Sub

    ''' <summary>
    ''' A non-blank gSQL shows the statement in txtSql, hides the group, property and status
    ''' selectors and relabels Label13 "SQL:"; a blank one restores them.
    ''' </summary>
    Public Sub EnableLookup()
        txtSql.Text = gSQL
        txtSql.Visible = gSQL.Trim.Length > 0
        Me.UsrCkSelect1.Visible = Not txtSql.Visible
        Me.UsrPropSelect1.Visible = Not txtSql.Visible
        cmbStatus.Visible = Not txtSql.Visible
        If txtSql.Visible Then
            Label13.Text = "SQL:"
            Label14.Visible = False
        Else
            Label13.Text = "Properties:"
            Label14.Visible = True
        End If
    End Sub


End Class
