Imports BRIDEVIK

''' <summary>
''' What the job tests share: the data files beside the program's sources, and the program's main
''' window, which the forms and routines reach as frmMain. The test classes inherit them.
''' </summary>
Public MustInherit Class TestData

    Protected Shared Function DataFile(ByVal name As String, <Runtime.CompilerServices.CallerFilePath> Optional ByVal here As String = "") As String
        Return Path.Combine(Path.GetDirectoryName(here), "..", "003_BRIDEVIK", "data", name)
    End Function

    ''' <summary>
    ''' A database made from Model.sql in dir, with the program pointed at it as opening a database and
    ''' logging in do: a user "Tester" who may post, and the posting date given.
    ''' </summary>
    Protected Shared Function NewTestDatabase(ByVal dir As String, ByVal postingDate As Date) As String
        Directory.CreateDirectory(dir)
        Dim file = Path.Combine(dir, "data.mdb")
        Assert.Equal(0, MakeDb.Main({DataFile(Path.Combine("System", "Model.sql")), file}))
        gBRIDEVIKDatabase = file
        ' The main window sets its own connection string when it is made, so it comes first.
        Main.ToString()
        DataConnection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & file & "';Jet OLEDB:System Database=system.mdw"
        gUser.Name = "Tester"
        gUser.Edit_Posting = True
        gPostingDate = postingDate
        Return file
    End Function

    ''' <summary>File > New checkbook with the default chart of accounts; the new checkbook becomes the current one.</summary>
    Protected Shared Function NewDefaultCheckbook(ByVal db As DAO.Database) As Guid
        Using ck As New frmCheckbook
            ck.NewDefaultChartofAccounts(DataFile(Path.Combine("Templates", "CA", "glDef.ca")))
        End Using
        guGroupID = New Guid(db.OpenRecordset("SELECT ID FROM CheckBook").Fields("ID").Value.ToString.Substring(7, 36))
        Return guGroupID
    End Function

    ''' <summary>
    ''' The program's folders laid out under dir (bin/BRIDEVIK beside System, as InitPaths finds them), the tickler
    ''' database and Model.mdb in System, and Rentals.mdb copied from Model.mdb with the seed rows; the main window
    ''' then opens it as the File menu does.
    ''' </summary>
    Protected Shared Function NewProgramDatabase(ByVal dir As String, ByVal seed() As String) As String
        Directory.CreateDirectory(Path.Combine(dir, "bin"))
        InitPaths(Path.Combine(dir, "bin", "BRIDEVIK"))
        Directory.CreateDirectory(guSystemPath)
        Assert.Equal(0, MakeDb.Main({DataFile(Path.Combine("System", "ticklers.sql")), guTicklerPath}))
        Assert.Equal(0, MakeDb.Main({DataFile(Path.Combine("System", "Model.sql")), Path.Combine(guSystemPath, "Model.mdb")}))
        Dim file = Path.Combine(dir, "Rentals.mdb")
        IO.File.Copy(Path.Combine(guSystemPath, "Model.mdb"), file)
        Dim db = New DAO.DBEngine().OpenDatabase(file)
        For Each s In seed
            db.Execute(s)
        Next
        db.Close()
        CloseForms()
        Main.SetTicklers()
        Assert.True(Main.ValidateDatabase(file))
        Return file
    End Function

    ''' <summary>Closes every window but the main one.</summary>
    Protected Shared Sub CloseForms()
        For Each f As Form In Application.OpenForms.Cast(Of Form).Concat(Main.MdiChildren).ToList
            If Not TypeOf f Is frmMain Then f.Dispose()
        Next
    End Sub

    ''' <summary>Closes every window, the main one too: the next use of frmMain makes it anew.</summary>
    Protected Shared Sub CloseAllForms()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            f.Dispose()
        Next
    End Sub

    ''' <summary>The test's own connection to its database, for the rows it enters and checks.</summary>
    Protected Db As DAO.Database

    Protected Function Rows(ByVal sql As String) As DAO.Recordset
        Return Db.OpenRecordset(sql)
    End Function

    ''' <summary>The first field of the query's first row as an amount, 0 for Null.</summary>
    Protected Function Sum(ByVal sql As String) As Decimal
        Dim v = Db.OpenRecordset(sql).Fields(0).Value
        Return If(IsDBNull(v), 0D, CDec(v))
    End Function

    ''' <summary>
    ''' A form shown on its own: the menus open their forms inside the main window, which the tests don't show.
    ''' </summary>
    Protected Shared Function Shown(Of T As Form)(ByVal f As T) As T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Runs the steps with the main window taken as shown, as EnableMenus needs: showing it would run the start-up,
    ''' so it is marked visible as Mono's Control keeps it.
    ''' </summary>
    Protected Shared Sub WithMainShown(ByVal steps As Action)
        Dim visible = GetType(Control).GetField("is_visible", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        visible.SetValue(Main, True)
        Try
            steps()
        Finally
            visible.SetValue(Main, False)
        End Try
    End Sub

    ''' <summary>
    ''' The file dialog titled title, when it opens, is given the file (its file name box is the combo box that takes
    ''' typing) and its button (Open, Save or Cancel).
    ''' </summary>
    Protected Shared Sub PickFile(ByVal title As String, ByVal file As String, Optional ByVal button As String = "Open")
        ModalAnswer.Answer(Function(f) f.Text = title AndAlso f.Controls.OfType(Of ComboBox).Any,
                           Sub(f)
                               f.Controls.OfType(Of ComboBox).First(Function(b) b.DropDownStyle <> ComboBoxStyle.DropDownList).Text = file
                               f.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = button).PerformClick()
                           End Sub)
    End Sub

    ''' <summary>
    ''' Attachments > Add new once for each file, made in dir: the file dialog titled title is given the file, then
    ''' the description box its OK.
    ''' </summary>
    Protected Shared Sub AddAttachments(ByVal dir As String, ByVal title As String, ByVal add As ToolStripItem, ByVal ParamArray names() As String)
        For Each name In names
            Dim file = Path.Combine(dir, name)
            IO.File.WriteAllText(file, name)
            PickFile(title, file)
            ModalAnswer.Answer(Function(f) f.Text = title AndAlso Not f.Controls.OfType(Of ComboBox).Any, Sub(f) f.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "OK").PerformClick())
            add.PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' A click on a shown grid's cell (its check box, its text), through the grid's mouse handlers at the cell's middle;
    ''' then the edit ends, as the grid ends it when the focus leaves it for the button pressed next.
    ''' </summary>
    Protected Shared Sub ClickCell(ByVal cell As DataGridViewCell)
        Dim grid = cell.DataGridView, box = grid.GetCellDisplayRectangle(cell.ColumnIndex, cell.RowIndex, False)
        Dim at As New MouseEventArgs(MouseButtons.Left, 1, box.X + box.Width \ 2, box.Y + box.Height \ 2, 0)
        For Each handler In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(DataGridView).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {at})
        Next
        grid.EndEdit()
    End Sub

    ''' <summary>The Properties screen shown as the main window opens it: the checkbook's properties in name order.</summary>
    Protected Shared Function ShownProperties(ByVal group As Guid) As frmProperties
        Dim pf = New frmProperties
        pf.GroupID = group
        pf.PropertyBindingSource.Filter = "Group_ID ='" & group.ToString & "'"
        pf.PropertyBindingSource.Sort = "Property_Name ASC"
        Return Shown(pf)
    End Function

    ''' <summary>The grid's row whose record holds value in field.</summary>
    Protected Shared Function RowOf(ByVal grid As DataGridView, ByVal field As String, ByVal value As String) As DataGridViewRow
        Return grid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.DataBoundItem(field) = value)
    End Function

    ''' <summary>
    ''' What Mono does to a grid of a form that the menus open inside the main window, once the form is loaded: it binds
    ''' the grid again (DataGridView.OnBindingContextChanged), which makes its rows anew.
    ''' </summary>
    Protected Shared Sub BoundAgainInMain(ByVal grid As DataGridView)
        GetType(DataGridView).GetMethod("OnBindingContextChanged", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {EventArgs.Empty})
    End Sub

    Protected Shared ReadOnly Property Main As frmMain
        Get
            Return BRIDEVIK.My.MyProject.Forms.frmMain
        End Get
    End Property
End Class
