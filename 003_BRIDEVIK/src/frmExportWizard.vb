''' <summary>
''' Form whose only behaviour is on closing, when it calls the main form's EnableMenus; the load,
''' list and radio handlers are empty.
''' </summary>
Public Class frmExportWizard

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

    End Sub

    Private Sub frmExportWizard_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Placed in FormClosing, so it runs whichever way the form is closed, by the user or from
        ' code.
        frmMain.EnableMenus()
    End Sub

    Private Sub frmExportWizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
