''' <summary>
''' Lets an administrator permanently delete one group of checks for the main form's current
''' checkbook and a chosen cash account: reconciled checks, Type 3 checks, or checks of any other
''' type. Load sets up the account picker from the main form's current checkbook and selects the
''' first option, which fires the selection handler that fills the description. The delete button is
''' enabled only for administrator-level users. Changing the option or the account enables it again,
''' and each click disables it. Deletion opens the database through DAO, removes each matching
''' check's CheckItems rows before the check itself, and reports progress in the status strip.
''' </summary>
Public Class frmCheckMaintenance

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The indexes follow the combo's item order and must match the filter cases in
        ' btnRepair_Click, which use the same 0, 1 and 2.
        Select Case Me.ComboBox1.SelectedIndex
            Case 0
                Me.Label2.Text = "This option will permanently delete all checks that have been marked as 'Reconciled' or cleared."
            Case 1
                Me.Label2.Text = "This option will permanently delete all Check Templates or Permanent Checks. All One-Time Checks will remain intact."
            Case 2
                Me.Label2.Text = "This option will permanently delete all One-Time Checks, reconciled or unreconciled. Check Templates (Permanent Checks) will remain intact."
        End Select
        ' Re-enables the delete button after a previous click disabled it, but only for
        ' administrator-level users.
        Me.btnRepair.Enabled = (gUser.Level = gLevel.Administrator)
    End Sub

    Private Sub frmCheckMaintenance_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmMain.EnableMenus()
    End Sub

    Private Sub frmCheckMaintenance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Scopes the account picker to the checkbook currently selected on the main form; the same
        ' ID later filters the checks by Group_ID.
        Me.UsrAcct1.GroupID = frmMain.CheckBookBindingSource.Current("ID")
        Me.UsrAcct1.PropertyID = System.Guid.Empty
        Me.UsrAcct1.Type = usrAcct.uType.DefaultCash
        ' Setting the index raises SelectedIndexChanged, which fills Label2 with the text for
        ' option 0.
        Me.ComboBox1.SelectedIndex = 0
        If gUser.Level = gLevel.Administrator Then
            Me.Label3.Text = "This function is no longer necessary, nor recommended. It is provided for backward compatibility for users who annually delete checks. " & vbCrLf & vbCrLf & _
            "No one else should be using the same database while you are performing this maintenance." & vbCrLf & _
            "This action cannot be undone. Use with caution."
            Me.btnRepair.Enabled = True
        Else
            Me.Label3.Text = "This function requires 'Administrator' privileges.  Please log in as an Administrator to continue."
            Me.btnRepair.Enabled = False
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnRepair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepair.Click
        Dim Yes As Boolean
        Dim StrMsg As String
        Dim StrSQL As String
        Dim StrCIQuery As String
        Dim DBRS As DAO.Recordset
        Dim CIRS As DAO.Recordset
        Dim IPMDB As DAO.Database
        Dim QDef As DAO.QueryDef
        Dim DBE As DAO.DBEngine
        Dim increment As Double
        Dim i, j As Integer
        StrMsg = "Do you really want to " & Me.ComboBox1.Text & vbCrLf & vbCrLf & " for Cash Account '" & Me.UsrAcct1.Account.ToString & "' for Checkbook '" & frmMain.CheckBookBindingSource.Current("Checkbook_Name").ToString & "'?"
        'Set to YesNo and check for Yes before running repair
        Yes = MsgBox(StrMsg, MsgBoxStyle.YesNo, "Delete Checks") = MsgBoxResult.Yes
        ' If the answer is not Yes, nothing is deleted, but the button is still disabled at the
        ' end.
        If Yes Then
            Me.StatusStrip1.Visible = True
            Me.ToolStripProgressBar1.Value = 0
            Me.ToolStripStatusLabel1.Text = "Initializing..."

            ' The checkbook ID is written into the SQL text, while the cash account is passed
            ' through the pCashAcct parameter once the query definition exists.
            StrSQL = "Select * from checks where Group_ID = '" & frmMain.CheckBookBindingSource.Current("ID").ToString & "' and Cash_Account =[pCashAcct]"
            Select Case Me.ComboBox1.SelectedIndex
                Case 0 'Reconciled Checks
                    StrSQL = StrSQL & " and Reconciled =true"
                Case 1 'Recurring Checks
                    StrSQL = StrSQL & " and Type =3"
                Case 2 'One-Time Checks
                    StrSQL = StrSQL & " and Type <>3"
            End Select
            DBE = New DAO.DBEngine
            ' The workgroup file must be assigned before OpenDatabase for the engine to use it.
            DBE.SystemDB = "System.mdw"
            Try
                IPMDB = DBE.OpenDatabase(gBRIDEVIKDatabase)
                QDef = IPMDB.CreateQueryDef("", StrSQL)
                QDef.Parameters("pCashAcct").Value = Me.UsrAcct1.Account.ToString
                DBRS = QDef.OpenRecordset()
                If DBRS.RecordCount > 0 Then
                    ' Moving to the last record makes RecordCount cover the whole set and leaves
                    ' the cursor on the row deleted first. For example, 4 checks give an increment
                    ' of 25, so progress reads 25, 50, 75 and 100 as i runs from 3 down to 0.
                    DBRS.MoveLast()
                    increment = 100 / DBRS.RecordCount
                    'Loop thru checks
                    For i = DBRS.RecordCount - 1 To 0 Step -1
                        Me.ToolStripProgressBar1.Value = Math.Min(100, CInt(100 - i * increment))
                        Me.ToolStripStatusLabel1.Text = "Deleting Check # " & DBRS.Fields("Check_Nbr").Value.ToString
                        'Remove check spreads
                        StrCIQuery = "Select * from CheckItems where Check_ID ='" & DBRS.Fields("ID").Value.ToString.Substring(7, 36) & "'"
                        CIRS = IPMDB.OpenRecordset(StrCIQuery)
                        ' With no spread rows, RecordCount stays 0 and the inner loop is skipped;
                        ' otherwise MoveLast fixes the count and positions the cursor on a row to
                        ' delete.
                        If Not CIRS.EOF Then CIRS.MoveLast()
                        'Loop thru check spreads and delete
                        For j = CIRS.RecordCount - 1 To 0 Step -1
                            CIRS.Delete()
                            ' After Delete the current row is gone, so the cursor moves back to
                            ' the new last row; on the final pass no rows remain, hence the guard.
                            If j > 0 Then CIRS.MoveLast()
                        Next j
                        CIRS.Close()
                        ' Each check is deleted only after its spreads, then the cursor moves back
                        ' to the last remaining check in the same way.
                        DBRS.Delete()
                        If i > 0 Then DBRS.MoveLast()
                    Next i
                    'Done
                    Me.ToolStripProgressBar1.Value = 100
                    Me.ToolStripStatusLabel1.Text = "Done."
                Else
                    MsgBox("There are no checks to delete.", MsgBoxStyle.OkOnly, "Delete Checks")
                End If
            Catch ex As Exception
                ' Any error ends the run and shows its message; rows deleted before the error stay
                ' deleted, because no transaction wraps the loop.
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Delete Checks")
            Finally
                ' Closing here releases the recordset and database whether or not the loop
                ' finished.
                If DBRS IsNot Nothing Then DBRS.Close()
                If IPMDB IsNot Nothing Then IPMDB.Close()
            End Try
            DBRS = Nothing
            CIRS = Nothing
            QDef = Nothing
            IPMDB = Nothing
            DBE = Nothing
        End If
        Me.btnRepair.Enabled = False
    End Sub

    Private Sub UsrAcct1_ValueChanged(ByVal Acct As String, ByVal Desc As String) Handles UsrAcct1.ValueChanged
        ' Re-enables the button when a different account is picked.
        Me.btnRepair.Enabled = (gUser.Level = gLevel.Administrator)
    End Sub
End Class
