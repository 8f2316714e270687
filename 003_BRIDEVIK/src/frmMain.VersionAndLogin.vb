' Manages the main form's license and session state and opens its child windows. CheckVersionLimit
' and SetupVersion read the edition in gSerialrecord, one to enforce record limits and one to set
' the lblNAG banner. ShowLogin decides whether a password prompt is needed from the first
' dbDefault row, and EnableTicklers gates the tickler editing controls on gUser's rights. The
' Display methods open most windows as MDI children of this form, with some copying state such as
' filters or IDs into them before showing. GetScreenResolution fills gSize with screen size, scale
' factors and font-size flags from Win32 calls.
Imports System.Data.OleDb
Imports System.Drawing.Printing

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared


Imports System.IO
Imports BRIDEVIK.DataSetPropertyTableAdapters
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Declarations"


#End Region

#Region "Version Info"
    ''' <summary>
    ''' Handler that re-applies the tickler filter whenever the tickler date changes.
    ''' </summary>
    Public Sub ticklerDateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FilterTickler()
    End Sub
    ''' <summary>
    ''' Returns False when the database holds more records than the current edition allows, for
    ''' example BASIC with 13 properties or 41 units. PREMIER, UNLIMITED and any edition not listed
    ''' have no limit, so they return True.
    ''' </summary>
    Public Function CheckVersionLimit(ByVal NewDB As String) As Boolean
        Dim bReturn As Boolean = False


        Dim NewFilter As String
        Dim PropertyCount As Integer
        Dim UnitCount As Integer
        NewFilter = UnitBindingSource.Filter
        ' The unit filter is cleared so Count covers every unit, not just the filtered view, and
        ' is restored afterwards so the user's view is unchanged.
        UnitBindingSource.RemoveFilter()

        PropertyCount = PropertyBindingSource.Count
        UnitCount = UnitBindingSource.Count
        UnitBindingSource.Filter = NewFilter

        Select Case gSerialrecord.Edition
            Case Edition.BASIC
                If PropertyCount > 12 Or UnitCount > 40 Then Return False
            Case Edition.PLUS
                If PropertyCount > 60 Or UnitCount > 150 Then Return False
            Case Edition.PREMIER

            Case Edition.UNLIMITED

        End Select
        bReturn = True
        Return bReturn
    End Function
    Public Sub SetupVersion()

        ' Only BETA, DEMONSTRATION and INVALID show the banner; every other edition hides it.
        If gSerialrecord.Edition = Edition.BETA Then
            lblNAG.BackColor = Color.Gold
            lblNAG.Text = "Beta Edition: For Testing Only - Use At Your Own Risk"
            lblNAG.Visible = True
        ElseIf gSerialrecord.Edition = Edition.DEMONSTRATION Then
            ' The trial lasts 60 days from StartDate. The +1 counts today, so a start date 50 days
            ' ago gives 11 days remaining.
            Dim expiredate As Date = DateAdd(DateInterval.Day, 60, CDate(gSerialrecord.StartDate))
            Dim days As Integer = DateDiff(DateInterval.Day, Now, expiredate) + 1

            lblNAG.BackColor = Color.Gold
            If days > 5 Then
                lblNAG.Text = "Trial Edition: " & days & Pluralize(" Day", days) & " Remaining."
            ElseIf days < 5 Then
                lblNAG.BackColor = Color.Red
                lblNAG.Text = "Trial Edition: Only " & days & Pluralize(" Day", days) & " Remaining!"
            Else
                lblNAG.BackColor = Color.Red
                lblNAG.Text = "Invalid Edition: Your Trial Period has expired or your license file is corrupt"
            End If
            lblNAG.Visible = True
        ElseIf gSerialrecord.Edition = Edition.INVALID Then
            lblNAG.BackColor = Color.Red
            lblNAG.Text = "Invalid Edition: Your Trial Period has expired or your license file is corrupt"
            lblNAG.Visible = True
        Else
            lblNAG.Visible = False
        End If

    End Sub

#End Region
    Public Function ShowLogin(ByVal Nchk As String, ByVal NProp As String) As Boolean
        Dim dbPath As String = ""
        Dim sDest As String = ""
        Dim PasswordProtected As Boolean = False
        Try
            ' MoveFirst is guarded because the dbDefault source may be empty or unbound; a failure
            ' simply leaves Current as it is.
            dbDefaultBindingSource.MoveFirst()
        Catch ex As Exception
        End Try

        ' Passwords are off when no check or property name is passed and there is no current
        ' dbDefault row; otherwise the first row's PasswordsEnabled flag decides.
        If Nchk = "" And NProp = "" And IsDBNull(dbDefaultBindingSource.Current) Then

            PasswordProtected = False
        Else
            If dbDefaultBindingSource.Current IsNot Nothing Then PasswordProtected = dbDefaultBindingSource.Current("PasswordsEnabled")
        End If

        ' Without password protection the first user in UsersBindingSource is logged in
        ' automatically and the login label is set without any prompt.
        If PasswordProtected = False Then
            UsersBindingSource.MoveFirst()
            Dim row As DataRowView = UsersBindingSource.Current
            SetGUser(row)
            lblLogin.Text = "Logged in: " & gUser.Name & ", " & GetLevel()
            Return True
        End If
        Dim dlg As New frmLogin
        ' With password protection the result depends only on frmLogin closing with OK.
        If dlg.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            Return True
        Else
            Return False
        End If
    End Function

    Public Sub EnableTicklers()
        Dim bigVal As Boolean = True
        Dim enableit As Boolean = False
        If gUser.Name <> "" Then
        End If
        If TicklerBindingSource1 IsNot Nothing Then
            If IsDBNull(TicklerBindingSource1.Current) = False Then

                ' Editing is enabled only when the current user has tickler access and at least
                ' one tickler exists; every control below follows this single flag.
                enableit = bigVal And gUser.Access_Ticklers And TicklerBindingSource1.Count > 0

            End If
        End If

        BindingNavigatorDeleteItem.Enabled = enableit
        TitleTextBox.Enabled = enableit
        DetailsTextBox.Enabled = enableit
        ActivityTextBox.Enabled = enableit
        CompletedCheckBox.Enabled = enableit
        Assigned_toTextBox.Enabled = enableit
        TimeDateTimePicker.Enabled = enableit
        Date_EventDateTimePicker.Enabled = enableit
    End Sub

    ''' <summary>
    ''' Disposes the data adapters first and then their binding sources, then calls EnableInterface
    ''' so the form reflects that no data is loaded.
    ''' </summary>
    Public Sub DisposeAll()

        PropertyTableAdapter.Dispose()
        dbDefaultTableAdapter.Dispose()
        CheckBookTableAdapter.Dispose()
        TenantTableAdapter.Dispose()
        UnitTableAdapter.Dispose()
        dbDefaultBindingSource.Dispose()
        CheckBookBindingSource.Dispose()
        PropertyBindingSource.Dispose()
        UnitBindingSource.Dispose()
        TenantBindingSource.Dispose()
        EnableInterface()


    End Sub

    Public Sub DisplayCheckPrinting(Optional ByVal ID As String = "")


        ' A non-empty ID must be a valid GUID string; New Guid throws a FormatException otherwise.
        If Not ID = "" Then

            ' Uses the default form instance, so repeated calls reuse the same check-printing
            ' window.
            frmPrintChecks.SetID = New Guid(ID)
        End If


        frmPrintChecks.StartPosition = FormStartPosition.CenterScreen

        frmPrintChecks.MdiParent = Me
        frmPrintChecks.Show()


    End Sub

    Public Sub DisplayErrorLog()
        Cursor = Cursors.Default

        With frmErrors
            .MdiParent = Me
            .StartPosition = FormStartPosition.CenterParent
            .Show()
        End With


    End Sub

    Public Sub DisplayMailMerge()


        Dim MailMerge As New frmMailMerge
        MailMerge.StartPosition = FormStartPosition.CenterScreen
        MailMerge.MdiParent = Me
        MailMerge.Show()

    End Sub

    ''' <summary>
    ''' Modal opens Annual Close as a blocking dialog; otherwise it opens as a non-blocking MDI
    ''' child.
    ''' </summary>
    Public Sub DisplayAnnualClose(Optional ByVal Modal As Boolean = False)
        If Modal Then
            frmAnnualClose.StartPosition = FormStartPosition.CenterScreen
            frmAnnualClose.ShowDialog()
            ' Mono leaves the main window disabled when a dialog disposes itself (Close), and the
            ' menus set while it was up leave the toolbar's checkbook and property lists disabled.
            Enabled = True
            EnableMenus()
        Else
            frmAnnualClose.MdiParent = Me
            frmAnnualClose.StartPosition = FormStartPosition.CenterScreen
            frmAnnualClose.Show()
        End If

    End Sub

    Public Sub DisplayRetrieve(ByVal Selection As String)
        With frmRetrieve

            .MdiParent = Me
            .StartPosition = FormStartPosition.CenterScreen
            ' Any selection containing "Transactions" picks the second combo entry; other
            ' selections leave the combo at its current index.
            If Selection.Contains("Transactions") Then .ComboBox1.SelectedIndex = 1
            .Show()

        End With
    End Sub

    Public Sub DisplayArchives(ByVal Selection As String)


        With frmArchive
            .MdiParent = Me
            .StartPosition = FormStartPosition.CenterScreen
            If Selection.Contains("Transactions") Then .ComboBox1.SelectedIndex = 1
            .Show()

        End With


    End Sub
    Public Sub DisplayTicklers(Optional ByVal TickID As Integer = 0)
        ' Each call creates a new tickler window, copying the main form's tickler filter so it
        ' lists the same subset. Only a positive TickID selects a tickler.
        Dim Tick As New frmTicklers
        Tick.MdiParent = Me
        Tick.TicklerBindingSource.Filter = TicklerBindingSource1.Filter
        If TickID > 0 Then Tick.SetID = TickID
        Tick.StartPosition = FormStartPosition.CenterScreen
        Tick.Show()
    End Sub
    Public Sub Opendatabase()
        ' The starting folder is the saved DataPath setting when it is non-empty, otherwise
        ' guDataPath.
        Dim initialdir As String = guDataPath

        If Not My.Settings.DataPath Is Nothing Then
            If Not IsDBNull(My.Settings.DataPath) Then
                If My.Settings.DataPath > "" Then initialdir = My.Settings.DataPath
            End If
        End If
        With OpenFileDialog1
            .CheckFileExists = True
            .SupportMultiDottedExtensions = False
            .Multiselect = False
            .Title = "Open Database"
            .AddExtension = True
            .InitialDirectory = initialdir
            .Filter = "BRIDEVIK Databases (*.mdb)|*.mdb"
            .FileName = ""
            .ShowDialog()
            ' An empty FileName after the dialog means the user cancelled.
            If .FileName = "" Then Exit Sub


            If Not ValidateDatabase(.FileName) Then Exit Sub

        End With
    End Sub
    Public Sub GetScreenResolution()

        Dim mydc As Long

        Dim PixelsPerInch As Long
        Dim MenuFontSize As Decimal

        Dim myDesk As Long


        ' Grab a device context for the screen.
        Dim rect As New RECT
        Try
            myDesk = GetDesktopWindow

            ' Get the rectangle of the screen.
            Dim result As Long = GetWindowRect(myDesk, rect)

            gSize.Height = rect.y2 - rect.y1
            gSize.Width = rect.x2 - rect.x1
            ' Scale factors are relative to 1280x800, so a 1920x1080 screen gives Xfactor 1.5 and
            ' yfactor 1.35.
            gSize.Xfactor = gSize.Width / 1280
            gSize.yfactor = gSize.Height / 800

            mydc = GetDC(myDesk)

            ' GetDeviceCaps is called with index 88 and the result is stored as the
            ' pixels-per-inch value; the DC is released right after.
            PixelsPerInch = GetDeviceCaps(mydc, 88)

            ReleaseDC(myDesk, mydc)
            MenuFontSize = SystemInformation.MenuFont.Size

            gSize.DPI = PixelsPerInch
            ' Font flags come from menu font size and DPI. For example, a 9-point menu font at 96
            ' DPI sets only FontSmall. A 16-point font at exactly 96 DPI sets only FontExtraLarge.
            gSize.FontSmall = (MenuFontSize <= 12) And PixelsPerInch <= 96
            gSize.FontLarge = (MenuFontSize > 12) And (MenuFontSize < 16) And PixelsPerInch <= 96

            gSize.FontExtraLarge = (MenuFontSize >= 16) And (PixelsPerInch >= 96)

        Catch ex As Exception

        End Try


        Return

    End Sub
    ''' <summary>
    ''' 1/1/1900 marks "no date given"; only a different date is passed to the window as NewDate.
    ''' </summary>
    Public Sub DisplayTickler(ByVal bNew As Boolean, Optional ByVal NewDate As Date = #1/1/1900#, Optional ByVal Title As String = "", Optional ByVal Details As String = "", Optional ByVal Activity As String = "")

        Dim TicklerDlg As New frmTicklers
        With TicklerDlg


            .MdiParent = Me
            .CreateNew = bNew
            .Title = Title
            .Details = Details
            .Activity = Activity
            .StartPosition = FormStartPosition.CenterScreen
            If NewDate <> #1/1/1900# Then .NewDate = NewDate
            .Show()
        End With
        ' Timer1 is switched off each time a tickler window is opened from here.
        Timer1.Enabled = False

    End Sub
End Class
