''' <summary>
''' Activates the product license either online, through a web service that returns the licensed
''' edition and feature flags, or by phone, by turning a four-part code into an edition. Both paths
''' write into the shared gSerialrecord, and afterwards the about window and the main form are
''' refreshed from it. Every input handler calls enableactivate, which keeps the phone-code boxes,
''' the hint text and the Activate button in step with the selected mode and the filled fields. On
''' load the form is positioned relative to the main form's tickler panel and filled from
''' gSerialrecord, and on closing it re-enables the main form's menus.
''' </summary>
Public Class frmActivation
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmAbout.ShowDialog()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Dispose()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click

        Dim sunlcoke As String
        Dim NewEdition As String
        Dim message As String
        Dim FSinfo As FHWebservice.Info

        If RadioButton1.Checked = True Then

            ' The message must start empty, because the check after the call treats any text the
            ' service puts into it as a failure report.
            message = ""

            Label14.Text = "Connecting to www.lorlarexsoftware.com..."
            Label14.Visible = True
            ' Refresh repaints the status label now; otherwise it would not appear until the
            ' blocking Unlock call returns.
            Me.Refresh()
            Me.Cursor = Cursors.WaitCursor
            ' Unlock takes the serial as a number and the owner name, and the message argument
            ' carries any error text back. The Using block disposes the client as soon as the call
            ' ends.
            Using wsClient As New FHWebservice.WebService
                FSinfo = wsClient.Unlock(Val(Me.TextBox1.Text), Me.txtName.Text, "", message)
            End Using

            Me.Cursor = Cursors.Default

            ' On failure nothing is read from FSinfo and gSerialrecord is left unchanged.
            If Not message = "" Then
                Label14.Text = "Error Registering Online."
                MsgBox("Error while registering online." & vbNewLine & message, MsgBoxStyle.OkOnly)
            Else
                With gSerialrecord
                    .Owner = txtName.Text
                    ' The edition is matched by name from the service's value to the local Edition
                    ' enum. Enum.Parse throws if that name is not a member.
                    .Edition = [Enum].Parse(GetType(Edition), FSinfo.Edition.ToString)
                    .SN = Val(Me.TextBox1.Text)
                    .AP = FSinfo.AP
                    .Demo = False
                    .lockbox = FSinfo.Lockbox
                    .MICR = FSinfo.MICR
                    .Reports = True
                    .Tracking = FSinfo.Tracking
                    .WorkOrder = FSinfo.Workorder
                    .MaintenanceExpireDate = FSinfo.Expiredate
                End With

                ' Only a valid edition writes the license, clears the splash screen's trial flag
                ' and closes this form. An INVALID edition leaves the form open, with the record
                ' already filled.
                If Not gSerialrecord.Edition = Edition.INVALID Then
                    Label14.Text = "Registration completed."
                    WriteLicense()
                    MsgBox("Thank you for registering!", MsgBoxStyle.OkOnly)
                    If Not frmSplashScreen Is Nothing Then
                        frmSplashScreen.Trial = False
                        frmSplashScreen.Dispose()
                    End If
                    Me.Close()
                End If
            End If

        Else

            ' Phone mode needs all four code boxes to be non-blank after trimming; otherwise the
            ' user is told to enter the code.
            If NUM1.Text.Trim.Length > 0 And NUM2.Text.Trim.Length > 0 And _
               NUM3.Text.Trim.Length > 0 And NUM4.Text.Trim.Length > 0 Then


                'try to unlock; note: VB is very picky here, ByVal vs ByRef
                '====================================================================================================
                sunlcoke = StrVersion(GetUnlock(CInt(Me.TextBox1.Text.Trim), NUM1.Text, NUM2.Text, NUM3.Text, NUM4.Text))
                ' sunlcoke is the edition name that StrVersion gives for GetUnlock's result. When
                ' it differs from the one displayed, the owner and serial are saved and the fields
                ' are redrawn. The new name is then written over the edition shown by ShowValues.
                If Not sunlcoke = TextBox2.Text Then


                    With gSerialrecord
                        .Owner = Me.txtName.Text
                        .SN = Val(Me.TextBox1.Text)
                    End With

                    Me.ShowValues()


                    Me.TextBox2.Text = sunlcoke
                    Me.Refresh()
                End If

                '====================================================================================================
                If Not gSerialrecord.Edition = Edition.INVALID Or _
                     gSerialrecord.Edition = Edition.INVALIDCODE Or _
                     gSerialrecord.Edition = Edition.INVALIDDATEORSN Then
                    Me.Close()
                End If

            Else

                MsgBox("Please enter an Activation Code and try again", MsgBoxStyle.OkOnly)
            End If

        End If

        ' This refresh runs after either branch, whether or not activation succeeded.
        If Not IsNothing(frmAbout) Then frmAbout.ShowValues()

        frmMain.EnableInterface()
        frmMain.SetupVersion()
    End Sub
    ''' <summary>
    ''' Copies gSerialrecord into the controls, with each feature flag shown as Enabled or Disabled.
    ''' AP always shows N/A.
    ''' </summary>
    Private Sub ShowValues()
        Me.txtName.Text = gSerialrecord.Owner
        Me.TextBox1.Text = gSerialrecord.SN
        Me.TextBox2.Text = StrVersion(gSerialrecord.Edition)
        Me.AP.Text = "N/A"
        Me.cr.Text = IIf(gSerialrecord.Reports, "Enabled", "Disabled")
        Me.lb.Text = IIf(gSerialrecord.lockbox, "Enabled", "Disabled")
        Me.micr.Text = IIf(gSerialrecord.MICR, "Enabled", "Disabled")
        Me.tr.Text = IIf(gSerialrecord.Tracking, "Enabled", "Disabled")
        Me.wo.Text = IIf(gSerialrecord.WorkOrder, "Enabled", "Disabled")
    End Sub
    ''' <summary>
    ''' Lets other forms re-run the button and visibility logic.
    ''' </summary>
    Public Sub activateButton()
        enableactivate()
    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub RadioButton2_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        enableactivate()
    End Sub

    ''' <summary>
    ''' Each code box moves focus onward once it holds four characters, and NUM4 wraps back to NUM1,
    ''' so a 16-character code can be typed in one go.
    ''' </summary>
    Private Sub NUM1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUM1.TextChanged
        enableactivate()
        If Len(NUM1.Text) >= 4 Then
            NUM2.Focus()
        End If
    End Sub

    Private Sub NUM2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUM2.TextChanged
        enableactivate()
        If Len(NUM2.Text) >= 4 Then
            NUM3.Focus()
        End If
    End Sub

    Private Sub NUM3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUM3.TextChanged
        enableactivate()
        If Len(NUM3.Text) >= 4 Then
            NUM4.Focus()
        End If
    End Sub

    Private Sub NUM4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUM4.TextChanged
        enableactivate()
        If Len(NUM4.Text) >= 4 Then
            NUM1.Focus()
        End If
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        enableactivate()
    End Sub

    ''' <summary>
    ''' The phone-code boxes and their labels are shown only in phone mode. The button needs a name
    ''' and a serial, and in phone mode all four code boxes as well.
    ''' </summary>
    Private Sub enableactivate()
        Dim enable As Boolean = False

        'RadioButton1 = INTERNET
        'RadioButton2 = PHONE

        NUM1.Visible = RadioButton2.Checked
        NUM2.Visible = NUM1.Visible
        NUM3.Visible = NUM1.Visible
        NUM4.Visible = NUM1.Visible
        Label14.Visible = NUM1.Visible
        Label16.Visible = NUM1.Visible
        Label17.Visible = NUM1.Visible
        Label18.Visible = NUM1.Visible
        info.Visible = True

        enable = txtName.Text.Length > 0 And TextBox1.Text.Length > 0
        If RadioButton2.Checked = True Then
            info.Text = "Fill in your name and Serial Number, then call LorlaRex Software at 800-555-0199 to unlock BRIDEVIK."
            enable = enable And NUM1.Text.Length > 0 And NUM2.Text.Length > 0 And NUM3.Text.Length > 0 And NUM4.Text.Length > 0
        ElseIf RadioButton1.Checked = True Then
            info.Text = "Fill in your name and Serial Number, then click 'Activate' to activate BRIDEVIK via the internet."
            enable = Not txtName.Text = "Demo User" And Not TextBox1.Text = "99999" And txtName.Text.Trim.Length > 0 And TextBox1.Text.Trim.Length > 0
            enable = True
        End If

        btnActivate.Enabled = enable
    End Sub


    ''' <summary>
    ''' Rebuilds the text from its digit characters only, so "12a3" becomes "123". This keeps the
    ''' later CInt and Val conversions of the serial numeric. sender is late-bound here, so .text is
    ''' resolved at run time.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim oldText As String = sender.text
        Dim new_text As String = ""

        For i As Integer = 0 To oldText.Length - 1
            If IsNumeric(oldText.Substring(i, 1)) Then new_text &= oldText.Substring(i, 1)
        Next
        sender.text = new_text

        enableactivate()
    End Sub

    ''' <summary>
    ''' Runs however the form is closed, so the main menus are restored after every exit.
    ''' </summary>
    Private Sub frmActivation_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmMain.EnableMenus()
    End Sub

    ''' <summary>
    ''' With an owner, the form shifts right by half the tickler panel's width when the panel sits
    ''' at the left edge. For example, a 200-wide panel at Left 0 moves the form 100 right.
    ''' Otherwise it shifts left by half the distance from the panel to the main form's right edge,
    ''' then down by the toolbar height.
    ''' </summary>
    Private Sub frmActivation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not IsNothing(Me.Owner) Then
            If frmMain.pnlTickler.Visible Then
                If frmMain.pnlTickler.Left = 0 Then
                    Me.Left += frmMain.pnlTickler.Width * 0.5
                Else
                    Me.Left -= (frmMain.Width - frmMain.pnlTickler.Location.X) * 0.5
                End If
            End If
            Me.Top += frmMain.ToolStrip1.Height
        End If

        ShowValues()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Close, not Dispose, ends the modal loop that shows this window: under Mono a window
        ' disposed in its own ShowDialog leaves its owner and the trial screen disabled.
        Me.Close()
    End Sub

    Private Sub TextBox6_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        enableactivate()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        enableactivate()
    End Sub

    ''' <summary>
    ''' Load only fills values, so Shown applies the initial mode's visibility and button state.
    ''' </summary>
    Private Sub frmActivation_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        enableactivate()
    End Sub
End Class
