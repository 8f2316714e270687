''' <summary>
''' Lets the user choose one installed printer for checks and one for reports, and edit page setup
''' for each, through the page-setup and print dialogs owned by frmMain. Choosing a printer in
''' either combo writes its name straight into that group's frmMain dialogs. The option buttons load
''' the saved PageSettings into the page-setup dialog, apply the combo's printer, and keep the
''' edited PageSettings only on OK. Load must run first, because it ensures both saved settings
''' exist before OK dereferences them. OK copies the dialogs' printer settings into My.Settings,
''' persists them and disposes the form.
''' </summary>
Public Class frmPrintSetup

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbReportPrinter.SelectedIndexChanged
        ' Both report dialogs get the same name, so printing and page setup target the printer
        ' shown in the combo.
        frmMain.ReporPrintDialog.PrinterSettings.PrinterName = cmbReportPrinter.Text
        frmMain.ReportPageSetupDialog.PrinterSettings.PrinterName = cmbReportPrinter.Text
    End Sub

    Private Sub frmPrintSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strPrint As String
        Dim I As Integer
        ' Clearing first stops a reopened form from listing printers twice; both combos receive
        ' the same names in InstalledPrinters order.
        cmbCheckPrinter.Items.Clear()
        cmbReportPrinter.Items.Clear()
        For I = 0 To Printing.PrinterSettings.InstalledPrinters.Count - 1
            strPrint = Printing.PrinterSettings.InstalledPrinters.Item(I)
            cmbCheckPrinter.Items.Add(strPrint)
            cmbReportPrinter.Items.Add(strPrint)
        Next

        ' A missing saved setting is replaced by a default PageSettings, so the selections below
        ' and btnOk_Click can read PrinterSettings without a null reference.
        If My.Settings.CheckPageSettings Is Nothing Then
            Dim NewSettings As New Printing.PageSettings
            My.Settings.CheckPageSettings = NewSettings
        Else
        End If
        If My.Settings.ReportPageSettings Is Nothing Then
            Dim NewSettings As New Printing.PageSettings
            My.Settings.ReportPageSettings = NewSettings
        End If
        ' Selecting the saved name raises SelectedIndexChanged, which pushes that name into
        ' frmMain's dialogs.
        cmbCheckPrinter.SelectedItem = My.Settings.CheckPageSettings.PrinterSettings.PrinterName
        cmbReportPrinter.SelectedItem = My.Settings.ReportPageSettings.PrinterSettings.PrinterName
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' The page-setup dialogs carry the printer names chosen in the combos, so those names
        ' become the saved choice before Save writes them out.
        My.Settings.CheckPageSettings.PrinterSettings = frmMain.CheckPageSetupDialog.PrinterSettings
        My.Settings.ReportPageSettings.PrinterSettings = frmMain.ReportPageSetupDialog.PrinterSettings
        My.Settings.Save()
        Me.Dispose()
    End Sub

    Private Sub cmbCheckPrinter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCheckPrinter.SelectedIndexChanged
        frmMain.CheckPrintDialog.PrinterSettings.PrinterName = cmbCheckPrinter.Text
        frmMain.CheckPageSetupDialog.PrinterSettings.PrinterName = cmbCheckPrinter.Text
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckOption.Click
        Dim tempResult As DialogResult
        With frmMain.CheckPageSetupDialog
            ' Saved settings are restored when present; otherwise the dialog starts from fresh
            ' defaults.
            If My.Settings.CheckPageSettings IsNot Nothing Then
                .PrinterSettings = My.Settings.CheckPageSettings.PrinterSettings
                .PageSettings = My.Settings.CheckPageSettings
            Else
                .PageSettings = New Printing.PageSettings
                .PrinterSettings = New Printing.PrinterSettings
            End If
            ' The combo overrides the saved printer only when an entry is selected, since
            ' SelectedIndex is -1 when none is.
            If cmbCheckPrinter.SelectedIndex >= 0 Then
                .PrinterSettings.PrinterName = cmbCheckPrinter.Text
            End If
            .ShowNetwork = True
            .AllowMargins = True
            .AllowOrientation = True
            .AllowPaper = True
            .AllowPrinter = True
            .ShowHelp = False
        End With
        tempResult = frmMain.CheckPageSetupDialog.ShowDialog(Me)

        ' Cancel leaves the earlier settings in place; even on OK, they reach disk only when
        ' btnOk_Click calls Save.
        If tempResult = DialogResult.OK Then
            My.Settings.CheckPageSettings = frmMain.CheckPageSetupDialog.PageSettings
        End If

    End Sub

    ''' <summary>
    ''' Works like the check options handler, using the report dialog, setting and combo.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReportOption.Click
        Dim tempResult As DialogResult
        With frmMain.ReportPageSetupDialog
            If My.Settings.ReportPageSettings IsNot Nothing Then
                .PrinterSettings = My.Settings.ReportPageSettings.PrinterSettings
                .PageSettings = My.Settings.ReportPageSettings
            Else
                .PageSettings = New Printing.PageSettings
                .PrinterSettings = New Printing.PrinterSettings
            End If
            If cmbReportPrinter.SelectedIndex >= 0 Then
                .PrinterSettings.PrinterName = cmbReportPrinter.Text
            End If
            .ShowNetwork = True
            .AllowMargins = True
            .AllowOrientation = True
            .AllowPaper = True
            .AllowPrinter = True
            .ShowHelp = False
        End With
        tempResult = frmMain.ReportPageSetupDialog.ShowDialog(Me)
        If tempResult = DialogResult.OK Then
            My.Settings.ReportPageSettings = frmMain.ReportPageSetupDialog.PageSettings
        End If

    End Sub

End Class
