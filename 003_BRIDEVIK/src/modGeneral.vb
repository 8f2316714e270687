Imports System.IO
''' <summary>
''' The program's globals (open database, posting date, current checkbook and property, user,
''' screen and folder paths) and the small general helpers the forms share.
''' </summary>
Public Module modGeneral

#Region " Types "
    Public Enum uBusType
        Commercial = 0
        Condo = 1
        MobileHome = 2
        Other = 3
        Residential = 4
        SelfStorage = 5
        Marina = 6
    End Enum

    ''' <summary>Users.Level: 3 is the custom level whose rights are set one by one.</summary>
    Public Enum gLevel
        Administrator = 0
        Custom = 3
    End Enum

    ''' <summary>My.Settings.BackgroundImage as the main window reads it (ImageList3 index).</summary>
    Public Enum BackGroundImageStyle
        BRIDEVIK10 = 0
        Condo = 1
        Fancy = 2
        Formal = 3
        None = 4
        OtherImage = 5
    End Enum

    ''' <summary>My.Settings.BackgroundImage as the options form reads it.</summary>
    Public Enum tBackgroundImage
        BRIDEVIKDefault = 0
        BRIDEVIK2007 = 1
        BRIDEVIKClassic = 2
        gray = 4
        custom = 5
    End Enum

    Public Structure IDStruct
        Public ID As Guid
        Public Name As String
    End Structure

    ''' <summary>A report parameter: its index in the report and its value.</summary>
    Public Structure Par
        Public ParamNum As Integer
        Public ParamVal As Object
    End Structure
#End Region

#Region " Globals "
    Public Property DataConnection As String = ""
    Public Property TicklerConnection As String = ""
    Public gBRIDEVIKDatabase As String = ""
    Public gPostingDate As Date = Today
    Public guGroupID As Guid
    Public guPropertyID As Guid
    Public guCommandline As String = ""
    ' Made at once: frmMain makes it on its first activation, which a window that is never
    ' activated (no window manager, Xvfb) doesn't get.
    Public guDBE As New DAO.DBEngineClass
    Public gSQL As String = ""
    Public gUser As New clsUser
    Public gSize As New clsSize
    Public guAryReport As New clsAdHocReport

    Public guBasePath As String = ""
    Public guSystemPath As String = ""
    Public guDataPath As String = ""
    Public guBackupPath As String = ""
    Public guReportsPath As String = ""
    Public guDocumentationPath As String = ""
    Public guTemplatePath As String = ""
    Public guArchivesPath As String = ""
    Public guTicklerPath As String = ""
    Public gTicklerPath As String = ""
#End Region

    ''' <summary>
    ''' Sets the folder globals: the program's folders lie under the parent of the exe's folder
    ''' (AppFolder, the exe's own folder when not given); the data, backup and tickler locations
    ''' come from the settings when they are set.
    ''' </summary>
    Public Sub InitPaths(Optional ByVal AppFolder As String = Nothing)
        guBasePath = GetParentPath(If(AppFolder, My.Application.Info.DirectoryPath))
        guSystemPath = Path.Combine(guBasePath, "System")
        guReportsPath = Path.Combine(guBasePath, "Reports")
        guTemplatePath = Path.Combine(guBasePath, "Templates")
        guDocumentationPath = Path.Combine(guBasePath, "Documents")
        guArchivesPath = Path.Combine(guBasePath, "Archives")
        guDataPath = IIf(My.Settings.DataPath > "", My.Settings.DataPath, guBasePath)
        guBackupPath = IIf(My.Settings.BackupPath > "", My.Settings.BackupPath, Path.Combine(guBasePath, "Backups"))
        guTicklerPath = IIf(My.Settings.TicklerPath > "", My.Settings.TicklerPath, Path.Combine(guSystemPath, "ticklers.mdb"))
    End Sub

    ''' <summary>The folder that holds sPath (a file or a folder), for \ and / alike.</summary>
    Public Function GetParentPath(ByVal sPath As String) As String
        Dim s As String = sPath.TrimEnd("\"c, "/"c)
        Dim i As Integer = s.LastIndexOfAny(New Char() {"\"c, "/"c})
        If i < 0 Then Return ""
        Return s.Substring(0, i)
    End Function

    ''' <summary>The file name part of a path, for \ and / alike.</summary>
    Public Function GetName(ByVal sPath As String) As String
        If sPath Is Nothing Then Return ""
        Return sPath.Substring(sPath.LastIndexOfAny(New Char() {"\"c, "/"c}) + 1)
    End Function

    Public Function Min(ByVal a As Object, ByVal b As Object) As Object
        If a < b Then Return a
        Return b
    End Function

    Public Function Max(ByVal a As Object, ByVal b As Object) As Object
        If a > b Then Return a
        Return b
    End Function

    ''' <summary>True when the field holds something: not Nothing, not Null, not blank.</summary>
    Public Function Valuecheck(ByVal Value As Object) As Boolean
        If Value Is Nothing OrElse IsDBNull(Value) Then Return False
        Return Value.ToString.Trim.Length > 0
    End Function

    ''' <summary>"record" and 1 give "record"; any other count gives "records".</summary>
    Public Function Pluralize(ByVal Word As String, ByVal Count As Integer) As String
        If Count = 1 Then Return Word
        Return Word & "s"
    End Function

#Region " Dates "
    Public Function StartOfMonth(ByVal d As Date) As Date
        Return New Date(d.Year, d.Month, 1)
    End Function

    Public Function FirstOfMonth(ByVal d As Date) As Date
        Return StartOfMonth(d)
    End Function

    Public Function EndOfMonth(ByVal d As Date) As Date
        Return StartOfMonth(d).AddMonths(1).AddDays(-1)
    End Function

    Public Function StartOfQuarter(ByVal d As Date) As Date
        Return New Date(d.Year, ((d.Month - 1) \ 3) * 3 + 1, 1)
    End Function

    ''' <summary>The English month name of month 1 to 12 (table columns use its first three letters).</summary>
    Public Function GetMonth(ByVal iMonth As Integer) As String
        Return Globalization.CultureInfo.InvariantCulture.DateTimeFormat.GetMonthName(iMonth)
    End Function

    Public Function GetMonthName(ByVal d As Date) As String
        Return GetMonth(d.Month)
    End Function
#End Region

#Region " Screen "
    ''' <summary>Shows or hides the text of a tool strip's buttons (the Show Labels option).</summary>
    Public Sub UpdateToolbar(ByVal Bar As ToolStrip, ByVal ShowLabels As Boolean)
        For Each item As ToolStripItem In Bar.Items
            If (TypeOf item Is ToolStripButton OrElse TypeOf item Is ToolStripDropDownItem) AndAlso item.Image IsNot Nothing Then
                item.DisplayStyle = IIf(ShowLabels, ToolStripItemDisplayStyle.ImageAndText, ToolStripItemDisplayStyle.Image)
            End If
        Next
    End Sub

    ''' <summary>Places the panel in the form's client area; 0.5 centres it.</summary>
    Public Sub CenterPanel(ByVal frm As Control, ByVal pnl As Control, ByVal Factor As Double)
        pnl.Left = Max(0, CInt((frm.ClientSize.Width - pnl.Width) * Factor))
        pnl.Top = Max(0, CInt((frm.ClientSize.Height - pnl.Height) * Factor))
    End Sub

    ''' <summary>Mono's DataGridViewCheckBoxCell draws a cell with no value unchecked, whatever its
    ''' column's NullValue, and a click on it checks it. This puts True, as the forms' Select All
    ''' buttons do, in the grid's empty check box cells whose column's NullValue is True, now and
    ''' each time its list changes or the grid is bound again (Mono makes the rows anew), so each
    ''' row listed is drawn checked and a click unchecks it.</summary>
    Public Sub CheckNullCells(ByVal grid As DataGridView)
        Dim fill = Sub()
                       For Each row As DataGridViewRow In grid.Rows
                           For Each c As DataGridViewCell In row.Cells
                               If TypeOf c Is DataGridViewCheckBoxCell AndAlso c.Value Is Nothing AndAlso True.Equals(c.OwningColumn.DefaultCellStyle.NullValue) Then c.Value = True
                           Next
                       Next
                   End Sub
        fill()
        AddHandler CType(grid.DataSource, BindingSource).ListChanged, Sub() fill()
        AddHandler grid.DataBindingComplete, Sub() fill()
    End Sub

    ''' <summary>Opens a document, web page or program the way the desktop does.</summary>
    Public Sub RunExecute(ByVal FileName As String, ByVal Arguments As String)
        Try
            Dim info As New ProcessStartInfo(FileName, Arguments) With {.UseShellExecute = True}
            ' Mono runs the file itself; on Linux the desktop opens documents and pages through xdg-open.
            If Environment.OSVersion.Platform = PlatformID.Unix AndAlso Not FileName.EndsWith(".exe", StringComparison.OrdinalIgnoreCase) Then info = New ProcessStartInfo("xdg-open", Chr(34) & FileName.Replace("\", "/") & Chr(34))
            Process.Start(info)
        Catch ex As Exception
            MsgBox("Unable to open " & FileName & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Public Function GetVersionString() As String
        With My.Application.Info.Version
            Return .Major & "." & .Minor & "." & .Build
        End With
    End Function

    ''' <summary>Asks for a file and a description; False when the user cancels.</summary>
    Public Function AddAttachement(ByVal Title As String, ByRef FileName As String, ByRef Description As String) As Boolean
        Using dlg As New OpenFileDialog
            dlg.Title = Title
            dlg.Filter = "All Files (*.*)|*.*"
            If dlg.ShowDialog() <> DialogResult.OK Then Return False
            FileName = dlg.FileName
        End Using
        Description = InputBox("Description of the attachment:", Title, GetName(FileName))
        Return True
    End Function
#End Region

#Region " Records "
    ''' <summary>
    ''' Fills a new row's empty text, number, Yes/No and Guid columns with "", 0, False and
    ''' Guid.Empty; with bNewID its Guid ID column gets a new value. Dates stay empty.
    ''' </summary>
    Public Sub Initializerecord(ByVal row As DataRowView, ByVal bNewID As Boolean)
        For Each col As DataColumn In row.Row.Table.Columns
            If col.AutoIncrement OrElse col.ReadOnly OrElse Not IsDBNull(row(col.ColumnName)) Then Continue For
            Select Case Type.GetTypeCode(col.DataType)
                Case TypeCode.String
                    row(col.ColumnName) = ""
                Case TypeCode.Boolean
                    row(col.ColumnName) = False
                Case TypeCode.Int16, TypeCode.Int32, TypeCode.Int64, TypeCode.Byte, TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                    row(col.ColumnName) = 0
                Case Else
                    If col.DataType Is GetType(Guid) Then
                        row(col.ColumnName) = IIf(bNewID And col.ColumnName.ToUpper = "ID", Guid.NewGuid, Guid.Empty)
                    End If
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Splits a person's name, "Dr. John Q. Public Jr." or "Public, John Q.", into its parts.
    ''' </summary>
    Public Sub ParseName(ByVal FullName As String, ByRef Title As String, ByRef FirstName As String, ByRef MiddleName As String, ByRef LastName As String, ByRef Complement As String)
        Dim sTitles() As String = {"MR", "MRS", "MS", "MISS", "DR", "REV", "PROF"}
        Dim sComps() As String = {"JR", "SR", "II", "III", "IV", "V", "MD", "PHD", "ESQ"}
        Title = "" : FirstName = "" : MiddleName = "" : LastName = "" : Complement = ""
        Dim s As String = If(FullName, "").Trim
        If s.Contains(",") Then
            ' "Last, First Middle": the part before the comma is the surname.
            LastName = s.Substring(0, s.IndexOf(",")).Trim
            s = s.Substring(s.IndexOf(",") + 1).Trim
        End If
        Dim parts As New List(Of String)(s.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries))
        If parts.Count > 1 AndAlso Array.IndexOf(sTitles, parts(0).TrimEnd("."c).ToUpper) >= 0 Then
            Title = parts(0) : parts.RemoveAt(0)
        End If
        If parts.Count > 1 AndAlso Array.IndexOf(sComps, parts(parts.Count - 1).TrimEnd("."c).ToUpper) >= 0 Then
            Complement = parts(parts.Count - 1) : parts.RemoveAt(parts.Count - 1)
        End If
        If LastName = "" And parts.Count > 1 Then
            LastName = parts(parts.Count - 1) : parts.RemoveAt(parts.Count - 1)
        End If
        If parts.Count > 0 Then FirstName = parts(0) : parts.RemoveAt(0)
        MiddleName = String.Join(" ", parts.ToArray)
        If LastName = "" Then LastName = FirstName : FirstName = ""
    End Sub

    ''' <summary>The business type of a checkbook (CheckBook.Business).</summary>
    Public Function GetBusiness(ByVal GroupID As Object) As uBusType
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim rs As DAO.Recordset = OpenQuery(db, "Select Business from CheckBook where ID = [p0]", ToGuid(GroupID).ToString)
            GetBusiness = uBusType.Other
            If rs.RecordCount > 0 AndAlso Not IsDBNull(rs.Fields("Business").Value) Then GetBusiness = CType(rs.Fields("Business").Value, uBusType)
            rs.Close()
        Finally
            db.Close()
        End Try
    End Function

    ''' <summary>Adds a vendor's year-to-date row for a checkbook, unless it has one.</summary>
    Public Sub AddVendorYTD(ByVal GroupID As Object, ByVal VendorID As Object, ByVal DatabasePath As String)
        Dim db As DAO.Database = OpenBRIDEVIKDatabase(DatabasePath)
        Try
            Dim rs As DAO.Recordset = OpenQuery(db, "Select * from VendorYTD where Group_Id = [p0] and Vendor_Id = [p1]", ToGuid(GroupID).ToString, ToGuid(VendorID).ToString)
            If rs.RecordCount = 0 Then
                rs.AddNew()
                rs.Fields("Group_Id").Value = ToGuid(GroupID).ToString
                rs.Fields("Vendor_Id").Value = ToGuid(VendorID).ToString
                rs.Fields("Calendar_YTD_Pmts").Value = 0
                rs.Fields("Fiscal_YTD_Pmts").Value = 0
                rs.Fields("Previous_FiscalYTD").Value = 0
                rs.Fields("Previous_CalendarYTD").Value = 0
                rs.Fields("Calendar_Year").Value = gPostingDate.Year
                rs.Fields("Date_Update").Value = Today
                rs.Fields("Updated_by").Value = gUser.Name
                rs.Update()
            End If
            rs.Close()
        Finally
            db.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Deletes a checkbook, property, unit or tenant (the first non-empty ID) with every row of
    ''' every table that belongs to it. True when done.
    ''' </summary>
    Public Function DeleteEverything(ByVal GroupID As Guid, ByVal PropertyID As Guid, ByVal UnitID As Guid, ByVal TenantID As Guid, ByVal What As String) As Boolean
        Dim sKey As String, sOwner As String, id As Guid
        If GroupID <> Guid.Empty Then
            sKey = "GROUP_ID" : sOwner = "CheckBook" : id = GroupID
        ElseIf PropertyID <> Guid.Empty Then
            sKey = "PROPERTY_ID" : sOwner = "Property" : id = PropertyID
        ElseIf UnitID <> Guid.Empty Then
            sKey = "UNIT_ID" : sOwner = "Unit" : id = UnitID
        ElseIf TenantID <> Guid.Empty Then
            sKey = "TENANT_ID" : sOwner = "Tenant" : id = TenantID
        Else
            Return False
        End If
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim tables As New List(Of String)
            For Each td As DAO.TableDef In db.TableDefs
                For Each fld As DAO.Field In td.Fields
                    If fld.Name.ToUpper = sKey Then tables.Add(td.Name)
                Next
            Next
            For Each sTable As String In tables
                DeleteRows(db, "Select * from " & sTable & " where " & sKey & " = [p0]", id.ToString)
            Next
            DeleteRows(db, "Select * from " & sOwner & " where ID = [p0]", id.ToString)
            Return True
        Catch ex As Exception
            HandleError(ex)
            Return False
        Finally
            db.Close()
        End Try
    End Function

    ''' <summary>Appends a field to a table definition.</summary>
    Public Sub AddDAOField(ByVal td As DAO.TableDef, ByVal Name As String, ByVal FieldType As DAO.DataTypeEnum, ByVal Size As Integer)
        td.Fields.Append(td.CreateField(Name, FieldType, Size))
    End Sub
#End Region

#Region " Database "
    ''' <summary>Opens the current database, or the one at sPath, through DAO.</summary>
    Friend Function OpenBRIDEVIKDatabase(Optional ByVal sPath As String = "") As DAO.Database
        Dim dbe As New DAO.DBEngine
        dbe.SystemDB = "System.mdw"
        Return dbe.OpenDatabase(IIf(sPath > "", sPath, gBRIDEVIKDatabase))
    End Function

    ''' <summary>Opens SQL whose values are the parameters [p0], [p1], ... in that order.</summary>
    Friend Function OpenQuery(ByVal db As DAO.Database, ByVal SQL As String, ByVal ParamArray Values() As Object) As DAO.Recordset
        Dim qd As DAO.QueryDef = db.CreateQueryDef("", SQL)
        For i As Integer = 0 To Values.Length - 1
            qd.Parameters("p" & i).Value = Values(i)
        Next
        Return qd.OpenRecordset()
    End Function

    Friend Sub DeleteRows(ByVal db As DAO.Database, ByVal SQL As String, ByVal ParamArray Values() As Object)
        Dim rs As DAO.Recordset = OpenQuery(db, SQL, Values)
        Do While Not rs.EOF
            rs.Delete()
            rs.MoveNext()
        Loop
        rs.Close()
    End Sub

    ''' <summary>A Guid from a Guid, its text, or DAO's "{guid {...}}" text; Guid.Empty for nothing.</summary>
    Friend Function ToGuid(ByVal Value As Object) As Guid
        If Value Is Nothing OrElse IsDBNull(Value) Then Return Guid.Empty
        If TypeOf Value Is Guid Then Return CType(Value, Guid)
        Dim s As String = Value.ToString.Trim
        If s = "" Then Return Guid.Empty
        If s.StartsWith("{guid ", StringComparison.OrdinalIgnoreCase) Then s = s.Substring(7, 36)
        Return New Guid(s)
    End Function

    ''' <summary>Mono binds a BindingSource to a relation of its parent BindingSource only if the
    ''' parent has rows at that moment; otherwise it drops the relation and lists the parent's own
    ''' rows. This binds it to the relation again once the parent has rows, and at once if the
    ''' relation was dropped (controls bound to it meanwhile show "System.Data.DataRowView"). Nor
    ''' does Mono's child follow the parent's current row: it is bound again whenever that row changes.
    ''' Left with no rows, Mono's child raises no CurrentChanged and its controls keep the last row's
    ''' values; as on .NET, the controls are emptied and CurrentChanged is raised.</summary>
    Friend Sub BindRelation(ByVal child As BindingSource, ByVal relation As String)
        Dim parent As BindingSource = CType(child.DataSource, BindingSource)
        Dim bound As Object = Nothing
        Dim bind As System.ComponentModel.ListChangedEventHandler = Sub(s, e)
                                                  If parent.Current IsNot Nothing AndAlso (Not TypeOf child.List Is DataView OrElse parent.Current.Row IsNot bound) Then
                                                      bound = parent.Current.Row
                                                      ' Setting the same DataMember again does nothing, and
                                                      ' going through "" shows the child's handlers the
                                                      ' parent's rows; the relation is found in any case, but
                                                      ' left in upper case an emptied parent throws on it. The
                                                      ' child's filter names its own columns, so it waits.
                                                      Dim keep As String = child.Filter
                                                      child.Filter = Nothing
                                                      If child.DataMember = relation Then child.DataMember = relation.ToUpperInvariant
                                                      child.DataMember = relation
                                                      child.Filter = keep
                                                      If child.Count = 0 Then
                                                          For Each b As Binding In child.CurrencyManager.Bindings
                                                              Try
                                                                  b.Control.GetType.GetProperty(b.PropertyName).SetValue(b.Control, Nothing)
                                                              Catch ex As Exception
                                                              End Try
                                                          Next
                                                          GetType(BindingSource).GetMethod("OnCurrentChanged", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(child, {EventArgs.Empty})
                                                      End If
                                                  End If
                                              End Sub
        AddHandler parent.ListChanged, bind
        AddHandler parent.CurrentChanged, Sub(s, e) bind(s, Nothing)
        If child.DataMember = "" Then child.DataMember = relation
        bind(parent, Nothing)
    End Sub

    ''' <summary>Mono's EndEdit doesn't pull the bound controls into the row as .NET's does: this
    ''' writes every binding of the source; a value that doesn't parse, and empty text when skipEmpty,
    ''' leave the row's value as it was.</summary>
    Friend Sub WriteBindings(ByVal source As BindingSource, Optional ByVal skipEmpty As Boolean = False)
        For Each b As Binding In source.CurrencyManager.Bindings
            Try
                If Not (skipEmpty AndAlso CallByName(b.Control, b.PropertyName, CallType.Get).Equals("")) Then b.WriteValue()
            Catch ex As Exception
            End Try
        Next
    End Sub

    ''' <summary>Mono's ContainerControl.Validate does nothing, so what was typed into the control
    ''' that has the focus never reaches its row. As .NET's Validate does, this writes the bindings
    ''' of that control and of the controls holding it; empty text that the column can't take
    ''' writes no value.</summary>
    Friend Function ValidateActive(ByVal Container As ContainerControl) As Boolean
        Dim c As Control = Container.ActiveControl
        Do While TypeOf c Is ContainerControl AndAlso CType(c, ContainerControl).ActiveControl IsNot Nothing
            c = CType(c, ContainerControl).ActiveControl
        Loop
        Do While c IsNot Nothing AndAlso c IsNot Container
            For Each b As Binding In c.DataBindings
                Try
                    b.WriteValue()
                Catch ex As Exception
                    Try
                        If c.Text = "" Then b.BindingManagerBase.Current(b.BindingMemberInfo.BindingField) = DBNull.Value
                    Catch ex2 As Exception
                    End Try
                End Try
            Next
            c = c.Parent
        Loop
        Return True
    End Function

    ''' <summary>Mono's bindings read back neither the NullValue text that a currency box shows for
    ''' an empty amount (the "$0.00" of format C2) nor currency text such as "$20.00", as .NET's do:
    ''' the box fails its validation and keeps the focus. This has the currency bindings of the
    ''' controls in parent read the NullValue text as Null and currency text as its amount.</summary>
    Friend Sub ReadCurrencyText(ByVal parent As Control)
        For Each b As Binding In BindingsIn(parent)
            If b.FormatString.StartsWith("C") Then AddHandler b.Parse, AddressOf CurrencyTextToAmount
        Next
    End Sub

    ''' <summary>The bindings of the controls in parent, at any depth.</summary>
    Friend Iterator Function BindingsIn(ByVal parent As Control) As IEnumerable(Of Binding)
        For Each c As Control In parent.Controls
            For Each b As Binding In c.DataBindings
                Yield b
            Next
            For Each b As Binding In BindingsIn(c)
                Yield b
            Next
        Next
    End Function

    Private Sub CurrencyTextToAmount(ByVal sender As Object, ByVal e As ConvertEventArgs)
        Dim amount As Decimal
        If Not TypeOf e.Value Is String OrElse e.DesiredType Is GetType(String) Then Return
        If e.Value.Equals(sender.NullValue) Then
            e.Value = DBNull.Value
        ElseIf Decimal.TryParse(e.Value, Globalization.NumberStyles.Currency, Nothing, amount) Then
            e.Value = amount
        End If
    End Sub
#End Region

End Module
