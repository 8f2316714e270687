' Works out quarterly and annual totals from twelve monthly amounts shown on the form, and copies
' one control's look onto another. TtlTab first builds a month-to-quarter map from the fiscal-year
' start month of the row currently selected in CheckBookBindingSource. It then sums the twelve
' month boxes of the requested series into four quarter buckets and writes the quarter and year
' totals back as currency text. CheckBookBindingSource needs a current row holding that column
' before TtlTab runs. SetLabel does not depend on the totals and can be called on its own.
Partial Public Class frmGL
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Type picks one of five series: Actuals, Budget, PreviousActuals, PreviousBudget or
    ''' ProjBudget. Any other value still builds the month map and then changes nothing on the form,
    ''' because the Select has no Case Else.
    ''' </summary>
    Public Sub TtlTab(ByVal Type As String)

        ' dec maps a calendar month (index 1 to 12) to its fiscal quarter 1 to 4, so any start
        ' month can be handled with the same code. Index 0 is never set by a valid start month.
        Dim dec(12) As Decimal
        ' vDec holds the running sum for quarters 1 to 4 at the matching index. It is local, so it
        ' starts at zero on every call and totals never carry over from an earlier call.
        Dim vDec(4) As Decimal
        Dim z As Integer
        'get currently indexed fund, and populate quarter totals if relevant info is pulled up
        Dim intFiscalYr As Object
        ' Read as Object from the current row. The wrap below keeps indexes in range only for
        ' start values near 1 to 12. A start of 0 leaves December unmapped, so December's amount
        ' lands in vDec(0) and is never shown. A start of 14 pushes an index past 12 and fails.
        intFiscalYr = CheckBookBindingSource.Current.Item("Fiscal_Yr_Start_Mo")
        Dim dblYTD As Decimal
        dblYTD = 0
        'keep track of quarter total values and calculate ytd totals 
        'populate quarterly month values
        For i As Integer = CType(intFiscalYr, Integer) To intFiscalYr + 11
            z = i
            ' Wraps months past December back to 1 to 12. Example: for a July start (7), i runs
            ' from 7 to 18. Months 7 to 9 map to quarter 1 and 10 to 12 to quarter 2. i = 13 to 18
            ' become months 1 to 6, so January to March map to quarter 3 and April to June to
            ' quarter 4, giving dec(1) = 3.
            If i > 12 Then z = z - 12
            ' The thresholds are offsets from the start month: offsets 0 to 2 give quarter 1, 3 to
            ' 5 quarter 2 and 6 to 8 quarter 3.
            If i <= intFiscalYr + 2 Then
                dec(z) = 1
            ElseIf i <= intFiscalYr + 5 Then
                dec(z) = 2
            ElseIf i <= intFiscalYr + 8 Then
                dec(z) = 3
            ElseIf i <= intFiscalYr + 12 Then
                dec(z) = 4
            End If
        Next
        ' Each case follows the same steps on its own set of twelve month boxes and writes to its
        ' own five output boxes.
        Select Case Type
            Case "Actuals"
                'q1, q2, q3, q4, and YTD_TotalTextBox display values only with 2 decimal places
                If IsNumeric(Hist_JanTextBox.Text) Then vDec(dec(1)) = vDec(dec(1)) + CDec(Hist_JanTextBox.Text)
                If IsNumeric(Hist_FebTextBox.Text) Then vDec(dec(2)) = vDec(dec(2)) + CDec(Hist_FebTextBox.Text)
                If IsNumeric(Hist_MarTextBox.Text) Then vDec(dec(3)) = vDec(dec(3)) + CDec(Hist_MarTextBox.Text)
                If IsNumeric(Hist_AprTextBox.Text) Then vDec(dec(4)) = vDec(dec(4)) + CDec(Hist_AprTextBox.Text)
                If IsNumeric(Hist_MayTextBox.Text) Then vDec(dec(5)) = vDec(dec(5)) + CDec(Hist_MayTextBox.Text)
                If IsNumeric(Hist_JunTextBox.Text) Then vDec(dec(6)) = vDec(dec(6)) + CDec(Hist_JunTextBox.Text)
                If IsNumeric(Hist_JulTextBox.Text) Then vDec(dec(7)) = vDec(dec(7)) + CDec(Hist_JulTextBox.Text)
                If IsNumeric(Hist_AugTextBox.Text) Then vDec(dec(8)) = vDec(dec(8)) + CDec(Hist_AugTextBox.Text)
                If IsNumeric(Hist_SepTextBox.Text) Then vDec(dec(9)) = vDec(dec(9)) + CDec(Hist_SepTextBox.Text)
                If IsNumeric(Hist_OctTextBox.Text) Then vDec(dec(10)) = vDec(dec(10)) + CDec(Hist_OctTextBox.Text)
                If IsNumeric(Hist_NovTextBox.Text) Then vDec(dec(11)) = vDec(dec(11)) + CDec(Hist_NovTextBox.Text)
                If IsNumeric(Hist_DecTextBox.Text) Then vDec(dec(12)) = vDec(dec(12)) + CDec(Hist_DecTextBox.Text)
                'format output values as currency with 2 decimal places
                q1.Text = vDec(1).ToString("c2")
                ' The "c2" format follows the current culture, so the currency symbol and
                ' separators depend on the machine's regional settings.
                q2.Text = vDec(2).ToString("c2")
                q3.Text = vDec(3).ToString("c2")
                q4.Text = vDec(4).ToString("c2")
                ' The annual total is the sum of the four quarters. This equals the sum of every
                ' numeric month, since each month maps to exactly one quarter.
                dblYTD = vDec(1) + vDec(2) + vDec(3) + vDec(4)
                'format output values as currency with 2 decimal places
                YTD_TotalTextBox.Text = dblYTD.ToString("c2")
            ' Uses the budget month boxes and writes to q1b to q4b and txtAnnual.
            Case "Budget"
                'q1b, q2b, q3b, q4b, and txtAnnual display values only with 2 decimal places
                If IsNumeric(Budg_JanTextBox.Text) Then vDec(dec(1)) = vDec(dec(1)) + CDec(Budg_JanTextBox.Text)
                If IsNumeric(Budg_FebTextBox.Text) Then vDec(dec(2)) = vDec(dec(2)) + CDec(Budg_FebTextBox.Text)
                If IsNumeric(Budg_MarTextBox.Text) Then vDec(dec(3)) = vDec(dec(3)) + CDec(Budg_MarTextBox.Text)
                If IsNumeric(Budg_AprTextBox.Text) Then vDec(dec(4)) = vDec(dec(4)) + CDec(Budg_AprTextBox.Text)
                If IsNumeric(Budg_MayTextBox.Text) Then vDec(dec(5)) = vDec(dec(5)) + CDec(Budg_MayTextBox.Text)
                If IsNumeric(Budg_JunTextBox.Text) Then vDec(dec(6)) = vDec(dec(6)) + CDec(Budg_JunTextBox.Text)
                If IsNumeric(Budg_JulTextBox.Text) Then vDec(dec(7)) = vDec(dec(7)) + CDec(Budg_JulTextBox.Text)
                If IsNumeric(Budg_AugTextBox.Text) Then vDec(dec(8)) = vDec(dec(8)) + CDec(Budg_AugTextBox.Text)
                If IsNumeric(Budg_SepTextBox.Text) Then vDec(dec(9)) = vDec(dec(9)) + CDec(Budg_SepTextBox.Text)
                If IsNumeric(Budg_OctTextBox.Text) Then vDec(dec(10)) = vDec(dec(10)) + CDec(Budg_OctTextBox.Text)
                If IsNumeric(Budg_NovTextBox.Text) Then vDec(dec(11)) = vDec(dec(11)) + CDec(Budg_NovTextBox.Text)
                If IsNumeric(Budg_DecTextBox.Text) Then vDec(dec(12)) = vDec(dec(12)) + CDec(Budg_DecTextBox.Text)
                'format output values as currency with 2 decimal places
                q1b.Text = vDec(1).ToString("c2")
                q2b.Text = vDec(2).ToString("c2")
                q3b.Text = vDec(3).ToString("c2")
                q4b.Text = vDec(4).ToString("c2")
                dblYTD = vDec(1) + vDec(2) + vDec(3) + vDec(4)
                'format output values as currency with 2 decimal places
                txtAnnual.Text = dblYTD.ToString("c2")
            ' Uses the previous-year actual month boxes. Unlike the other cases, the annual figure
            ' here starts from an opening amount.
            Case "PreviousActuals"
                'Q1P, Q2P, Q3P, Q4P, and prevannual display values only with 2 decimal places
                If IsNumeric(Prev_Hist_JanTextBox.Text) Then vDec(dec(1)) = vDec(dec(1)) + CDec(Prev_Hist_JanTextBox.Text)
                If IsNumeric(Prev_Hist_FebTextBox.Text) Then vDec(dec(2)) = vDec(dec(2)) + CDec(Prev_Hist_FebTextBox.Text)
                If IsNumeric(Prev_Hist_MarTextBox.Text) Then vDec(dec(3)) = vDec(dec(3)) + CDec(Prev_Hist_MarTextBox.Text)
                If IsNumeric(Prev_Hist_AprTextBox.Text) Then vDec(dec(4)) = vDec(dec(4)) + CDec(Prev_Hist_AprTextBox.Text)
                If IsNumeric(Prev_Hist_MayTextBox.Text) Then vDec(dec(5)) = vDec(dec(5)) + CDec(Prev_Hist_MayTextBox.Text)
                If IsNumeric(Prev_Hist_JunTextBox.Text) Then vDec(dec(6)) = vDec(dec(6)) + CDec(Prev_Hist_JunTextBox.Text)
                If IsNumeric(Prev_Hist_JulTextBox.Text) Then vDec(dec(7)) = vDec(dec(7)) + CDec(Prev_Hist_JulTextBox.Text)
                If IsNumeric(Prev_Hist_AugTextBox.Text) Then vDec(dec(8)) = vDec(dec(8)) + CDec(Prev_Hist_AugTextBox.Text)
                If IsNumeric(Prev_Hist_SepTextBox.Text) Then vDec(dec(9)) = vDec(dec(9)) + CDec(Prev_Hist_SepTextBox.Text)
                If IsNumeric(Prev_Hist_OctTextBox.Text) Then vDec(dec(10)) = vDec(dec(10)) + CDec(Prev_Hist_OctTextBox.Text)
                If IsNumeric(Prev_Hist_NovTextBox.Text) Then vDec(dec(11)) = vDec(dec(11)) + CDec(Prev_Hist_NovTextBox.Text)
                If IsNumeric(Prev_Hist_DecTextBox.Text) Then vDec(dec(12)) = vDec(dec(12)) + CDec(Prev_Hist_DecTextBox.Text)
                'format output values as currency with 2 decimal places
                Q1P.Text = vDec(1).ToString("c2")
                Q2P.Text = vDec(2).ToString("c2")
                Q3P.Text = vDec(3).ToString("c2")
                Q4P.Text = vDec(4).ToString("c2")
                ' dblYTD stays 0 when TextBox1 is blank or non-numeric. Otherwise its amount is
                ' the starting value: TextBox1 = 100 with quarters summing to 1,000 puts 1,100 in
                ' prevannual. The quarter boxes do not include TextBox1.
                If IsNumeric(TextBox1.Text) Then dblYTD = CDec(TextBox1.Text)
                dblYTD = dblYTD + vDec(1) + vDec(2) + vDec(3) + vDec(4)
                'format output values as currency with 2 decimal places
                prevannual.Text = dblYTD.ToString("c2")
            ' Uses the previous-budget month boxes and writes to Q1PB to Q4PB and PREVYTD.
            Case "PreviousBudget"
                'Q1PB, Q2PB, Q3PB, Q4PB, and PREVYTD display values only with 2 decimal places
                If IsNumeric(Prev_Budg_JanTextBox.Text) Then vDec(dec(1)) = vDec(dec(1)) + CDec(Prev_Budg_JanTextBox.Text)
                If IsNumeric(Prev_Budg_FebTextBox.Text) Then vDec(dec(2)) = vDec(dec(2)) + CDec(Prev_Budg_FebTextBox.Text)
                If IsNumeric(Prev_Budg_MarTextBox.Text) Then vDec(dec(3)) = vDec(dec(3)) + CDec(Prev_Budg_MarTextBox.Text)
                If IsNumeric(Prev_Budg_AprTextBox.Text) Then vDec(dec(4)) = vDec(dec(4)) + CDec(Prev_Budg_AprTextBox.Text)
                If IsNumeric(Prev_Budg_MayTextBox.Text) Then vDec(dec(5)) = vDec(dec(5)) + CDec(Prev_Budg_MayTextBox.Text)
                If IsNumeric(Prev_Budg_JunTextBox.Text) Then vDec(dec(6)) = vDec(dec(6)) + CDec(Prev_Budg_JunTextBox.Text)
                If IsNumeric(Prev_Budg_JulTextBox.Text) Then vDec(dec(7)) = vDec(dec(7)) + CDec(Prev_Budg_JulTextBox.Text)
                If IsNumeric(Prev_Budg_AugTextBox.Text) Then vDec(dec(8)) = vDec(dec(8)) + CDec(Prev_Budg_AugTextBox.Text)
                If IsNumeric(Prev_Budg_SepTextBox.Text) Then vDec(dec(9)) = vDec(dec(9)) + CDec(Prev_Budg_SepTextBox.Text)
                If IsNumeric(Prev_Budg_OctTextBox.Text) Then vDec(dec(10)) = vDec(dec(10)) + CDec(Prev_Budg_OctTextBox.Text)
                If IsNumeric(Prev_Budg_NovTextBox.Text) Then vDec(dec(11)) = vDec(dec(11)) + CDec(Prev_Budg_NovTextBox.Text)
                If IsNumeric(Prev_Budg_DecTextBox.Text) Then vDec(dec(12)) = vDec(dec(12)) + CDec(Prev_Budg_DecTextBox.Text)
                'format output values as currency with 2 decimal places
                Q1PB.Text = vDec(1).ToString("c2")
                Q2PB.Text = vDec(2).ToString("c2")
                Q3PB.Text = vDec(3).ToString("c2")
                Q4PB.Text = vDec(4).ToString("c2")
                dblYTD = vDec(1) + vDec(2) + vDec(3) + vDec(4)
                'format output values as currency with 2 decimal places
                PREVYTD.Text = dblYTD.ToString("c2")
            ' Uses the projected-budget month boxes and writes to q1prb to q4prb and ProjYTD.
            Case "ProjBudget"
                'q1prb, q2prb, q3prb, q4prb and ProjYTD display values only with 2 decimal places
                If IsNumeric(Proj_Budg_JanTextBox.Text) Then vDec(dec(1)) = vDec(dec(1)) + CDec(Proj_Budg_JanTextBox.Text)
                If IsNumeric(Proj_Budg_FebTextBox.Text) Then vDec(dec(2)) = vDec(dec(2)) + CDec(Proj_Budg_FebTextBox.Text)
                If IsNumeric(Proj_Budg_MarTextBox.Text) Then vDec(dec(3)) = vDec(dec(3)) + CDec(Proj_Budg_MarTextBox.Text)
                If IsNumeric(Proj_Budg_AprTextBox.Text) Then vDec(dec(4)) = vDec(dec(4)) + CDec(Proj_Budg_AprTextBox.Text)
                If IsNumeric(Proj_Budg_MayTextBox.Text) Then vDec(dec(5)) = vDec(dec(5)) + CDec(Proj_Budg_MayTextBox.Text)
                If IsNumeric(Proj_Budg_JunTextBox.Text) Then vDec(dec(6)) = vDec(dec(6)) + CDec(Proj_Budg_JunTextBox.Text)
                If IsNumeric(Proj_Budg_JulTextBox.Text) Then vDec(dec(7)) = vDec(dec(7)) + CDec(Proj_Budg_JulTextBox.Text)
                If IsNumeric(Proj_Budg_AugTextBox.Text) Then vDec(dec(8)) = vDec(dec(8)) + CDec(Proj_Budg_AugTextBox.Text)
                If IsNumeric(Proj_Budg_SepTextBox.Text) Then vDec(dec(9)) = vDec(dec(9)) + CDec(Proj_Budg_SepTextBox.Text)
                If IsNumeric(Proj_Budg_OctTextBox.Text) Then vDec(dec(10)) = vDec(dec(10)) + CDec(Proj_Budg_OctTextBox.Text)
                If IsNumeric(Proj_Budg_NovTextBox.Text) Then vDec(dec(11)) = vDec(dec(11)) + CDec(Proj_Budg_NovTextBox.Text)
                If IsNumeric(Proj_Budg_DecTextBox.Text) Then vDec(dec(12)) = vDec(dec(12)) + CDec(Proj_Budg_DecTextBox.Text)
                'format output values as currency with 2 decimal places
                q1prb.Text = vDec(1).ToString("c2")
                q2prb.Text = vDec(2).ToString("c2")
                q3prb.Text = vDec(3).ToString("c2")
                q4prb.Text = vDec(4).ToString("c2")
                dblYTD = vDec(1) + vDec(2) + vDec(3) + vDec(4)
                'format output values as currency with 2 decimal places
                ProjYTD.Text = dblYTD.ToString("c2")
        End Select
    End Sub
    ''' <summary>
    ''' Makes outlabel take Inlabel's text, size and location. Location is relative to each
    ''' control's own container, so outlabel sits exactly over Inlabel only when both share a
    ''' parent. Font, colours and visibility are not copied.
    ''' </summary>
    Public Sub SetLabel(ByRef outlabel As System.Windows.Forms.Control, ByRef Inlabel As System.Windows.Forms.Control)
        outlabel.Text = Inlabel.Text
        outlabel.Size = Inlabel.Size
        outlabel.Location = Inlabel.Location
    End Sub
End Class
