' Lays out this form's twelve-month grid and quarter rows from the current checkbook record's
' fiscal start month, and builds the filter that narrows GL account rows to the node selected in
' the tree. ArrangeFields reads fiscal_yr_start_mo and steps through twelve consecutive month
' numbers. For each month it sets the captions, places one caption in a 3-row by 4-column grid
' taken from the AryCol and Aryrow arrays, passes the related labels to SetLabel, and calls
' MoveField with the row and column. It then places the quarter row, the lines and the annual
' controls. SetGLFilters joins frmMain's current checkbook ID, defaultProp and the selected node's
' Name into GLAcctsBindingSource.Filter.
Imports Microsoft.Office.Interop
Imports System.Data.OleDb

Partial Public Class frmGL
    Inherits System.Windows.Forms.Form

    Public Sub ArrangeFields()
        ' With no current checkbook record nothing is moved or relabelled, so every control keeps
        ' its previous position and text.
        If CheckBookBindingSource.Current Is Nothing Then Exit Sub
        Dim month As Integer = CheckBookBindingSource.Current("fiscal_yr_start_mo")
        ' Each caption is month name, a space, an apostrophe, the year and a colon. This set
        ' passes "" to GetYear, while the other two caption sets in each block pass "-" and "+".
        Label1.Text = GetMonth(month) & " '" & GetYear(month, "") & ":"

        ' Captions sit 80 pixels left of their column's position, while the quarter fields below
        ' use the column position itself.
        Label1.Left = AryCol(1) - 80
        Label1.Top = Aryrow(1)

        SetLabel(Label17, Label1)

        SetLabel(Label41, Label1)
        Label41.Text = GetMonth(month) & " '" & GetYear(month, "-") & ":"

        SetLabel(Label58, Label41)
        SetLabel(Label29, Label41)
        Label29.Text = GetMonth(month) & " '" & GetYear(month, "+") & ":"
        ' MoveField gets the month number, the row within the quarter (1 to 3) and the quarter
        ' column (1 to 4).
        MoveField(month, 1, 1)

        ' The month number is never wrapped back to 1. A start month of 10 gives 10 through 21
        ' across the twelve blocks, so GetMonth, GetYear and MoveField are handed values above 12.
        month += 1
        Label2.Text = GetMonth(month) & " '" & GetYear(month, "") & ":"
        Label2.Left = AryCol(1) - 80
        Label2.Top = Aryrow(2)

        SetLabel(Label18, Label2)

        SetLabel(Label42, Label2)
        Label42.Text = GetMonth(month) & " '" & GetYear(month, "-") & ":"

        SetLabel(Label59, Label42)
        SetLabel(Label30, Label42)
        Label30.Text = GetMonth(month) & " '" & GetYear(month, "+") & ":"
        MoveField(month, 2, 1)

        month += 1
        Label3.Text = GetMonth(month) & " '" & GetYear(month, "") & ":"
        Label3.Left = AryCol(1) - 80
        Label3.Top = Aryrow(3)

        SetLabel(Label19, Label3)

        SetLabel(Label43, Label3)
        Label43.Text = GetMonth(month) & " '" & GetYear(month, "-") & ":"

        SetLabel(Label60, Label43)
        SetLabel(Label31, Label43)
        Label31.Text = GetMonth(month) & " '" & GetYear(month, "+") & ":"
        MoveField(month, 3, 1)

        month += 1
        Label4.Text = GetMonth(month) & " '" & GetYear(month, "") & ":"
        ' Every third month moves one column right and restarts at row 1. The first three months
        ' of the fiscal year fill column 1, the next three fill column 2, and so on, so each
        ' column holds one quarter.
        Label4.Left = AryCol(2) - 80
        Label4.Top = Aryrow(1)

        SetLabel(Label20, Label4)

        SetLabel(Label44, Label4)
        Label44.Text = GetMonth(month) & " '" & GetYear(month, "-") & ":"

        SetLabel(Label61, Label44)
        SetLabel(Label32, Label44)
        Label32.Text = GetMonth(month) & " '" & GetYear(month, "+") & ":"
        MoveField(month, 1, 2)

        month += 1
        Label5.Text = GetMonth(month) & " '" & GetYear(month, "") & ":"
        Label5.Left = AryCol(2) - 80
        Label5.Top = Aryrow(2)

        SetLabel(Label21, Label5)

        SetLabel(Label45, Label5)
        Label45.Text = GetMonth(month) & " '" & GetYear(month, "-") & ":"

        SetLabel(Label62, Label45)
        SetLabel(Label33, Label45)
        Label33.Text = GetMonth(month) & " '" & GetYear(month, "+") & ":"
        MoveField(month, 2, 2)

        month += 1
        Label6.Text = GetMonth(month) & " '" & GetYear(month, "") & ":"
        Label6.Left = AryCol(2) - 80
        Label6.Top = Aryrow(3)

        SetLabel(Label22, Label6)

        SetLabel(Label46, Label6)
        Label46.Text = GetMonth(month) & " '" & GetYear(month, "-") & ":"

        SetLabel(Label63, Label46)
        SetLabel(Label34, Label46)
        Label34.Text = GetMonth(month) & " '" & GetYear(month, "+") & ":"
        MoveField(month, 3, 2)

        month += 1
        Label7.Text = GetMonth(month) & " '" & GetYear(month, "") & ":"
        Label7.Left = AryCol(3) - 80
        Label7.Top = Aryrow(1)

        SetLabel(Label23, Label7)

        SetLabel(Label47, Label7)
        Label47.Text = GetMonth(month) & " '" & GetYear(month, "-") & ":"

        SetLabel(Label64, Label47)
        SetLabel(Label35, Label47)
        Label35.Text = GetMonth(month) & " '" & GetYear(month, "+") & ":"
        MoveField(month, 1, 3)

        month += 1
        Label8.Text = GetMonth(month) & " '" & GetYear(month, "") & ":"
        Label8.Left = AryCol(3) - 80
        Label8.Top = Aryrow(2)

        SetLabel(Label24, Label8)

        SetLabel(Label48, Label8)
        Label48.Text = GetMonth(month) & " '" & GetYear(month, "-") & ":"

        SetLabel(Label65, Label48)
        SetLabel(Label36, Label48)
        Label36.Text = GetMonth(month) & " '" & GetYear(month, "+") & ":"
        MoveField(month, 2, 3)

        month += 1
        Label9.Text = GetMonth(month) & " '" & GetYear(month, "") & ":"
        Label9.Left = AryCol(3) - 80
        Label9.Top = Aryrow(3)

        SetLabel(Label25, Label9)

        SetLabel(Label49, Label9)
        Label49.Text = GetMonth(month) & " '" & GetYear(month, "-") & ":"

        SetLabel(Label66, Label49)
        SetLabel(Label37, Label49)
        Label37.Text = GetMonth(month) & " '" & GetYear(month, "+") & ":"
        MoveField(month, 3, 3)

        month += 1
        Label10.Text = GetMonth(month) & " '" & GetYear(month, "") & ":"
        Label10.Left = AryCol(4) - 80
        Label10.Top = Aryrow(1)

        SetLabel(Label26, Label10)

        SetLabel(Label50, Label10)
        Label50.Text = GetMonth(month) & " '" & GetYear(month, "-") & ":"

        SetLabel(Label67, Label50)
        SetLabel(Label38, Label50)
        Label38.Text = GetMonth(month) & " '" & GetYear(month, "+") & ":"
        MoveField(month, 1, 4)

        month += 1
        Label11.Text = GetMonth(month) & " '" & GetYear(month, "") & ":"
        Label11.Left = AryCol(4) - 80
        Label11.Top = Aryrow(2)

        SetLabel(Label27, Label11)

        SetLabel(Label51, Label11)
        Label51.Text = GetMonth(month) & " '" & GetYear(month, "-") & ":"

        SetLabel(Label68, Label51)
        SetLabel(Label39, Label51)
        Label39.Text = GetMonth(month) & " '" & GetYear(month, "+") & ":"
        MoveField(month, 2, 4)


        month += 1
        Label12.Text = GetMonth(month) & " '" & GetYear(month, "") & ":"
        Label12.Left = AryCol(4) - 80
        Label12.Top = Aryrow(3)

        SetLabel(Label28, Label12)

        SetLabel(Label52, Label12)
        Label52.Text = GetMonth(month) & " '" & GetYear(month, "-") & ":"

        SetLabel(Label69, Label52)
        SetLabel(Label40, Label52)
        Label40.Text = GetMonth(month) & " '" & GetYear(month, "+") & ":"
        MoveField(month, 3, 4)

        ' Quarter captions go on row 4, under their column's three months, with the same 80-pixel
        ' offset as the month captions.
        lblq1.Top = Aryrow(4)
        lblq1.Left = AryCol(1) - 80

        lblq2.Top = Aryrow(4)
        lblq2.Left = AryCol(2) - 80

        lblq3.Top = Aryrow(4)
        lblq3.Left = AryCol(3) - 80

        lblq4.Top = Aryrow(4)
        lblq4.Left = AryCol(4) - 80

        SetLabel(lblq1b, lblq1)
        SetLabel(lblq2b, lblq2)
        SetLabel(lblq3b, lblq3)
        SetLabel(lblq4b, lblq4)
        'prev year
        SetLabel(LBLQ1P, lblq1)
        SetLabel(LBLQ2P, lblq2)
        SetLabel(LBLQ3P, lblq3)
        SetLabel(LBLQ4P, lblq4)

        'prev year budget
        SetLabel(LBLQ1PB, lblq1)
        SetLabel(LBLQ2PB, lblq2)
        SetLabel(LBLQ3PB, lblq3)
        SetLabel(LBLQ4PB, lblq4)

        SetLabel(lblq1prb, lblq1)
        SetLabel(lblq2prb, lblq2)
        SetLabel(lblq3prb, lblq3)
        SetLabel(lblq4prb, lblq4)


        'SS-Q1
        q1.Left = AryCol(1)
        ' The quarter fields share row 4 with their captions but sit at the column position with
        ' no offset.
        q1.Top = Aryrow(4)

        'SS-Q2
        q2.Left = AryCol(2)
        q2.Top = Aryrow(4)

        'SS-Q3
        q3.Left = AryCol(3)
        q3.Top = Aryrow(4)

        'S-Q4
        q4.Left = AryCol(4)
        q4.Top = Aryrow(4)

        SetLabel(q1b, q1)
        SetLabel(q2b, q2)
        SetLabel(q3b, q3)
        SetLabel(q4b, q4)

        SetLabel(Q1P, q1)
        SetLabel(Q2P, q2)
        SetLabel(Q3P, q3)
        SetLabel(Q4P, q4)

        SetLabel(Q1PB, q1)
        SetLabel(Q2PB, q2)
        SetLabel(Q3PB, q3)
        SetLabel(Q4PB, q4)

        'can allocate
        SetLabel(q1prb, q1)
        SetLabel(q2prb, q2)
        SetLabel(q3prb, q3)
        SetLabel(q4prb, q4)

        'make the line correct
        LineShape3.X1 = LineShape2.X1
        LineShape3.X2 = LineShape2.X2
        LineShape3.Y1 = LineShape2.Y1
        LineShape3.Y2 = LineShape2.Y2


        ' LineShape4 through LineShape6 copy all four endpoints of LineShape2, as LineShape3 does,
        ' so all five lines are drawn at the same coordinates.
        LineShape4.X1 = LineShape2.X1
        LineShape4.X2 = LineShape2.X2
        LineShape4.Y1 = LineShape2.Y1
        LineShape4.Y2 = LineShape2.Y2

        LineShape5.X1 = LineShape2.X1
        LineShape5.X2 = LineShape2.X2
        LineShape5.Y1 = LineShape2.Y1
        LineShape5.Y2 = LineShape2.Y2


        LineShape6.X1 = LineShape2.X1
        LineShape6.X2 = LineShape2.X2
        LineShape6.Y1 = LineShape2.Y1
        LineShape6.Y2 = LineShape2.Y2

        ' This reads q1b's position and size, so it must stay after SetLabel(q1b, q1). The annual
        ' box is placed 40 pixels below q1b and given the same size.
        txtAnnual.Left = q1b.Left
        txtAnnual.Top = q1b.Top + 40
        txtAnnual.Size = q1b.Size

        lblAt.Left = lblq1b.Left
        lblAt.Size = lblq1b.Size
        lblAt.Top = txtAnnual.Top

        ' The buttons and the spinner chain left to right from the annual box with 10-pixel gaps.
        ' For example, txtAnnual at Left 100 and Width 80 puts Button2 at 190. Button5 takes
        ' Button2's exact spot, so Button6's place depends on Button5's width.
        Button2.Top = txtAnnual.Top
        Button2.Left = txtAnnual.Left + txtAnnual.Width + 10
        Button5.Top = Button2.Top
        Button5.Left = Button2.Left
        Button6.Top = Button2.Top
        Button6.Left = Button5.Left + Button5.Width + 10

        Label13.Top = Button2.Top
        Label13.Left = Button6.Left + Button6.Width + 10

        NumericUpDown1.Top = Button2.Top
        ' The spinner sits 4 pixels after Label13, and Label14 follows the spinner with no gap.
        NumericUpDown1.Left = Label13.Left + Label13.Width + 4

        Label14.Top = Button2.Top
        Label14.Left = NumericUpDown1.Left + NumericUpDown1.Width

        ' These copies are tied to txtAnnual and lblAt, so they must follow the lines that place
        ' those two controls.
        SetLabel(prevannual, txtAnnual)


        SetLabel(Label105, lblAt)
        SetLabel(PREVYTD, txtAnnual)
        SetLabel(Label108, lblAt)
        SetLabel(Label107, lblAt)

        SetLabel(ProjYTD, txtAnnual)


        TextBox1.Width = txtAnnual.Width
        TextBox1.Left = txtAnnual.Left

        ' This is a fixed offset that does not come from the grid arrays.
        Label115.Left = -3


    End Sub

    ''' <summary>
    ''' Rebuilds the GL account filter from the checkbook group, the optional default property and
    ''' the selected tree node. The result is a string such as Group_ID = 'x' and account = 'y'.
    ''' </summary>
    Public Sub SetGLFilters()
        ' Or evaluates both tests, which is harmless here because both are plain null checks. If
        ' either one is missing, the existing filter is left unchanged.
        If GLAcctsBindingSource.Current Is Nothing Or Me.TreeView1.SelectedNode Is Nothing Then
            Exit Sub
        End If

        ' The Property_ID condition is added only when defaultProp differs from Guid.Empty.
        If defaultProp = Guid.Empty Then
            ' The group ID comes from frmMain's CheckBookBindingSource, not from this form's own
            ' binding source. The account value is the selected node's Name, not its displayed
            ' text.
            GLAcctsBindingSource.Filter = "Group_ID = '" & frmMain.CheckBookBindingSource.Current("ID").ToString & "' and account = '" & TreeView1.SelectedNode.Name & "'"
        Else
            GLAcctsBindingSource.Filter = "Group_ID = '" & frmMain.CheckBookBindingSource.Current("ID").ToString & "'and Property_ID ='" & defaultProp.ToString & "' and account = '" & TreeView1.SelectedNode.Name & "'"
        End If


    End Sub


    Public Sub SetFields()

    End Sub

End Class
