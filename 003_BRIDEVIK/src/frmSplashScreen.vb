Partial Public NotInheritable Class frmSplashScreen

    Private bTrial As Boolean = False
    ''' <summary>
    ''' Write-only flag that is read by both UpdateFormat at Load and SplashScreen_Shown, so setting
    ''' it after Load has no effect on the layout.
    ''' </summary>
    Public WriteOnly Property Trial() As Boolean
        Set(ByVal Value As Boolean)
            bTrial = Value
        End Set
    End Property
    ''' <summary>
    ''' Visits the forms in a fixed order, raising the bar by 10 after each one from 15 up to 85,
    ''' then jumps to 95. An exception from any step ends the sequence there, with the bar left at
    ''' its last value.
    ''' </summary>
    Public Sub initforms()
        Try
            ' Assigned before any form below is touched.
            guDBE.SystemDB = "System.mdw"
            frmReports.Hide()
            frmReports.Dispose()

            ' UpdateFormat hid the bar at Load, so it is shown here only when this routine runs.
            ProgressBar1.Visible = True
            Refresh()
            Refresh()
            ProgressBar1.Value = 15
            ProgressBar1.Refresh()
            frmCheckbook.Hide()
            frmCheckbook.Dispose()
            ProgressBar1.Value = 25
            ProgressBar1.Refresh()
            frmProperties.Hide()
            frmProperties.Dispose()
            ProgressBar1.Value = 35
            ProgressBar1.Refresh()
            frmUnits.Hide()
            frmUnits.Dispose()
            ProgressBar1.Value = 45
            ProgressBar1.Refresh()
            frmTenant.Hide()
            frmTenant.Dispose()
            ProgressBar1.Value = 55
            ProgressBar1.Refresh()
            frmGL.Hide()
            frmGL.Dispose()
            ProgressBar1.Value = 65
            ProgressBar1.Refresh()
            frmCheck.Hide()
            frmCheck.Dispose()
            ProgressBar1.Value = 75
            ProgressBar1.Refresh()
            frmReceipts.Hide()
            frmReceipts.Dispose()
            ProgressBar1.Value = 85
            ProgressBar1.Refresh()
            ProgressBar1.Value = 95
            ProgressBar1.Refresh()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub frmSplashScreen_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub
    ''' <summary>
    ''' The trial notice and both buttons share the bTrial value, so they appear or hide together.
    ''' </summary>
    Private Sub UpdateFormat()
        lblTrial.Text = "This copy of BRIDEVIK is in Trial mode." & vbCrLf & vbCrLf & "Choose 'Continue Trial' to continue your Trial, or 'Activate BRIDEVIK' to enter your serial number and register BRIDEVIK after you've purchased."
        lblVersion.BackColor = Color.Transparent
        btnActivate.Visible = bTrial
        btnContinue.Visible = bTrial
        lblTrial.Visible = bTrial
        ProgressBar1.Visible = False
        lblVersion.Text = "Investment Property Manager Version " & GetVersionString()
        ' The end year comes from the clock when the form loads, so it tracks the current year.
        Copyright.Text = "Copyright " & CStr(Chr(169)) & " 1978-" & Year(Now()).ToString()
    End Sub
    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        UpdateFormat()
    End Sub

    Private Sub Copyright_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copyright.Click

    End Sub

    Private Sub ApplicationTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Version_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Shown fires after the form is first displayed, so the splash is on screen before the work in
    ''' initforms starts.
    ''' </summary>
    Private Sub SplashScreen_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Refresh()
        If bTrial = False Then
            Call initforms()
        End If
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub PictureBox1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lblVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblVersion.Click

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click
        ' ShowDialog is modal, so this handler returns only after the activation form closes, and
        ' the splash stays open behind it.
        With frmActivation
            .Owner = frmMain
            .StartPosition = FormStartPosition.CenterScreen
            .ShowDialog()
        End With
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click

        ' Dispose closes the splash so the trial can continue.
        Dispose()
    End Sub

    Private Sub lblTrial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTrial.Click

    End Sub
End Class
