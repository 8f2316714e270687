' Supports the checkbook editing form by turning the chosen check style into a numeric index,
' saving pending edits to the database and narrowing the miscellaneous-accounts list to one
' category. Save stamps the current user and time on the checkbook and user-fields rows and closes
' all pending edits. It then sends each table through its table adapter and reloads most of them.
' Finally it refreshes the main form's checkbook list so that it shows the saved data.
' SetMiscFields needs a current checkbook row, because its filter is built from that row's ID.
Partial Public Class frmCheckbook
    Inherits System.Windows.Forms.Form

    Private Sub frmCheckbook_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Click

    End Sub

    Private Sub Form1_Move(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Move

    End Sub

    ''' <summary>
    ''' Matches the exact display text of the style combo box, so "Intuit 085" gives 3 and "Custom"
    ''' gives 99. Any text not listed, including an empty box, leaves the function without a Return,
    ''' so it yields Integer's default of 0, the same value as "Deluxe 81064".
    ''' </summary>
    Function GetCheckIndex() As Integer
        Select Case cmbCheckStyle.Text
            Case "Deluxe 81064"
                Return 0
            Case "Deluxe 80502 [MICR]"
                Return 1
            Case "Deluxe 81013"
                Return 2
            Case "Intuit 085"
                Return 3
            Case "Intuit 103G or 414"
                Return 4
            Case "NEBS DCB166 or 9024"
                Return 5
            Case "NEBS DCT153/154 or 9025"
                Return 6
            Case "NEBS DLM105/108 or 9039"
                Return 7
            Case "NEBS 915403"
                Return 8
            Case "NEBS DLM102"
                Return 9
            Case "SF 5001"
                Return 10
            Case "SV 30101B [MICR]"
                Return 11
            Case "Generic Check On Top [MICR]"
                Return 12
            Case "Generic Check On Bottom [MICR]"
                Return 13
            Case "Generic Check On Top"
                Return 14
            Case "Generic Check On Bottom"
                Return 15
            Case "Generic Check In Middle"
                Return 16
            Case "Generic Check In Middle [MICR]"
                Return 17
            Case "Deluxe 81004"
                Return 18
            Case "Custom"
                Return 99
        End Select
    End Function

    Sub Save()
        Dim nPos As Integer
        Try
            nPos = CheckBookBindingSource.Position
            ' The user-fields row may not exist, so it is stamped only when present, while the
            ' checkbook row is assumed to exist.
            If UserFieldsBindingSource.Current IsNot Nothing Then
                UserFieldsBindingSource.Current("Updated_By") = gUser.Name
                UserFieldsBindingSource.Current("Date_Update") = Now()
            End If
            CheckBookBindingSource.Current("Updated_By") = gUser.Name
            CheckBookBindingSource.Current("Date_Update") = Now()
            ValidateActive(Me)

            ' Pending edits are committed to the dataset before any adapter runs, because Update
            ' only sends rows the dataset already holds as changed.
            UserFieldsBindingSource.EndEdit()
            OtherAcctsBindingSource.EndEdit()
            FKCheckBookMICRBindingSource.EndEdit()
            FKCheckBookReceiptsBindingSource.EndEdit()
            CheckBookBindingSource.EndEdit()
            Try
                ' List-change events are turned off so that bound controls are not redrawn row by
                ' row while Update and Fill rewrite the table. If an exception skips the line that
                ' turns them back on, they stay off.
                UserFieldsBindingSource.RaiseListChangedEvents = False
                UserFieldsTableAdapter.Update(_2008dataDataSet.UserFields)
                ' The reload picks up values the database set during the update.
                UserFieldsTableAdapter.Fill(_2008dataDataSet.UserFields)
                UserFieldsBindingSource.RaiseListChangedEvents = True
            Catch ex As Exception
                ' Each table has its own Try, so a failure in one is reported and the later tables
                ' are still saved.
                HandleError(ex)
            End Try
            Try
                OtherAcctsBindingSource.RaiseListChangedEvents = False
                OtherAcctsTableAdapter.Update(_2008dataDataSet.OtherAccts)
                OtherAcctsTableAdapter.Fill(_2008dataDataSet.OtherAccts)
                OtherAcctsBindingSource.RaiseListChangedEvents = True
            Catch ex As Exception
                HandleError(ex)
            End Try
            Try
                FKCheckBookMICRBindingSource.RaiseListChangedEvents = False
                MICRTableAdapter.Update(_2008dataDataSet.MICR)
                MICRTableAdapter.Fill(_2008dataDataSet.MICR)
                FKCheckBookMICRBindingSource.RaiseListChangedEvents = True
            Catch ex As Exception
                HandleError(ex)
            End Try
            Try
                ReceiptsTableAdapter.Update(_2008dataDataSet.Receipts)
            Catch ex As Exception
                HandleError(ex)
            End Try
            Try
                CheckBookBindingSource.RaiseListChangedEvents = False
                CheckBookTableAdapter.Update(_2008dataDataSet.CheckBook)
                CheckBookTableAdapter.Fill(_2008dataDataSet.CheckBook)
                CheckBookBindingSource.RaiseListChangedEvents = True
            Catch ex As Exception
                HandleError(ex)
            End Try

            ' This takes the main form's position, replacing the one read earlier, so the main
            ' list returns to the row it showed before its reload.
            nPos = frmMain.CheckBookBindingSource.Position
            frmMain.SuspendLayout()

            frmMain.CheckBookBindingSource.RaiseListChangedEvents = False
            frmMain.CheckBookTableAdapter.Fill(frmMain._2008dataDataSet.CheckBook)
            frmMain.CheckBookBindingSource.Position = nPos
            frmMain.CheckBookBindingSource.RaiseListChangedEvents = True
            ' The main form rebuilds its own checkbook bindings after the reload.
            frmMain.RebindCheckbooks()
            frmMain.ResumeLayout()
        Catch ex As Exception
            HandleError(ex)
        End Try
    End Sub

    Sub SetMiscFields()
        Dim sMsg As String = ""
        ' If no case matches, the filter keeps its previous value and the empty message clears the
        ' label.
        Select Case Me.ComboBox3.Text
            Case "Operating Statement Accounts"
                ' The ID is quoted inside the filter expression, and only rows in this checkbook's
                ' group that have the category flag set remain visible.
                MiscAcctsBindingSource.Filter = "Group_ID = '" + CheckBookBindingSource.Current("ID").ToString + "' and Statements = true"
                sMsg = "Add accounts that will be displayed at the bottom of the Operating Statement."
            Case "Management Accounts"
                MiscAcctsBindingSource.Filter = "Group_ID = '" + CheckBookBindingSource.Current("ID").ToString + "' and Management = true"
                sMsg = "BRIDEVIK will generate Management Fees based on all income accounts. Add accounts here you want to EXCLUDE when BRIDEVIK calculates management fees."
            Case "Balance Sheet Accounts"
                MiscAcctsBindingSource.Filter = "Group_ID = '" + CheckBookBindingSource.Current("ID").ToString + "' and Balance = true"
                sMsg = "BRIDEVIK automatically zeros out all income and expense lines at the beginning of every year. Add Equity or Liability accounts here that you also want zeroed out at for a new Fiscal Year."
        End Select
        lblMiscInfo.Text = sMsg

    End Sub

End Class
