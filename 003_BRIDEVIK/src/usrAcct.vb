''' <summary>
''' Account picker control. It builds a SQL query over the GLAccts table from the chosen account
''' type, the group and property ids, and the account-range bounds in the current CheckBook row of
''' frmMain. It then loads the matching accounts into ComboBox1 as indented "ACCOUNT - Description"
''' entries. Setting Type, GroupID or PropertyID to a new value calls Init, which rebuilds the query
''' and calls FillCombo. FillCombo fills ary in step with the combo items, and the Account setter
''' and TextChanged handler search that array. Enable switches between the combo and a TextBox that
''' shows the last selected text.
''' </summary>
Public Class usrAcct
    Public Structure itemstruct
        Dim account As String
        Dim descript As String
        Dim Level As Integer
    End Structure
#Region "Declarations"
    Public Enum uType
        DefaultCash
        Income
        Expense
        Operating
        CapitalEquity
        LiabilityCapital
        Assets
        Liability
        CheckItem
        All
        AllButTotals
    End Enum
    ''' <summary>
    ''' While True, the TextChanged handler returns at once; only the Account setter raises it, so
    ''' that writing the combo text does not recompute Tag.
    ''' </summary>
    Dim bChanging As Boolean
    ''' <summary>
    ''' Defaults to AllButTotals, so assigning AllButTotals as the first Type value does not trigger
    ''' Init.
    ''' </summary>
    Private aType As uType = uType.AllButTotals
    Dim bEnable As Boolean
    ''' <summary>
    ''' Length of the first loaded account code; AccountName and Description skip this many
    ''' characters plus the " - " separator.
    ''' </summary>
    Dim iAccountLen As Integer
    Public Shadows Event ValueChanged(ByVal Acct As String, ByVal Desc As String)
#End Region
#Region "Public Event above"
#Region "Declarations"
    Dim FilterStr As String = ""
    ''' <summary>
    ''' Holds one entry per combo item, at the same index; FillCombo replaces it on every load.
    ''' </summary>
    Dim ary(100) As itemstruct
    Private Property_ID As Guid
    Private Group_ID As Guid
#End Region
#Region "Methods"
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        Try
            InitializeComponent()
            ' Add any initialization after the InitializeComponent() call.

        Catch ex As Exception

        End Try
    End Sub
#Region "Declarations"

#End Region
#End Region
#End Region
#Region "Methods"
    ''' <summary>
    ''' Runs the query that Init last stored in FilterStr, so call Init first; with an empty
    ''' FilterStr, OpenRecordset fails and the catch leaves the list empty.
    ''' </summary>
    Public Sub FillCombo()

        Dim db As DAO.Database
        Dim DBENGINEX As New DAO.DBEngineClass
        ' DAO reads its workgroup information from this file, resolved against the working
        ' directory.
        DBENGINEX.SystemDB = "System.mdw"
        Dim rs As DAO.Recordset
        Dim s As String
        Dim i As Integer
        Try
            db = DBENGINEX.OpenDatabase(modGeneral.gBRIDEVIKDatabase)
            ' The list is cleared only after the database opens, so a failed open leaves the
            ' previous items and ary in place.
            Me.ComboBox1.Items.Clear()
            ReDim ary(-1)
            i = 0
            rs = db.OpenRecordset(FilterStr)
            If Not rs.EOF Then rs.MoveFirst()
            ' The offset used by AccountName and Description comes from this first row alone, so
            ' those properties assume every account code has this length.
            If Not rs.EOF Then iAccountLen = rs.Fields("ACCOUNT").Value.ToString.Length
            If rs.RecordCount > 0 Then
                Do Until rs.EOF
                    If rs.Fields("ACCOUNT").Value.ToString = "848" Then
                    End If
                    ' Indents by ten spaces per level above 1: level 3 gives 20 spaces, while
                    ' level 0 or 1 gives none because of the floor at 0.
                    s = Space((Max(rs.Fields("LEVEL").Value - 1, 0)) * 10)
                    ComboBox1.Items.Add(s & rs.Fields("ACCOUNT").Value.ToString.Trim.ToUpper & " - " & rs.Fields("Description").Value.ToString)
                    If UBound(ary) < i Then ReDim Preserve ary(i)
                    ary(i).Level = rs.Fields("level").Value
                    ary(i).account = rs.Fields("ACCOUNT").Value.ToString.Trim.ToUpper
                    ary(i).descript = rs.Fields("Description").Value.ToString
                    i = i + 1
                    rs.MoveNext()
                Loop
            End If
            If ComboBox1.Items.Count > 0 Then
                ' Selecting the first item raises SelectedIndexChanged, so each successful load
                ' also fires ValueChanged.
                ComboBox1.SelectedIndex = 0
            End If
            rs.Close()
            db.Close()
        Catch ex As Exception

        End Try
        rs = Nothing
        db = Nothing
        DBENGINEX = Nothing
    End Sub
#Region "Declarations"

#End Region
#End Region
#Region "Properties"

    Public ReadOnly Property AccountName() As String
        Get
            ' For "1000 - Cash" with iAccountLen 4, Mid starts at position 7 and returns " Cash",
            ' which the outer Trim reduces to "Cash".
            AccountName = Trim(Mid(Trim(ComboBox1.Text), iAccountLen + 3))
        End Get
    End Property
#Region "Declarations"

    ''' <summary>
    ''' Changing the type rebuilds the query and reloads the list; assigning the current value does
    ''' nothing.
    ''' </summary>
    Public WriteOnly Property Type() As usrAcct.uType
        Set(ByVal Value As usrAcct.uType)
            If Not aType = Value Then
                aType = Value
                Init()
            End If
        End Set
    End Property

    Public Property Account() As String
        Get
            Dim ic As Integer
            Try
                ' The code is whatever precedes the first hyphen in the trimmed text, leading
                ' indent removed; with no hyphen, Mid gets length -1, throws, and the catch
                ' returns "".
                ic = InStr(ComboBox1.Text.Trim, "-")
                Account = Mid(ComboBox1.Text.Trim, 1, ic - 1).Trim

            Catch ex As Exception
                Account = ""
            End Try
        End Get
        Set(ByVal Value As String)
            Try
                Dim AcctStr As String
                Dim s As String
                Dim i As itemstruct
                If Value = Nothing Then
                    Exit Property
                End If
                If ComboBox1.Items.Count = 0 Then
                    Exit Property
                End If
                AcctStr = Value.Trim.ToUpper
                bChanging = True
                ComboBox1.Text = ""
                s = ""
                ' ary follows the query's ascending order, so this picks the first account at or
                ' above the value. With codes "1000", "1100" and "1200", setting "1050" selects
                ' "1100"; a value above every code leaves the text empty.
                For Each i In ary

                    ' The comparison is textual, so "900" ranks above "1000".
                    If i.account.ToString.ToUpper.Trim >= AcctStr.ToString.ToUpper.Trim Then
                        s = ""
                        s = Space((Max(i.Level - 1, 0) * 10))
                        ComboBox1.Text = s & i.account.ToString.ToUpper.TrimEnd & " - " & i.descript
                        Exit For
                    End If
                Next
            Catch ex As Exception
            End Try
            bChanging = False
        End Set
    End Property

    Public ReadOnly Property Description() As String
        Get
            ' Same slice as AccountName without the final Trim, so "1000 - Cash" yields " Cash"
            ' with its leading space.
            Description = Mid(Trim(ComboBox1.Text), iAccountLen + 3)
        End Get
    End Property
#End Region
#End Region
#Region "Events"
    ''' <summary>
    ''' Builds the full SELECT into FilterStr and loads it. Each Case limits rows to the current
    ''' group and property ids; most also apply an inclusive textual range on Account, taking its
    ''' bounds from the current CheckBook row.
    ''' </summary>
    Public Sub Init()
        Dim sMaxAcct As String
        Dim sMinAcct As String
        Try
            FilterStr = ""
            Select Case aType
                Case uType.Income
                    sMaxAcct = BRIDEVIK.frmMain.CheckBookBindingSource.Current("Income_High")
                    sMinAcct = BRIDEVIK.frmMain.CheckBookBindingSource.Current("Income_Low")
                    FilterStr = "Group_ID = '" & Group_ID.ToString & "' and Property_ID = '" & Me.PropertyID.ToString & "' and ( account >= '" & SqlText(sMinAcct) & "' and account <= '" & SqlText(sMaxAcct) & "')"
                Case uType.Expense
                    sMaxAcct = BRIDEVIK.frmMain.CheckBookBindingSource.Current("Expense_High")
                    sMinAcct = BRIDEVIK.frmMain.CheckBookBindingSource.Current("Expense_Low")
                    FilterStr = "Group_ID = '" & Group_ID.ToString & "' and Property_ID = '" & Me.PropertyID.ToString & "' and ( Account >= '" & SqlText(sMinAcct) & "' and Account <= '" & SqlText(sMaxAcct) & "')"
                Case uType.Operating
                    sMinAcct = BRIDEVIK.frmMain.CheckBookBindingSource.Current("Income_Low")
                    sMaxAcct = BRIDEVIK.frmMain.CheckBookBindingSource.Current("Expense_High")
                    ' Operating applies only the Income_Low lower bound, so every account from
                    ' there upward is included.
                    FilterStr = "(Group_ID = '" & Group_ID.ToString & "' and Property_ID = '" & Me.PropertyID.ToString & "' and Account >= '" & SqlText(sMinAcct) & "')"
                Case uType.DefaultCash
                    ' DefaultCash adds no range and keeps only rows whose DefaultCash flag is
                    ' true.
                    FilterStr = "Group_ID = '" & Group_ID.ToString & "' and Property_ID = '" & Me.PropertyID.ToString & "' and DefaultCash "
                Case uType.CapitalEquity
                    sMaxAcct = BRIDEVIK.frmMain.CheckBookBindingSource.Current("equity_High")
                    sMinAcct = BRIDEVIK.frmMain.CheckBookBindingSource.Current("equity_Low")
                    FilterStr = "Group_ID = '" & Group_ID.ToString & "' and Property_ID = '" & Me.PropertyID.ToString & "' and ( Account >= '" & SqlText(sMinAcct) & "' and Account <= '" & SqlText(sMaxAcct) & "')"
                Case uType.LiabilityCapital
                    sMaxAcct = BRIDEVIK.frmMain.CheckBookBindingSource.Current("Equity_High")
                    sMinAcct = BRIDEVIK.frmMain.CheckBookBindingSource.Current("Liab_low")
                    FilterStr = "Group_ID = '" & Group_ID.ToString & "' and Property_ID = '" & Me.PropertyID.ToString & "' and ( Account >= '" & SqlText(sMinAcct) & "' and Account <= '" & SqlText(sMaxAcct) & "')"
                Case uType.Assets
                    sMaxAcct = BRIDEVIK.frmMain.CheckBookBindingSource.Current("Assets_High")
                    sMinAcct = BRIDEVIK.frmMain.CheckBookBindingSource.Current("Assets_low")
                    FilterStr = "Group_ID = '" & Group_ID.ToString & "' and Property_ID = '" & Me.PropertyID.ToString & "' and ( Account >= '" & SqlText(sMinAcct) & "' and Account <= '" & SqlText(sMaxAcct) & "')"
                Case uType.Liability
                    sMaxAcct = BRIDEVIK.frmMain.CheckBookBindingSource.Current("Liab_High")
                    sMinAcct = BRIDEVIK.frmMain.CheckBookBindingSource.Current("Liab_low")
                    FilterStr = "Group_ID = '" & Group_ID.ToString & "' and Property_ID = '" & Me.PropertyID.ToString & "' and ( Account >= '" & SqlText(sMinAcct) & "' and Account <= '" & SqlText(sMaxAcct) & "')"
                Case uType.CheckItem
                    sMaxAcct = BRIDEVIK.frmMain.CheckBookBindingSource.Current("Expense_High")
                    sMinAcct = BRIDEVIK.frmMain.CheckBookBindingSource.Current("Assets_High")
                    FilterStr = "Group_ID = '" & Group_ID.ToString & "' and Property_ID = '" & Me.PropertyID.ToString & "' and ( Account >= '" & SqlText(sMinAcct) & "' and Account <= '" & SqlText(sMaxAcct) & "')"
                Case Else
                    ' All and AllButTotals both arrive here and apply no account range.
                    FilterStr = "Group_ID = '" & Group_ID.ToString & "' and Property_ID = '" & Me.PropertyID.ToString & "'"
            End Select

            If FilterStr = "" Then
                FilterStr = "Group_ID = '" & Group_ID.ToString & "' and Property_ID = '" & Me.PropertyID.ToString & "' and ( account >= '" & SqlText(sMinAcct) & "' and account <= '" & SqlText(sMaxAcct) & "')"
            End If
            If aType = uType.CheckItem Then
                FilterStr = FilterStr & " and not( account >= '" & SqlText(BRIDEVIK.frmMain.CheckBookBindingSource.Current("income_Low")) & "' and account <= '" & SqlText(BRIDEVIK.frmMain.CheckBookBindingSource.Current("income_High")) & "')"
            End If
            If Not aType = uType.All Then
                ' Every type except All drops header, total, subtotal, net, operating and
                ' potential rows.
                FilterStr = FilterStr & " and header =false and total =false and subtotal =false and net = false and operating = false and potential =false"
            End If
            ' Ascending order by ACCOUNT is needed by the Account setter's first-match search.
            FilterStr = "Select * from GLAccts where " & FilterStr & " Order by ACCOUNT ASC"
            FillCombo()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Turns any value into query text: the &amp; "" concatenation turns Nothing or DBNull into an
    ''' empty string, and each single quote is doubled, so A'B becomes A''B.
    ''' </summary>
    Private Function SqlText(ByVal Value As Object) As String
        Dim s As String = CStr(Value & "")
        Return s.Replace("'", "''")
    End Function

    Private Sub ComboBox1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.Resize

    End Sub
#Region "Declarations"


#End Region

#End Region
    Private Sub ComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged
        Dim i As itemstruct
        If bChanging Then Exit Sub
        Try
            ' Tag is cleared first, so it stays empty unless an entry matches.
            Me.ComboBox1.Tag = ""
            If ComboBox1.Text = "" Then

                Exit Sub
            End If
            For Each i In ary

                ' An entry matches when its code begins the trimmed text and its description
                ' appears in the text; Tag then takes the first matching code.
                If i.account = Mid(Trim(ComboBox1.Text), 1, Len(i.account)) Then

                    If InStr(ComboBox1.Text, i.descript) > 0 Then

                        ComboBox1.Tag = i.account.ToString
                        Exit For
                    End If
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A new value reruns Init, so setting Type, GroupID and PropertyID one after another can run
    ''' up to three queries, the last using all three.
    ''' </summary>
    Public Property PropertyID() As Guid
        Get
            Return Property_ID
        End Get
        Set(ByVal Value As Guid)

            If Not Property_ID = Value Then
                Property_ID = Value
                Init()
            End If
        End Set
    End Property


    Public Property GroupID() As Guid
        Get
            Return Group_ID
        End Get
        Set(ByVal Value As Guid)
            If Not Group_ID = Value Then
                Group_ID = Value
                Init()
            End If
        End Set
    End Property

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The > "" test is true only for non-empty text.
        If Me.ComboBox1.Text > "" Then
            Me.TextBox1.Text = Me.ComboBox1.Text
            ' Acct is the text before " -", keeping any indent spaces; the second argument is the
            ' Tag set by the TextChanged handler, which holds a matched account code or "".
            RaiseEvent ValueChanged(Strings.Left(Me.ComboBox1.Text, InStr(Me.ComboBox1.Text, " -") - 1), Me.ComboBox1.Tag)
        End If
    End Sub

    Private Sub usrAcct_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged

    End Sub

    Private Sub usrAcct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Public Property Enable() As Boolean
        Get
            Return bEnable
        End Get
        Set(ByVal Value As Boolean)
            bEnable = Value
            ' Only one of the two controls is visible at a time, and that one fills the control:
            ' the combo when enabled, otherwise the TextBox showing the text copied in by
            ' SelectedIndexChanged.
            Me.TextBox1.Visible = Not bEnable
            Me.ComboBox1.Visible = bEnable
            If bEnable Then
                Me.TextBox1.Dock = DockStyle.None
                Me.ComboBox1.Dock = DockStyle.Fill
            Else
                Me.TextBox1.Dock = DockStyle.Fill
                Me.ComboBox1.Dock = DockStyle.None
            End If
        End Set
    End Property

End Class
