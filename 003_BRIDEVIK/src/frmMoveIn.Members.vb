''' <summary>The move-in wizard's accounts, prorated rent and amounts received.</summary>
Partial Public Class frmMoveIn

    ' Whether the toolbars show their labels (frmMain's Show Labels menu).
    Private w As Boolean

    Private Shared Function TextAmount(ByVal tb As TextBox) As Decimal
        If tb Is Nothing OrElse Not IsNumeric(tb.Text) Then Return 0
        Return CDec(tb.Text)
    End Function

    ''' <summary>The total received is the sum of the amounts received for each item.</summary>
    Private Sub TotalDistributed()
        If ttlrcvd Is Nothing Then Exit Sub
        Dim total As Decimal = 0
        For Each tb As TextBox In New TextBox() {rentrcvd, feesrcvd, apprcvd, secRcvd, lastmoRcvd, cleaningrcvd, taxesrcvd}
            total += TextAmount(tb)
        Next
        ttlrcvd.Text = total.ToString("c2")
    End Sub

    ''' <summary>
    ''' Points every account picker at the checkbook and, once the unit is chosen, at the tenant's
    ''' property. The first call (bInit) also starts the deposit pickers on the checkbook's default
    ''' deposit accounts.
    ''' </summary>
    Private Sub SetAccts(ByVal bInit As Boolean)
        Dim pID As Guid = Guid.Empty
        If TenantBindingSource.Current IsNot Nothing Then pID = ToGuid(TenantBindingSource.Current("Property_ID"))
        For Each ua As usrAcct In New usrAcct() {UsrAcct1, UsrAcct2, UsrAcct3, UsrAcct4, UsrAcct5, UsrAcct6, UsrAcct7, UsrAcct8, UsrAcct9}
            If ua Is Nothing Then Continue For
            ua.GroupID = TGroup
            ua.PropertyID = pID
        Next
        If bInit Then
            UsrAcct2.Account = GetDefaultAccount(TGroup, AcctType.Security)
            UsrAcct3.Account = GetDefaultAccount(TGroup, AcctType.LastMonth)
            UsrAcct4.Account = GetDefaultAccount(TGroup, AcctType.Cleaning)
        End If
    End Sub

    ''' <summary>
    ''' The rent for the rest of the move-in month: the monthly rent times the days from the move-in
    ''' date to the month's end over the days of the month (e.g. $900 from the 21st of a 30-day month
    ''' gives $300.00).
    ''' </summary>
    Private Sub CalcProrate()
        If txtProratedRent Is Nothing OrElse MoveInDateTimePicker Is Nothing Then Exit Sub
        Dim d As Date = MoveInDateTimePicker.Value.Date
        Dim iDays As Integer = Date.DaysInMonth(d.Year, d.Month)
        txtProratedRent.Text = Math.Round(TextAmount(Rent_ChargeTextBox) * (iDays - d.Day + 1) / iDays, 2).ToString("c2")
    End Sub

End Class
