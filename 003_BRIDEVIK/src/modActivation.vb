Option Explicit On
Imports System.IO


''' <summary>
''' Keeps the product's licence state in the shared gSerialrecord structure and moves it between
''' memory and a binary License.dll file beside the executable. UnlockCode checks an activation code
''' against the serial typed in the activation form and today's date, then decodes the edition and
''' feature flags. GetUnlock reports that result, saves the record and forces Readlicense to load it
''' again. Readlicense fills gSerialrecord from the file, or creates a demo record, then applies the
''' beta and 60-day trial rules. WriteLicense and Readlicense must keep the same field order, since
''' the file stores no field names.
''' </summary>
Module modActivation

    Public gSerialrecord As SerialFormat
    Public gBeta As Boolean = False
    Public Enum Edition
        INVALID = 0
        EXPRESS = 1
        STANDARD = 2
        UNLIMITED = 3
        ENTERPRISE = 4
        DEMONSTRATION = 8
        BETA = 9
        INVALIDCODE = 98
        INVALIDDATEORSN = 99
        ' The earlier editions' names, as the main window's checks still use them.
        BASIC = EXPRESS
        PLUS = STANDARD
        PREMIER = ENTERPRISE
        SINGLEUSER = STANDARD
        MULTIUSER = UNLIMITED
        DATABASE = ENTERPRISE
        BETA_RELEASE = BETA
    End Enum

    ''' <summary>
    ''' Maps an edition to its display name. Values with no case, such as INVALIDCODE and
    ''' INVALIDDATEORSN, return Nothing. Aliases like PREMIER share a value with ENTERPRISE, so they
    ''' reach the same case.
    ''' </summary>
    Public Function StrVersion(ByVal Edition As Edition) As String
        Select Case Edition
            Case Edition.BETA
                Return "Beta"
            Case Edition.DEMONSTRATION
                Return "Trial"
            Case Edition.ENTERPRISE
                Return "Enterprise"
            Case Edition.EXPRESS
                Return "Express"
            Case Edition.INVALID
                Return "INVALID"
            Case Edition.STANDARD
                Return "Standard"
            Case Edition.UNLIMITED
                Return "Unlimited"
        End Select
    End Function

    ''' <summary>
    ''' Returns the edition decoded from the four code groups and updates the gSerialrecord flags on
    ''' a match. Any runtime error jumps to Failure, which keeps the INVALID set just below.
    ''' </summary>
    Public Function UnlockCode(ByVal strcode1 As String, ByVal strcode2 As String, ByVal strcode3 As String, ByVal strcode4 As String) As Edition
        'first check validity of code
        Dim strHalf1 As String
        Dim strHalf12 As String
        Dim strcode12 As String
        Dim strSN As String
        Dim Scode As Int64
        UnlockCode = Edition.INVALID

        On Error GoTo Failure
        'check code against serial and date code
        strcode12 = strcode1 & strcode2 & strcode4
        ' The serial comes from the activation form's text box, not from a parameter, so that form
        ' must be loaded and filled before this is called.
        strSN = frmActivation.TextBox1.Text.Trim
        'convert serial key to numbers
        Dim strSNNum As String = ""
        Dim i As Int32
        ' Each character becomes its decimal character code, so "A7" becomes "6555".
        For i = 1 To strSN.Length Step 1
            strSNNum = strSNNum & Asc(Mid(strSN, i, 1))
        Next
        strHalf12 = ""  'half 1 and 2
        ' Builds the year, a two-digit month, a dot and a two-digit day, so Val reads the day as
        ' two decimals. Multiplying by 100 then gives an eight-digit year-month-day integer, so
        ' the expected code changes every day.
        strHalf1 = Now.Year.ToString & Strings.Right("00" & Now.Month, 2) & "." & Strings.Right("00" & Now.Day, 2)
        ' A long serial makes the product too large for Int64. That raises an error, which ends at
        ' Failure with INVALID.
        Scode = Val(strSNNum) * (Val(strHalf1) * 100)
        strHalf12 = Strings.Left(Scode.ToString("0"), 12)   'first 12
        strcode12 = strcode1 & strcode2 & strcode4
        ' Only groups one, two and four are compared, against the first 12 digits of the product.
        ' Group three carries the edition and feature values instead.
        If strHalf12 = strcode12 Then
            'activate on serial vs date
            Dim AC As Int32
            ' The last three characters of group three are read as a number and decoded like a sum
            ' of bit values. A base of 640, 512, 256 or 128 picks the edition, then 32, 16, 8 and
            ' 4 select features.
            AC = Val(Right(strcode3, 3))
            If AC - 640 >= 0 And AC - 640 < 57 Then    'test code 640 to 696
                AC = AC - 640
                ' Enterprise returns here with every flag fixed, so the feature steps below and
                ' MaintenanceExpireDate are skipped.
                gSerialrecord.Edition = Edition.ENTERPRISE
                gSerialrecord.WorkOrder = True
                gSerialrecord.AP = False
                gSerialrecord.lockbox = True
                gSerialrecord.MICR = True
                gSerialrecord.Tracking = True
                gSerialrecord.Reports = True
                Return gSerialrecord.Edition
            ElseIf AC - 512 >= 0 And AC - 512 < 57 Then    'test code 512 to 568
                AC = AC - 512
                gSerialrecord.Edition = Edition.UNLIMITED
                gSerialrecord.Tracking = True
                gSerialrecord.WorkOrder = True
            ElseIf AC - 256 >= 0 And AC - 256 < 57 Then    'test code 256 to 312
                AC = AC - 256
                gSerialrecord.Edition = Edition.EXPRESS
                gSerialrecord.Tracking = False
                gSerialrecord.WorkOrder = False
            ElseIf AC - 128 >= 0 And AC - 128 < 57 Then    'test code 128 to 184
                AC = AC - 128
                gSerialrecord.Edition = Edition.STANDARD
                gSerialrecord.Tracking = False
                gSerialrecord.WorkOrder = False
            Else
                ' An unmatched value gives INVALIDCODE. The checks below then clear Reports,
                ' lockbox and MICR, and INVALIDCODE is returned at the end.
                gSerialrecord.Edition = Edition.INVALIDCODE
                gSerialrecord.WorkOrder = False
            End If
            ' Worked example: 560 leaves 48 after the UNLIMITED base. 48 turns Reports on and
            ' leaves 16, which turns lockbox on and leaves 0, so MICR stays off.
            If AC - 32 >= 0 And gSerialrecord.Edition <> Edition.INVALIDCODE Then
                AC = AC - 32
                gSerialrecord.Reports = True
            Else
                gSerialrecord.Reports = False
            End If
            If AC - 16 >= 0 And gSerialrecord.Edition <> Edition.INVALIDCODE Then
                AC = AC - 16
                gSerialrecord.lockbox = True
            Else
                gSerialrecord.lockbox = False
            End If
            ' MICR needs the remainder to equal exactly 8 after the 32 and 16 steps, not merely to
            ' contain 8.
            If AC = 8 And gSerialrecord.Edition <> Edition.INVALIDCODE Then
                gSerialrecord.MICR = True
            Else
                gSerialrecord.MICR = False
            End If
            If AC = 4 And gSerialrecord.Edition <> Edition.INVALIDCODE Then
                gSerialrecord.AP = False
            Else
                gSerialrecord.AP = False
            End If
            gSerialrecord.MaintenanceExpireDate = CDate("1/1/1900")
        Else
            ' A mismatch means the code was made for another serial or on another day.
            Return Edition.INVALIDDATEORSN
        End If
        Return gSerialrecord.Edition
' Reached only through On Error, so the function returns the INVALID value it held from the start.
Failure:
        Exit Function
    End Function

    ''' <summary>
    ''' Runs UnlockCode and reports its outcome. sn is stored only on success, while both failure
    ''' results save serial 99999 with edition INVALID before the record is read back.
    ''' </summary>
    Public Function GetUnlock(ByVal sn As Int32, ByVal Num1 As String, ByVal Num2 As String, ByVal Num3 As String, ByVal Num4 As String) As modActivation.Edition
        Dim ed As modActivation.Edition = UnlockCode(Num1, Num2, Num3, Num4)
        If ed = Edition.INVALIDCODE Then
            MsgBox("Invalid Activation code. Please call LorlaRex Software at 800.555.0100 for a valid code.", MsgBoxStyle.Critical, "Invalid Unlock Code")
            gSerialrecord.SN = 99999
            gSerialrecord.Demo = False
            gSerialrecord.Edition = Edition.INVALID
            WriteLicense()
        ElseIf ed = Edition.INVALIDDATEORSN Then
            MsgBox("Activation code has expired, or is for another serial number." + vbCrLf + "Please call LorlaRex Software at 800.555.0100 for a valid code.", MsgBoxStyle.Critical, "Invalid Unlock Code")
            gSerialrecord.SN = 99999
            gSerialrecord.Demo = False
            gSerialrecord.Edition = Edition.INVALID
            WriteLicense()
        Else
            gSerialrecord.SN = sn
            gSerialrecord.Demo = False
            WriteLicense()
            MsgBox("BRIDEVIK is now Activated. Thank you for purchasing!", MsgBoxStyle.Exclamation, "Activate BRIDEVIK")
        End If
        ' Clearing SN puts it outside 1 to 99998, so Readlicense does not return early and reloads
        ' the record just written.
        gSerialrecord.SN = 0
        Call Readlicense()
        Return ed
    End Function


    ''' <summary>
    ''' Fills gSerialrecord. The file layout read here must match WriteLicense field for field.
    ''' </summary>
    Public Sub Readlicense()
        Dim a As Edition = Edition.INVALID
        Dim B As Boolean

        Dim S As System.IO.FileStream
        Dim Br As BinaryReader
        Dim ex As Exception



        Try
            'get serial number from license file, if does not exist create.
            If gSerialrecord.SN > 0 And gSerialrecord.SN < 99999 Then
                Return
            End If
            B = File.Exists(My.Application.Info.DirectoryPath & "\License.dll")
            ' With no file, a full-featured demo record is created and saved, and its StartDate of
            ' today starts the trial window now.
            If B = False Then
                gSerialrecord.SN = 99999
                gSerialrecord.Edition = modActivation.Edition.DEMONSTRATION
                gSerialrecord.Owner = "Demo User"
                gSerialrecord.Demo = True
                gSerialrecord.TimesRun = 1
                gSerialrecord.RunLimit = 0
                gSerialrecord.StartDate = Now.Date.ToString
                gSerialrecord.lockbox = True
                gSerialrecord.Reports = True
                gSerialrecord.MICR = True
                gSerialrecord.WorkOrder = True
                gSerialrecord.AP = False
                gSerialrecord.Tracking = True
                gSerialrecord.LastRunDate = Now.Date.ToShortDateString
                WriteLicense()
            Else
                Try
                    S = File.OpenRead(My.Application.Info.DirectoryPath & "\License.dll")
                    Br = New BinaryReader(S)
                    ' Reads follow WriteLicense's order exactly. RunLimit and
                    ' MaintenanceExpireDate are not stored, so they keep whatever value they
                    ' already held in memory.
                    gSerialrecord.SN = Br.ReadInt32()
                    gSerialrecord.Edition = Br.ReadInt32()
                    gSerialrecord.Owner = Br.ReadString()
                    gSerialrecord.Demo = Br.ReadBoolean()
                    gSerialrecord.TimesRun = Br.ReadInt32()
                    gSerialrecord.StartDate = Br.ReadString()
                    gSerialrecord.lockbox = Br.ReadBoolean()
                    gSerialrecord.Reports = Br.ReadBoolean()
                    gSerialrecord.MICR = Br.ReadBoolean()
                    gSerialrecord.WorkOrder = Br.ReadBoolean()
                    gSerialrecord.AP = Br.ReadBoolean()
                    gSerialrecord.Tracking = Br.ReadBoolean()
                    gSerialrecord.LastRunDate = Br.ReadString()
                    gSerialrecord.AP = False
                    Br.Close()
                    S.Close()
                    If a <> Edition.INVALID Then
                        gSerialrecord.Edition = a
                    End If
                Catch ex
                    ' An unreadable file gives the same demo values as a missing file, but they
                    ' are kept in memory only and are not written back.
                    gSerialrecord.SN = 99999 'license works
                    gSerialrecord.Demo = True
                    gSerialrecord.TimesRun = 1
                    gSerialrecord.RunLimit = 0
                    gSerialrecord.StartDate = Now.Date.ToString
                    gSerialrecord.Edition = Edition.DEMONSTRATION
                    gSerialrecord.lockbox = True
                    gSerialrecord.Reports = True
                    gSerialrecord.MICR = True
                    gSerialrecord.WorkOrder = True
                    gSerialrecord.AP = False
                    gSerialrecord.Tracking = True
                    gSerialrecord.LastRunDate = Now.Date.ToShortDateString
                End Try
            End If
            ' The beta switch overrides whatever the file held, turning demo off and setting
            ' serial 99999.
            If gBeta = True Then
                gSerialrecord.Demo = False
                gSerialrecord.SN = 99999
                gSerialrecord.Edition = Edition.BETA
                gSerialrecord.lockbox = True
                gSerialrecord.Reports = True
                gSerialrecord.MICR = True
                gSerialrecord.WorkOrder = True
                gSerialrecord.AP = False
                gSerialrecord.Tracking = True
            End If
            'check demo
            If gSerialrecord.Edition = Edition.DEMONSTRATION Then
                If IsDBNull(gSerialrecord.StartDate) Then
                    gSerialrecord.StartDate = CStr(DateAdd(DateInterval.Day, -60, Now))
                End If
                ' The trial lasts 60 days from StartDate, parsed with CDate. A clock set earlier
                ' than StartDate also invalidates it.
                Dim d As DateTime = DateAdd(DateInterval.Day, 60, CDate(gSerialrecord.StartDate))
                If Now > d Or Now < CDate(gSerialrecord.StartDate) Then
                    gSerialrecord.Edition = Edition.INVALID 'do not pass
                End If
            End If
        Catch ex
            ' Errors outside the file read, such as a StartDate that CDate cannot parse, go to
            ' HandleError and leave gSerialrecord as far as it got.
            HandleError(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Overwrites License.dll with the current gSerialrecord, since FileMode.Create truncates any
    ''' existing file. Nothing is caught here, so a write failure passes to the caller.
    ''' </summary>
    Public Sub WriteLicense()
        Dim S As System.IO.FileStream
        Dim Br As BinaryWriter
        'install new serial number
        'License.dll added (caution bin directory writable)
        S = File.Open(My.Application.Info.DirectoryPath & "\License.dll", FileMode.Create)
        Br = New BinaryWriter(S)
        ' Edition is written as its Int32 value, which Readlicense reads back with ReadInt32.
        Br.Write(gSerialrecord.SN)  'serial number
        Br.Write(gSerialrecord.Edition)
        If gSerialrecord.Owner Is Nothing Then
            gSerialrecord.Owner = "Demo User"
        End If
        Br.Write(gSerialrecord.Owner.ToString)
        Br.Write(gSerialrecord.Demo)
        Br.Write(gSerialrecord.TimesRun)
        ' BinaryWriter cannot write a Nothing string, so StartDate and LastRunDate must be set
        ' before saving. Only Owner gets a default above.
        Br.Write(gSerialrecord.StartDate)
        Br.Write(gSerialrecord.lockbox)
        Br.Write(gSerialrecord.Reports)
        Br.Write(gSerialrecord.MICR)
        Br.Write(gSerialrecord.WorkOrder)
        Br.Write(gSerialrecord.AP)
        Br.Write(gSerialrecord.Tracking)
        Br.Write(gSerialrecord.LastRunDate)
        Br.Close()
        S.Close()
    End Sub
    ''' <summary>
    ''' The licence record shared through gSerialrecord. Only the fields written by WriteLicense
    ''' survive a restart.
    ''' </summary>
    Public Structure SerialFormat
        ''' <summary>
        ''' 99999 marks a demo, beta or invalid record, 1 to 99998 a licensed one, and 0 a request
        ''' to reload.
        ''' </summary>
        Public SN As Int32
        Public Owner As String
        Public Demo As Boolean
        Public TimesRun As Int32
        Public RunLimit As Int32
        Public StartDate As String
        Public Edition As Edition
        Public lockbox As Boolean
        Public Reports As Boolean
        Public MICR As Boolean
        Public WorkOrder As Boolean
        Public AP As Boolean
        Public Tracking As Boolean
        Public LastRunDate As String
        Public MaintenanceExpireDate As DateTime
    End Structure
End Module
