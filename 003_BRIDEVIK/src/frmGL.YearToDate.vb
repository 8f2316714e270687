' Refreshes a general-ledger form around the selected account and works out fiscal-year and
' year-to-date figures. The account refresh reads the account from the form and checks it against
' the current checkbook record's income and expense ranges. It then shows any default account and
' asks GetAnnualValues whether the annual values changed. If they did, the account table is saved
' and reloaded before transactions and totals are refreshed.
Partial Public Class frmGL
    Inherits System.Windows.Forms.Form

    Friend WithEvents SyraLioHelpProvider As System.Windows.Forms.HelpProvider

    Public Sub UpdateEverything()
        If GLAcctsBindingSource.Current Is Nothing Then
            Exit Sub
        End If

        Me.SuspendLayout()
        Dim DefaultID As String
        Dim account As String = ""
        account = AccountTextBox1.Text
        ' And binds tighter than Or, so each low/high pair is tested together, and btnSet is
        ' hidden for an account in either range.
        If account >= CheckBookBindingSource.Current("INCOME_Low") And account <= CheckBookBindingSource.Current("INCOME_High") _
                Or account >= CheckBookBindingSource.Current("expense_Low") And account <= CheckBookBindingSource.Current("expense_High") Then
            btnSet.Visible = False
        Else
            btnSet.Visible = True
        End If

        lblDefault.Text = ""
        Dim DefID As Guid
        If DefaultID = "" Then
        Else
            DefID = New Guid(DefaultID)
        End If
        Dim defaultacct As String = ""
        defaultacct = ReturnDefault(account, CheckBookBindingSource, TreeBindingsource)
        ' The label and its caption show only when ReturnDefault gave a non-empty account.
        Label111.Visible = defaultacct > ""
        lblDefault.Visible = Label111.Visible
        lblDefault.Text = defaultacct
        ToolStripComboBox2.Text = "Current Fiscal Year"
        ' Only a True result commits the edit, writes GLAccts and refills it, so the bound
        ' controls show the stored values.
        If GetAnnualValues _
          (CheckBookBindingSource.Current("Fiscal_Year"), CheckBookBindingSource.Current("ID"), defaultProp, account, GLAcctsBindingSource.Current, _
           CheckBookBindingSource) Then
            GLAcctsBindingSource.EndEdit()
            GLAcctsTableAdapter.Update(Me._2008dataDataSet.GLAccts)
            GLAcctsTableAdapter.Fill(Me._2008dataDataSet.GLAccts)
        End If
        UpdateTrans()


        UpdateTTLs()
        Me.ResumeLayout()
    End Sub

    Function GetYear(ByVal InNUm As Integer, Optional ByVal UpDown As String = "") As String

        Dim FYYr As Integer
        ' Months before the fiscal start month fall in the next calendar year: with start month 7
        ' and a begin year of 2023, month 3 gives 2024 and returns "24", or "25" with "+".
        If InNUm < CheckBookBindingSource.Current("fiscal_yr_start_mo") Then
            FYYr = DateAdd(DateInterval.Year, 1, CDate(CheckBookBindingSource.Current("Fiscal_begin"))).Year.ToString
        Else
            FYYr = CheckBookBindingSource.Current("Fiscal_begin").Year.ToString
        End If
        If UpDown = "+" Then
            FYYr = FYYr + 1
        End If
        If UpDown = "-" Then
            FYYr = FYYr - 1
        End If
        ' Keeps the last two digits of a four-digit year.
        Return FYYr.ToString.Substring(2, 2)


    End Function

    Sub UpdateYTD()
        ' If any quarter box is empty, the total is left unchanged, and the sum is shown as
        ' currency with two decimals.
        If q1.Text = "" Or q2.Text = "" Or q3.Text = "" Or q4.Text = "" Then
            Exit Sub
        End If
        YTD_TotalTextBox.Text = (CDec(q1.Text) + CDec(q2.Text) + CDec(q3.Text) + CDec(q4.Text)).ToString("C2")
    End Sub


End Class
